Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Small parts of the program and their rules: the cloud check, the year/month range panels, the picture combo panel,
''' the report dialog's combo, the XML check, the SQL colouring box, the tab tree of frmZalozky, the payment slip's period.
''' </summary>
Public Class MaleCastiTests

    <Fact>
    Public Sub BezPripojeniANaServerKteryNeodpovidaNeniCloud()
        ' With myConnection cleared, IsCloud and Sifrujeme both give False. BezServeru then
        ' repeats the IsCloud check for a server that does not answer, as the test's name states,
        ' which must also give False.
        PELVALIX.myConnection = Nothing
        Assert.False(PELVALIX.Cloud.IsCloud())
        Assert.False(PELVALIX.Cloud.Sifrujeme())
        BezServeru(Sub() Assert.False(PELVALIX.Cloud.IsCloud()))
    End Sub

    <Fact>
    Public Sub ViceLetDavaCeleRokyAViceMesicuCeleMesice()
        ' The year panel widens to whole years: 15 June 2021 becomes 1 January 2021, and 2 March
        ' 2023 becomes 31 December 2023.
        Using roky As New PELVALIX.panReportViceLet With {.DatumOd = #6/15/2021#, .DatumDo = #3/2/2023#}
            Assert.Equal(#1/1/2021#, roky.DatumOd)
            Assert.Equal(#12/31/2023#, roky.DatumDo)
            ' Date.MinValue resets the start to 1 January of the current year.
            roky.DatumOd = Date.MinValue
            Assert.Equal(New Date(Today.Year, 1, 1), roky.DatumOd)
        End Using
        ' The month panel widens one day to its whole month. In 2024, a leap year, February ends
        ' on the 29th.
        Using mesice As New PELVALIX.panReportViceMesicu With {.DatumOd = #2/10/2024#, .DatumDo = #2/10/2024#}
            Assert.Equal(#2/1/2024#, mesice.DatumOd)
            Assert.Equal(#2/29/2024#, mesice.DatumDo)
        End Using
    End Sub

    <Fact>
    Public Sub ComboSObrazkyVyberePrvniPolozkuAVraciKlicSTextem()
        Using panel As New PELVALIX.panReportComboImage, obrazky As New ImageList
            ' Two images, one for each entry of the dictionary below.
            obrazky.Images.Add(New Bitmap(16, 16))
            obrazky.Images.Add(New Bitmap(16, 16))
            panel.SetDataDictionary(New Dictionary(Of Integer, String) From {{3, "Trasa A"}, {8, "Trasa B"}}, obrazky)
            ' SetDataDictionary selects the first entry, and SelectedData returns its key and text
            ' as a pair.
            Assert.Equal(New KeyValuePair(Of Integer, String)(3, "Trasa A"), panel.SelectedData)
            panel.cmbCombo.SelectedIndex = 1
            Assert.Equal(New KeyValuePair(Of Integer, String)(8, "Trasa B"), panel.SelectedData)
            obrazky.Images.RemoveAt(1)
            ' A second call replaces the items instead of appending to them, and selects the new
            ' first entry.
            panel.SetDataDictionary(New Dictionary(Of Integer, String) From {{4, "Trasa C"}}, obrazky)
            Assert.Equal(1, panel.cmbCombo.Properties.Items.Count)
            Assert.Equal(New KeyValuePair(Of Integer, String)(4, "Trasa C"), panel.SelectedData)
        End Using
    End Sub

    <Fact>
    Public Sub DialogSestavNevraciVolbuZComboPredchoziSestavy()
        Using dialog As New PELVALIX.ReportDialog
            ' Three reports: one with a dictionary combo, one with a list of anonymous objects
            ' with ID and PRIJMENI, and one with no combo.
            dialog.AddReport("Trasy", PELVALIX.TypKategorie.Zakladni, Combobox:=New Dictionary(Of Integer, String) From {{3, "Trasa A"}, {8, "Trasa B"}})
            dialog.AddReport("Klienti", PELVALIX.TypKategorie.Zakladni, Combobox:={New With {.ID = 5, .PRIJMENI = "Novák"}}.ToList())
            dialog.AddReport("Souhrn", PELVALIX.TypKategorie.Zakladni)
            dialog.Show()
            Dim strom = CType(dialog.Controls.Find("tvwMain", True).Single(), TreeView)
            Dim combo = dialog.Controls.Find("panCombo", True).Single()
            Dim hledani = dialog.Controls.Find("panComboSearch", True).Single()
            ' Nodes are selected by their key under "Základní sestavy".
            Dim vyber = Sub(nazev As String) strom.SelectedNode = strom.Nodes("Základní sestavy").Nodes(nazev)
            vyber("Trasy")
            Assert.Equal(New KeyValuePair(Of Integer, String)(3, "Trasa A"), dialog.ComboboxData)
            vyber("Klienti")
            ' Klienti hides panCombo, and its key, 5, comes from the list's ID.
            Assert.False(combo.Visible)
            Assert.Equal(5, dialog.ComboboxData.Key)
            ' Going back to Trasy hides panComboSearch and gives the dictionary's first key again,
            ' not Klienti's 5.
            vyber("Trasy")
            Assert.False(hledani.Visible)
            Assert.Equal(3, dialog.ComboboxData.Key)
            vyber("Klienti")
            ' A report with no combo gives key 0, even right after Klienti.
            vyber("Souhrn")
            Assert.False(combo.Visible)
            Assert.Equal(0, dialog.ComboboxData.Key)
            ' closing with an empty date box still saves the user's settings, here the chosen report
            dialog.Controls.Find("txtDatumOd", True).Single().Text = ""
            dialog.Close()
            ' ObjectFromXML reads "userconfig" back as clsKonfiguraceUser to check the stored
            ' report.
            Assert.Equal("Souhrn", CType(PELVALIX.mod9.ObjectFromXML(GetType(PELVALIX.clsKonfiguraceUser), "userconfig"), PELVALIX.clsKonfiguraceUser).zvolenasestava)
        End Using
    End Sub

    <Fact>
    Public Sub ValidaceXMLOpravenehoSouboruProjdeIPoNeuspechu()
        Dim soubor = IO.Path.GetTempFileName()
        Try
            ' The validator is built before the file has content. The later calls show that a
            ' corrected file passes after a failed check.
            Dim validace As New PELVALIX.clsValidaceXML(soubor)
            IO.File.WriteAllText(soubor, "<dochazky_zamestnancu xmlns=""http://www.stormware.cz/schema/pamica/dochazka.xsd"">text</dochazky_zamestnancu>")
            ' Text inside the root element fails; the empty root passes.
            Assert.False(validace.ValidaceStormware())
            IO.File.WriteAllText(soubor, "<dochazky_zamestnancu xmlns=""http://www.stormware.cz/schema/pamica/dochazka.xsd"" />")
            Assert.True(validace.ValidaceStormware())
        Finally
            IO.File.Delete(soubor)
        End Try
    End Sub

    <Fact>
    Public Sub SqlBoxBarviKlicovaSlovaBezOhleduNaVelikostAVyberZustava()
        Using f As New Form, box As New PELVALIX.clsSyntaxRichTextBox With {.ForeColor = Color.Black}
            f.Controls.Add(box)
            f.Show()
            ' The keywords are in mixed case, and the text includes a quoted 'from' and a comment
            ' containing select.
            box.Text = "Select jmeno FROM t where x = 'from' -- select"
            ' The selection on "jmeno" (7, 5) is set before ColorRtb and must be the same
            ' afterwards.
            box.Select(7, 5)
            box.ColorRtb()
            Assert.Equal(7, box.SelectionStart)
            Assert.Equal(5, box.SelectionLength)
            Dim barva = Function(od As Integer, delka As Integer)
                            box.Select(od, delka)
                            Return box.SelectionColor.ToArgb()
                        End Function
            ' Offsets in the text: "Select" 0–5, "FROM" 13–16 and "where" 20–24 are blue whatever
            ' their case. "jmeno" stays black, "'from'" at 30 (6 characters) is red, and "--
            ' select" at 37 (9 characters) is green.
            Assert.Equal(Color.Blue.ToArgb(), barva(0, 6))
            Assert.Equal(Color.Blue.ToArgb(), barva(13, 4))
            Assert.Equal(Color.Blue.ToArgb(), barva(20, 5))
            Assert.Equal(Color.Black.ToArgb(), barva(7, 5))
            Assert.Equal(Color.Red.ToArgb(), barva(30, 6))
            Assert.Equal(Color.Green.ToArgb(), barva(37, 9))
        End Using
    End Sub

    <Fact>
    Public Sub ZalozkyDrziPoradiAZaskrtnutiAPosunDoluHoPrehodi()
        ' Three tabs at positions 0, 1 and 2, with Péče not visible.
        Dim zalozky As New List(Of PELVALIX.Zalozka) From {
            New PELVALIX.Zalozka(0, 0, "Základní", True, Nothing),
            New PELVALIX.Zalozka(1, 1, "Péče", False, Nothing),
            New PELVALIX.Zalozka(2, 2, "Úhrady", True, Nothing)}
        Using frm As New PELVALIX.frmZalozky(zalozky)
            frm.Show()
            Dim vysledek = frm.GetZalozky
            Assert.Equal({"Základní", "Péče", "Úhrady"}, vysledek.Select(Function(z) z.Label))
            Assert.Equal({True, False, True}, vysledek.Select(Function(z) z.Visible))

            ' Focuses the second node, Péče, and moves it down.
            frm.TreeList.SetFocusedNode(frm.TreeList.Nodes(1))
            frm.btnDolu.PerformClick()
            vysledek = frm.GetZalozky
            ' Péče and Úhrady swap places, Poradi is renumbered 0, 1, 2 in the new order, and tree
            ' node 1 now shows Úhrady.
            Assert.Equal({"Základní", "Úhrady", "Péče"}, vysledek.Select(Function(z) z.Label))
            Assert.Equal({0, 1, 2}, vysledek.Select(Function(z) z.Poradi))
            Assert.Equal("Úhrady", frm.TreeList.Nodes(1).GetValue("LABEL"))
        End Using
    End Sub

    <Fact>
    Public Sub SlozenkaDoplniObdobiDoUceluAZpravuJenKdyzSeMaTisknout()
        ' mm, yyyy and yy in the texts are replaced by the month and year given.
        Dim cfg As New PELVALIX.clsKonfigurace With {.SlozenkaUcelPlatby = "Péče mm/yyyy", .SlozenkaZpravaProPrijemce = "Za mm-yy"}
        BezServeru(Sub()
                       Using rpt As New PELVALIX.rptAlonz
                           Dim text = Function(nazev As String) CType(rpt.Sections("Detail").Controls(nazev), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text
                           ' For March 2024, with True as the last argument, the purpose gets
                           ' "03/2024" and the message gets "03-24".
                           PELVALIX.NastavSlozenkuA_DD(rpt, cfg, Nothing, 3, 2024, True)
                           Assert.Equal("Péče 03/2024", text("txtUcel"))
                           Assert.Equal("Za 03-24", text("txtZpravaProPrijemce"))
                           ' With False the message is empty, but the purpose is still filled in.
                           PELVALIX.NastavSlozenkuA_DD(rpt, cfg, Nothing, 11, 2009, False)
                           Assert.Equal("Péče 11/2009", text("txtUcel"))
                           Assert.Equal("", text("txtZpravaProPrijemce"))
                       End Using
                   End Sub)
    End Sub

End Class
