' Extends the mapped KONTROLA record with copying, map-position lookup, display text and save-time
' normalisation. OnCreated gives every new instance today's date, importance 1 and empty group
' strings. OnValidate runs for inserts and updates only when validuj is set. It fills and trims
' PROVEDL and reduces both time fields to their clock time. Only then does it call the annotation
' checks and VyhodChyby.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel.DataAnnotations

Partial Public Class KONTROLA
    Inherits BaseBusiness

    ''' <summary>
    ''' Vrátí kopii záznamu kontroly (bez datumu)
    ''' </summary>
    Public Function Kopie() As KONTROLA
        With Me
            ' DATUM and the LAT/LNG coordinates are not copied, so the new instance keeps today's
            ' date from OnCreated and has no map position. Importance and groups are copied over
            ' the OnCreated defaults.
            Return New KONTROLA With {.KLIENT = Me.KLIENT, .PROVEDL = Me.PROVEDL, .VEC = Me.VEC, .TEXT = Me.TEXT, .CASOD = Me.CASOD, .CASDO = Me.CASDO, .MISTO = Me.MISTO, .DULEZITOST = Me.DULEZITOST, _
                                      .SKUPINA1 = Me.SKUPINA1, .SKUPINA2 = Me.SKUPINA2}
        End With
    End Function

    ''' <summary>
    ''' Vrátí záznam připojený na mapu
    ''' </summary>
    Public Function GetGPS() As GPS
        ' A zero in either coordinate counts as no position, so a point lying exactly on latitude
        ' 0 or longitude 0 also returns Nothing.
        If LAT IsNot Nothing AndAlso LNG IsNot Nothing AndAlso LAT.Value <> 0 AndAlso LNG.Value <> 0 Then
            Return New GPS With {.LAT = LAT.Value, .LNG = LNG.Value}
        Else
            Return Nothing
        End If
    End Function

    Public Overrides Function ToString() As String
        Try
            Dim s As String = "Záznam - Klient={0}, Datum={1:d}"
            ' Shows the related client's PRAJM when that association is available, otherwise the
            ' raw KLIENT value.
            If KLIENTKLIENT IsNot Nothing Then
                Return String.Format(s, KLIENTKLIENT.PRAJM, DATUM)
            Else
                Return String.Format(s, KLIENT, DATUM)
            End If
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
            If Me.PROVEDL Is Nothing Then Me.PROVEDL = ""
            ' Longer values are cut to their first 35 characters instead of being left to fail
            ' later checks.
            If PROVEDL.Length > 35 Then PROVEDL = Left(PROVEDL, 35)
            If Me.CASOD IsNot Nothing Then
                With Me.CASOD
                    ' Only hour and minute survive on the fixed base date, so 14:37:52 on any day
                    ' becomes 1.1.1900 14:37 and the seconds are dropped.
                    Dim t As New Date(1900, 1, 1) ' Pro případné kontroly se nastaví datum 1.1.1900
                    t = t.AddHours(.Value.Hour)
                    t = t.AddMinutes(.Value.Minute)
                    Me.CASOD = t
                End With
            End If
            If Me.CASDO IsNot Nothing Then
                With Me.CASDO
                    ' Same reduction as CASOD, so both times share one base date and compare by
                    ' clock time alone.
                    Dim t As New Date(1900, 1, 1)
                    t = t.AddHours(.Value.Hour)
                    t = t.AddMinutes(.Value.Minute)
                    Me.CASDO = t
                End With
            End If
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        DATUM = Today
        DULEZITOST = 1
        SKUPINA1 = ""
        SKUPINA2 = ""
    End Sub
End Class
