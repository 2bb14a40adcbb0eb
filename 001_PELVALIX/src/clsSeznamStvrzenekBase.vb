' Builds VS and SS for a monthly list report in the same way, but dates come from DatumOd instead
' of MESICROK. Only the yyyy, yy, mm, OC, OK, RA and RB tokens are handled. The parameterless
' constructor loads only the user settings. myContext and myConfig are set only by the
' two-argument constructor, and ReplaceVSSS needs both of them.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class clsSeznamStvrzenekBase
    Inherits clsWelberioMonthlyReport

    Protected ComboboxData As KeyValuePair(Of Integer, String)
    Protected okrsek As String
    Protected myConfig As clsKonfigurace
    Protected myContext As DDataContext = Nothing
    Dim myuserSettings As clsKonfiguraceUser = Nothing
    Protected Typ_SlozenkyA2 As PredpisyAUhradyAgendaEnum

    Public Sub New()
        myuserSettings = clsKonfiguraceUser.GetSingleton()
    End Sub

    Public Sub New(ComboboxData As KeyValuePair(Of Integer, String), okrsek As String)
        myuserSettings = clsKonfiguraceUser.GetSingleton()
        Me.ComboboxData = ComboboxData
        Me.okrsek = okrsek
        myContext = GetContext(False)
        myConfig = LoadDBConfig(myContext)

    End Sub

    Private Sub clsSeznamStvrzenekBase_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
    End Sub


    ''' <summary>
    ''' Unlike the base payment class, a cstyp other than "1" leaves VS empty. SS is filled whenever
    ''' csusess is not "0", whatever cstyp is.
    ''' </summary>
    Public Sub VSaSSFormat()
        Static cstyp As String = "   "
        Static csusess As String = "   "
        Dim VS As String
        Dim SS As String

        If cstyp = "   " Then cstyp = myuserSettings.cstyp
        If csusess = "   " Then csusess = myuserSettings.csusess

        With DataSource
            If cstyp <> "1" Then
                VS = ""
            Else
                VS = ReplaceVSSS(myuserSettings.csvs)
            End If

            If csusess <> "0" Then
                SS = ReplaceVSSS(myuserSettings.csss)
            End If
            Try
                CType(Me.Sections("Detail").Controls("txtCislo"), TextBox).Text = VS
                CType(Me.Sections("Detail").Controls("txtSS"), TextBox).Text = SS
            Catch ex As Exception
            End Try
        End With

    End Sub

    Public Function ReplaceVSSS(Source As String) As String
        Dim VS As String
        Dim SourceString = Source
        With Me.DataSource
            Try
                ' "MM" is used for the month because "mm" in .NET date formats means minutes.
                SourceString = Replace(SourceString, "yyyy", DatumOd.ToString("yyyy"))
                SourceString = Replace(SourceString, "yy", DatumOd.ToString("yy"))
                SourceString = Replace(SourceString, "mm", DatumOd.ToString("MM"))
                SourceString = Replace(SourceString, "OC", NTS(Fields("OSCIS").Value))

                If SourceString.Contains("OK") Then
                    SourceString = Replace(SourceString, "OK", NTS(Udaj(CType(Fields("OKRSEK").Value, Integer), "CISLO", "OKRSEK")))
                End If


                If InStr(SourceString, "RA") > 0 Then

                    ' NajdiRACislo gets DatumOd as its date, so every row uses the report's start
                    ' date.
                    SourceString = Replace(SourceString, "RA", NajdiRACislo(Fields("ID").Value, 0, DatumOd, myContext).Value)
                End If

                If InStr(SourceString, "RB") > 0 Then

                    SourceString = Replace(SourceString, "RB", String.Format("{0:0000}", NajdiRACislo(Fields("ID").Value, 0, DatumOd, myContext)))
                End If

                ' As in the payment class, separators are stripped after the values are inserted,
                ' and the prefix is added only when it is above zero.
                SourceString = Replace(SourceString, " ", "")
                SourceString = Replace(SourceString, "-", "")
                SourceString = Replace(SourceString, ".", "")
                SourceString = Replace(SourceString, "/", "")

                If myConfig.PrefixFaktury > 0 Then
                    VS = myConfig.PrefixFaktury.ToString() + SourceString
                Else
                    VS = SourceString
                End If

            Catch ex As Exception

            End Try
            Return VS
        End With
    End Function

End Class
