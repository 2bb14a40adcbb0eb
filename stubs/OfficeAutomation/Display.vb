' Part of the stand-in for the Office and OpenOffice automation servers: a document that the
' program makes visible is written to a file in the temp folder once the program goes idle (after
' it has filled the document) and opened with the desktop's program for that file type.
Imports System.IO
Imports System.Windows.Forms

Namespace OfficeAutomation

    Friend Module Display

        ' Runs the action once, the next time the program goes idle.
        Friend Sub WhenIdle(ByVal action As Action)
            Dim handler As EventHandler = Nothing
            handler = Sub(sender, e)
                          RemoveHandler System.Windows.Forms.Application.Idle, handler
                          action()
                      End Sub
            AddHandler System.Windows.Forms.Application.Idle, handler
        End Sub

        ' Opens a file with the desktop's program for its type, or tells where it is.
        Friend Sub Open(ByVal file As String)
            Try
                Process.Start(New ProcessStartInfo(file) With {.UseShellExecute = True})
            Catch ex As Exception
                MessageBox.Show(String.Format("Dokument byl uložen do souboru {0}.", file), Path.GetFileName(file), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End Sub

        ' write stores the document at the path it is given; name and extension name the file.
        Friend Function SaveAndOpen(ByVal name As String, ByVal extension As String, ByVal write As Action(Of String)) As String
            Dim file As String = Path.Combine(Path.GetTempPath(), String.Format("{0}_{1:yyyyMMdd_HHmmss_fff}{2}", name, Date.Now, extension))
            write(file)
            Open(file)
            Return file
        End Function

    End Module

End Namespace
