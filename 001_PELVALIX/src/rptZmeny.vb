''' <summary>
''' Report that prints a filter caption and, for each group, three counts tied to that group's route
''' number and the date DatumOD. Each group footer, as it formats, reads the route from txtTrasa and
''' asks modul.PocetNaTrase for clients, food carriers and workers.
''' </summary>
Public Class rptZmeny
    Inherits clsWelberioReport

    ''' <summary>
    ''' Set before the report runs, since every footer count is computed for this date.
    ''' </summary>
    Public DatumOD As Date

#Region "Udalosti"

    Public Sub New(ByVal filtr As String)
        InitializeComponent()
        lblFiltr.Text = filtr
    End Sub

    Private Sub GroupFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter.Format
        Try
            ' CInt throws on an empty or non-numeric route text, which jumps to the Catch and
            ' skips all three counts.
            CType(Me.Sections("GroupFooter").Controls("txtKlienti"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = modul.PocetNaTrase(DatumOD, CInt(CType(Me.Sections("GroupFooter").Controls("txtTrasa"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text), modul.PocetNaTraseEnum.KLIENTU).ToString
            CType(Me.Sections("GroupFooter").Controls("txtJidlonosice"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = modul.PocetNaTrase(DatumOD, CInt(CType(Me.Sections("GroupFooter").Controls("txtTrasa"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text), modul.PocetNaTraseEnum.JIDLONOSICU).ToString
            CType(Me.Sections("GroupFooter").Controls("txtPracovnici"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = modul.PocetNaTrase(DatumOD, CInt(CType(Me.Sections("GroupFooter").Controls("txtTrasa"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text), modul.PocetNaTraseEnum.PRACOVNIKU).ToString
        Catch ex As Exception
            ' Outside the IDE the error is swallowed, so any boxes not yet filled keep their
            ' previous text.
            If modStart.IsIDE() Then modul.ChyboveHlaseni(ex.Message)
        End Try
    End Sub

#End Region

End Class
