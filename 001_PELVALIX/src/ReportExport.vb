' Runs a report against a given data source and writes the result to a PDF file, optionally
' opening it afterwards. It also builds a per-month folder under the user's Documents folder. A
' single viewer and a single PDF exporter are set up once in the constructor and reused for every
' export. The viewer holds the rendered document between the run and the export. Failures are
' shown through ChyboveHlaseni and reported to the caller as False.
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports System.IO
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports.Viewer.Win
Imports System.Environment

Public Class ReportExport

    Private viewer As New GrapeCity.ActiveReports.Viewer.Win.Viewer
    Private pdfExport As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport

    Public Sub New()
        viewer.Name = "viewer"
        With viewer
            .ReportViewer.DisplayUnits = DisplayUnits.Point
            .ReportViewer.MultiplePageCols = 3
            .ReportViewer.MultiplePageRows = 2
            .ReportViewer.ViewType = GrapeCity.Viewer.Common.Model.ViewType.Page
        End With

        With pdfExport
            .Version = GrapeCity.ActiveReports.Export.Pdf.Section.PdfVersion.Version15
            .NeverEmbedFonts = String.Empty
            .ImageQuality = ImageQuality.Low
            .ImageResolution = 300
        End With
    End Sub

    ''' <summary>
    ''' The report runs before the permission check on SmimJiVidet. A run that has no pages returns
    ''' True but writes no file and logs nothing.
    ''' </summary>
    Public Function UlozReportdoPDF(report As clsWelberioReport, dataSource As Object, cesta As String, Optional run As Boolean = False) As Boolean
        Try
            report.DataSource = dataSource
            report.Run()
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
            Return False
        End Try
        If report.SmimJiVidet Then
            Try
                viewer.Document = report.Document
            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
                Return False
            End Try
            If viewer.Document.Pages.Count > 0 Then
                Try
                    ' The export overwrites whatever is at cesta. When run is set, the file is
                    ' opened with the shell's default handler.
                    pdfExport.Export(viewer.Document, cesta)
                    If run Then
                        System.Diagnostics.Process.Start(cesta)
                    End If
                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)
                    Return False
                End Try

                LogujReport(report.GetType.Name, "PDF")
            End If
        Else
            InformacniHlaseni("Na tuto akci nemáte dostatečné oprávění.")
            Return False
        End If
        Return True
    End Function

    Public Function PathToSlozkaDavky(mesic As Date) As String
        ' The month and year format zero-padded, so a March date yields a subfolder of the form
        ' yyyy\03.
        Dim podslozka = String.Format("{0:yyyy}\{0:MM}", mesic)
        Return VytvorSlozkuPokudNeexistuje(Path.Combine(Path.Combine(GetFolderPath(SpecialFolder.Personal), "Pečovatelská služba"), podslozka))
    End Function

    Private Function VytvorSlozkuPokudNeexistuje(path As String) As String
        ' CreateDirectory also creates any missing parent folders. The path comes back unchanged
        ' either way.
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        Return path
    End Function

End Class
