''' <summary>
''' Formats each detail row of this report: a true MUZ value shifts the picTecka picture left to
''' 1.362 instead of 1.9, and txtDnu is shown only when DNU holds a non-zero number.
''' </summary>
Public Class rptMPSV
    Inherits clsWelberioReport

    Public Sub New()

        ' Toto volání je vyžadováno návrhářem.
        InitializeComponent()

        ' Přidejte veškerou inicializaci po volání metody InitializeComponent().
        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format


        ' Any exception, such as a DNU value that CInt cannot convert, is silently discarded, so
        ' the row keeps whatever control settings earlier rows left.
        Try

            ' Without a MUZ field, neither control is touched, even if a DNU value exists.
            If MyBase.Fields("MUZ") IsNot Nothing Then
                ' A null MUZ is treated like false and gets position 1.9.
                If Not IsDBNull(MyBase.Fields("MUZ").Value) AndAlso CBool(MyBase.Fields("MUZ").Value) Then
                    CType(Me.Sections("Detail").Controls("picTecka"), GrapeCity.ActiveReports.SectionReportModel.Picture).Left = 1.362
                Else
                    CType(Me.Sections("Detail").Controls("picTecka"), GrapeCity.ActiveReports.SectionReportModel.Picture).Left = 1.9
                End If

                ' A DNU of Nothing, DBNull or 0 hides txtDnu, while a DNU of 3 shows it.
                If MyBase.Fields("DNU").Value Is Nothing OrElse IsDBNull(MyBase.Fields("DNU").Value) OrElse CInt(MyBase.Fields("DNU").Value) = 0 Then
                    CType(Me.Sections("Detail").Controls("txtDnu"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Visible = False
                Else
                    CType(Me.Sections("Detail").Controls("txtDnu"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Visible = True
                End If
            End If

        Catch ex As Exception

        End Try


    End Sub
End Class
