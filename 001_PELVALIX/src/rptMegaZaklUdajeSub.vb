' Fills gaps and applies styling on each detail record of an ActiveReports section report before
' it renders. Detail_Format first runs SetupTextBoxes, which sends each detail text box whose
' bound field is DBNull or a blank string to ZobrazHlaskuTextBox. It then colours the gender box
' and shows a placeholder image and notice when the photo field is DBNull.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptMegaZaklUdajeSub
    Dim warningColor As Color = Drawing.Color.LightCoral

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        SetupTextBoxes()

        If Me.Fields("POHLAVI") IsNot Nothing AndAlso Not IsDBNull(Me.Fields("POHLAVI").Value) Then
            ' The match is exact, so any other non-null value, including a differently cased word,
            ' gets DarkRed.
            If CStr(Me.Fields("POHLAVI").Value) = "Muž" Then
                txtPohlavi.ForeColor = Color.DarkBlue
            Else
                txtPohlavi.ForeColor = Color.DarkRed
            End If
        End If

        If Me.Fields("FOTO") IsNot Nothing Then
            If IsDBNull(Me.Fields("FOTO").Value) Then
                Me.picFoto.Image = My.Resources.person_icon
                txtFoto.Text = "[Fotografie nebyla vybrána. Pokud chcete vybrat fotografii, můžete tak učinit v kartě klienta na záložce Foto.]"
                txtFoto.ForeColor = warningColor
            Else
                txtFoto.Text = ""
            End If
        End If
    End Sub

    Private Sub SetupTextBoxes()
        For Each o As Object In Detail.Controls
            If TypeOf o Is SectionReportModel.TextBox Then
                Dim t As SectionReportModel.TextBox = DirectCast(o, SectionReportModel.TextBox)
                ' A text box whose DataField names no report field is left as it is.
                If Me.Fields(t.DataField) IsNot Nothing Then
                    If IsDBNull(Me.Fields(t.DataField).Value) Then
                        ZobrazHlaskuTextBox(t)
                    Else
                        ' Numbers, dates and other non-string values are never treated as empty.
                        If TypeOf (Me.Fields(t.DataField).Value) Is String Then
                            If IsNullOrWhiteSpace(CStr(Me.Fields(t.DataField).Value)) Then
                                ZobrazHlaskuTextBox(t)
                            End If
                        End If

                    End If
                End If
            End If
        Next
    End Sub

    Private Sub ZobrazHlaskuTextBox(textBox As SectionReportModel.TextBox)
        textBox.ForeColor = warningColor
        ' If Tag is not a string (for example Nothing), only the colour changes and the bound text
        ' stays.
        If TypeOf textBox.Tag Is String Then
            If IsNullOrWhiteSpace(CStr(textBox.Tag)) Then
                textBox.Text = "Hodnota nebyla zadána."
            Else
                textBox.Text = CStr(textBox.Tag)
            End If
        End If
    End Sub

End Class
