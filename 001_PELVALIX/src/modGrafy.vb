' Helpers that put a bold title on a DevExpress chart and export the chart to PDF, a Word document
' or a PNG image, then open the result. When no text is given, each export uses the chart as it
' is. Otherwise it works on a clone of the same size and sets the title there through GrafTitulek,
' so the chart on screen keeps its own titles.
Imports System.IO

Module modGrafy
    Enum GRAFY_KLIENT
        HODNOTA_PECE = 1
        ODEBRANE_UKONY = 2
        ZAKLADNI_FAKULTATIVNI = 3
        OBEDY = 4
        PECE_ZAKL_FAK = 5
    End Enum

    Enum GRAFY_PRACOVNIK
        HODNOTA_PECE = 1
        OBEDY = 2
    End Enum

    Public Sub GrafTitulek(ByRef graf As DevExpress.XtraCharts.ChartControl, ByVal Titulek As String)
        Dim ct2 As New DevExpress.XtraCharts.ChartTitle
        ct2.Text = Titulek
        ct2.Alignment = StringAlignment.Near
        ct2.Dock = DevExpress.XtraCharts.ChartTitleDockStyle.Top
        ct2.Antialiasing = True
        ct2.Font = New Font("Tahoma", 10, FontStyle.Bold)
        ' Existing titles are cleared first, so calling this again replaces the title rather than
        ' adding a second one.
        graf.Titles.Clear()
        graf.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ct2})
    End Sub

    Public Sub GrafExportovatDoPDF(ByRef graf As DevExpress.XtraCharts.ChartControl, Optional ByVal text As String = "")
        Dim prepare As DevExpress.XtraCharts.ChartControl
        If String.IsNullOrEmpty(text) Then
            prepare = graf
        Else
            ' Cloning keeps the title change off the chart shown to the user, and Size is copied
            ' so the export keeps the same proportions.
            prepare = graf.Clone

            prepare.Size = graf.Size
            GrafTitulek(prepare, text)

        End If


        Dim pcl As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        pcl.Component = prepare

        prepare.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        pcl.Landscape = True 'nastaveni orientace strany

        pcl.CreateDocument() ' vytvoreni dokumentu a pravdepodobne i pagingu
        ' The PDF goes to graf.pdf in the current working directory, overwriting any earlier
        ' export. It is then opened with whatever program is associated with PDF files.
        pcl.PrintingSystem.ExportToPdf("graf.pdf") ' export dokumentu do PDF

        Process.Start("graf.pdf")
    End Sub

    Public Sub GrafExportovatDoWordu(ByRef graf As DevExpress.XtraCharts.ChartControl, Optional ByVal text As String = "")
        Dim prepare As DevExpress.XtraCharts.ChartControl
        If String.IsNullOrEmpty(text) Then
            prepare = graf
        Else
            prepare = graf.Clone

            prepare.Size = graf.Size
            GrafTitulek(prepare, text)

        End If

        ' GetTempFileName creates an empty .tmp file, and adding the .png suffix gives a separate
        ' path for the image.
        Dim ImagePath As String = IO.Path.GetTempFileName & ".png"
        prepare.ExportToImage(ImagePath, System.Drawing.Imaging.ImageFormat.Png)

        If IsWordInstalled() = False Then
            ChyboveHlaseni("Na tomto počítači není nainstalovám Microsoft Word.")
            Exit Sub
        End If

        ' Word is reached by late binding, so no Word reference is needed at build time. The image
        ' is embedded rather than linked, so the document does not depend on the temp file.
        Dim app As Object = CreateObject("Word.Application")
        app.visible = True ' necessary to make the application visible

        app.Documents.Add.Bookmarks.Item("\endofdoc").Range.InlineShapes _
          .AddPicture(FileName:=ImagePath, LinkToFile:=False, SaveWithDocument:=True)

    End Sub

    Public Sub GrafExportovatDoPNG(ByRef graf As DevExpress.XtraCharts.ChartControl, Optional ByVal text As String = "")
        Dim prepare As DevExpress.XtraCharts.ChartControl
        If String.IsNullOrEmpty(text) Then
            prepare = graf
        Else
            prepare = graf.Clone

            prepare.Size = graf.Size
            GrafTitulek(prepare, text)

        End If

        Dim ImagePath As String = IO.Path.GetTempFileName & ".png"

        prepare.ExportToImage(ImagePath, System.Drawing.Imaging.ImageFormat.Png)
        Process.Start(ImagePath)
    End Sub

End Module
