' Adds display text and save-time checks to KONTROLATEXT records. On insert or update, OnValidate
' keeps a single default text by asking the user, when another row already holds the flag, whether
' to clear it everywhere or drop it from this record.
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Partial Public Class KONTROLATEXT
    Inherits BaseBusiness

    Public Overrides Function ToString() As String
        Try
            ' The Boolean hash code is 1 for True and 0 for False, so the positive section prints
            ' Ano and the zero section prints Ne.
            Return String.Format("Text záznamu - Název={0}, Výchozí={1:Ano;0;Ne}", NAZEV, JE_VYCHOZI.GetHashCode)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
            ValidujDleAnotaci()

            Dim dba As DDataContext = mod9.GetContext(False)
            ' With no other default row, FirstOrDefault yields False, so f is False.
            Dim f = (From h In dba.KONTROLATEXTs Where h.ID <> Me.ID AndAlso h.JE_VYCHOZI = True Select h.JE_VYCHOZI).FirstOrDefault <> 0
            If f And Me.JE_VYCHOZI Then
                If DotazovaciHlaseni("V databázi již existuje jiný výchozí text záznamu. Má se tento text nastavit jako výchozí?") = MsgBoxResult.Yes Then
                    ' Clears the flag on every row in the database at once, while this record's
                    ' True value stays set in memory.
                    Dim s As String = String.Format("UPDATE KONTROLATEXT SET JE_VYCHOZI = 0")
                    dba.ExecuteCommand(s)
                Else
                    Me.JE_VYCHOZI = False
                End If
            End If

            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        NAZEV = ""
        TEXT = ""
        JE_VYCHOZI = False
    End Sub

End Class
