' A wizard that imports an ABO bank statement file (.gpc) and turns the rows the user picks into
' cash register entries. The chosen file is read as text and stored with its hash in an ABO
' record. Leaving the first page parses that text into transactions for the grid. In the grid the
' user marks rows to assign and picks clients. Leaving the second page forward builds POKLADNA
' entries according to the agenda, skips those that match stored entries, saves the rest and shows
' a summary. Every step shares one data context, the tatoEntita record and the parsed list.
Imports DevExpress.XtraWizard
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Linq

Imports DevExpress.XtraLayout.Customization
Imports System.Collections.Generic

Public Class frmABO
    ''' <summary>
    ''' Cast to PlatbaFiltr or ObedFiltr on the second page, depending on the agenda, and passed to
    ''' the parser.
    ''' </summary>
    Dim filtr As ObecnyFiltr
    ''' <summary>
    ''' Decides which amount columns the grid shows and how each assigned statement row is split
    ''' into register entries.
    ''' </summary>
    Dim agenda As TypAgendy
    ''' <summary>
    ''' The ABO record bound through bsABO. It holds the chosen register, file content, hash and row
    ''' count, and is queued for insert on its first save.
    ''' </summary>
    Dim tatoEntita As New ABO
    ''' <summary>
    ''' The parser's output and the grid's data source. Grid edits to Priradit and the client fields
    ''' land directly on these objects, which the second page then reads.
    ''' </summary>
    Dim vypisABO As List(Of ABOPlatebniTransakce)
    ''' <summary>
    ''' One context for the whole form: the ABO record, the lookups for existing entries and the new
    ''' entries all go through it.
    ''' </summary>
    Dim myContext As DDataContext
    Dim myConfig As clsKonfigurace
    Dim myConfigUser As clsKonfiguraceUser
    ''' <summary>
    ''' Larger files are refused before reading; the message shows this limit as 1048576 / 1024 =
    ''' 1024 kB.
    ''' </summary>
    Dim maxUploadFileSize As Integer = 1048576 '1024 * 1024 * 1 MB.
    ''' <summary>
    ''' Created in the constructor with the same filter and agenda. Parse must run before Transakce
    ''' is read.
    ''' </summary>
    Dim parser As clsABOParser
    ''' <summary>
    ''' This lives as long as the form and is cleared at the start of each pass through the
    ''' second page.
    ''' </summary>
    Dim probehleTransakce As Text.StringBuilder = New Text.StringBuilder
    ''' <summary>
    ''' Set by VytvorTransakce from the save result and read right after it to decide whether the
    ''' wizard may leave the second page.
    ''' </summary>
    Dim transakceUlozeny As Boolean = False
    ''' <summary>
    ''' The constructor loads the data context, the database configuration and the per-user settings
    ''' that hold the window geometry.
    ''' </summary>
    Public Sub New(filtr As ObecnyFiltr, agenda As TypAgendy)
        MyBase.New()

        'Musí být první, poze načte Form
        InitializeComponent()
        myContext = GetContext(True)
        myConfig = LoadDBConfig(myContext)
        myConfigUser = clsKonfiguraceUser.GetSingleton()

        Me.filtr = filtr
        Me.agenda = agenda
        parser = New clsABOParser(filtr, agenda)
    End Sub

    ''' <summary>
    ''' Restores the size and position stored by frmABO_FormClosing, then binds the register combo
    ''' and sets up the grid.
    ''' </summary>
    Private Sub frmABO_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ResizeForm(Me, myConfigUser.ABO_width, myConfigUser.ABO_height)
        Me.Location = New Point(myConfigUser.ABO_left, myConfigUser.ABO_top)
        lblFileInfo.Text = ""
        lblABOException.Text = ""
        'Nastavím combo s dostupnýma pokladnama
        PripojCombo(cmbPokladna, VsechnyPokladny.OrderBy(Function(F) F.NAZEV), "id", "nazev", bsABO, "POKLADNA")
        'Jestli je k dispozici pouze jedna pokladna, rovnou ji nastavím jako pokladnu nového dokladu.
        If VsechnyPokladny.Count = 1 Then
            ' Whenever at least one register exists, the first one by name is preselected. With
            ' none, POKLADNA is left unset.
            tatoEntita.POKLADNA = VsechnyPokladny.OrderBy(Function(F) F.NAZEV).First.ID
        ElseIf VsechnyPokladny.Count > 1 Then
            tatoEntita.POKLADNA = VsechnyPokladny.OrderBy(Function(F) F.NAZEV).First.ID
        End If

        ' Feeds bsAkce so the Boolean Priradit value shows as one of two captions: False as
        ' Ignorovat, True as Přiřadit.
        Dim akce As New Dictionary(Of Boolean, String)
        akce.Add(False, "Ignorovat")
        akce.Add(True, "Přiřadit")
        bsAkce.DataSource = akce

        NastavTransflueci(grdTabulkaView, clsKonfiguraceUser.GetSingleton())

        ' The services column shows for Platba_Klasicky and both Spojeny agendas. The meals column
        ' shows for Obedy and the same two Spojeny agendas. Platba_Spojeny_Dopredu_Vratka matches
        ' neither test.
        colMAPLATIT_UKONY.Visible = agenda = TypAgendy.Platba_Klasicky Or agenda = TypAgendy.Platba_Spojeny Or agenda = TypAgendy.Platba_Spojeny_Dopredu
        colMAPLATIT_STRAVA.Visible = agenda = TypAgendy.Obedy Or agenda = TypAgendy.Platba_Spojeny Or agenda = TypAgendy.Platba_Spojeny_Dopredu
        lblShrnuti.Text = ""
        ' Bound only after POKLADNA is preset, so the combo opens on the preselected register.
        bsABO.DataSource = tatoEntita
    End Sub

    ''' <summary>
    ''' Geometry is stored only when the window is not minimized, because a minimized window does
    ''' not report its normal size and position.
    ''' </summary>
    Private Sub frmABO_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not myConfigUser Is Nothing AndAlso Not WindowState = FormWindowState.Minimized Then
            myConfigUser.ABO_height = Me.Size.Height
            myConfigUser.ABO_width = Me.Size.Width
            myConfigUser.ABO_left = Me.Left
            myConfigUser.ABO_top = Me.Top

            myConfigUser.Save()
        End If
    End Sub

    Private Sub btnVybratSoubor_Click(sender As System.Object, e As System.EventArgs) Handles btnVybratSoubor.Click
        lblABOException.Text = ""

        Dim fd As OpenFileDialog = New OpenFileDialog()
        Dim soubor As String

        fd.Title = "Nahrát soubor ABO"
        fd.FileName = ""
        fd.Filter = "Soubory ABO (*.gpc)|*.gpc|Všechny soubory (*.*)|*.*"
        fd.RestoreDirectory = True

        If fd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            soubor = fd.FileName

            Dim objFile As New IO.FileInfo(soubor)

            ' ----- Check the file size.
            If (objFile.Length > maxUploadFileSize) Then
                ChyboveHlaseni($"Soubor ABO je příliš velký. Maximální velikost souboru je {maxUploadFileSize / 1024} kB.")
                Me.txtSoubor.Text = "(ABO soubor nebyl vybrán)"

                lblFileInfo.Text = ""
                tatoEntita.OBSAHSOUBORU = Nothing
                tatoEntita.MD5HASH = Nothing
                Exit Sub
            End If

            lblFileInfo.Text = $"Cesta k souboru: {objFile.FullName}"
            ' Example: a 2048-byte file shows as 2.00 kB, formatted by the current culture.
            lblFileInfo.Text &= vbNewLine & $"Velikost souboru: {objFile.Length / 1024:N2} kB"
            lblFileInfo.Text &= vbNewLine & $"Datum vytvoření: {objFile.CreationTime:g}"
            lblFileInfo.Text &= vbNewLine & $"Datum poslední změny: {objFile.LastWriteTime:g}"
            lblFileInfo.Text &= vbNewLine & $"Datum otevření: {objFile.LastAccessTime:g}"

            Me.txtSoubor.Text = soubor

            NahratSouborABO(soubor)
        End If
    End Sub
    ''' <summary>
    ''' Reads the whole file with code page 1250 and takes the hash with GetHashFromFile. A read
    ''' error goes to the message box and the label, and Finally closes the reader either way.
    ''' SaveData runs even after a failure, so the record is stored with whatever content it holds.
    ''' </summary>
    Private Sub NahratSouborABO(path As String)
        Dim sr As System.IO.StreamReader = Nothing
        Try
            sr = New System.IO.StreamReader(path, System.Text.Encoding.GetEncoding(1250))
            tatoEntita.OBSAHSOUBORU = sr.ReadToEnd()
            tatoEntita.MD5HASH = GetHashFromFile(path)
        Catch ex As Exception
            ChyboveHlaseni("Nemohu přečíst soubor formátu ABO. " & ex.Message)
            lblABOException.Text = ex.Message
        Finally
            If sr IsNot Nothing Then
                sr.Close()
            End If
        End Try

        SaveData()
    End Sub

    ''' <summary>
    ''' Queues an insert only while ID is 0, then calls SaveToDB on the form's context and returns
    ''' its result. NahratSouborABO and NactiVypisTabulku both call it. An exception while queueing
    ''' is shown on the label and yields False without saving.
    ''' </summary>
    Protected Function SaveData() As Boolean
        Try
            If tatoEntita.ID = 0 Then
                myContext.ABOs.InsertOnSubmit(tatoEntita)
            End If
        Catch ex As Exception
            lblABOException.Text = ex.Message
            Return False
        End Try

        If SaveToDB(myContext, True, False) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Forward and back alike, the page stays open until tatoEntita has a nonzero ID and non-empty
    ''' content. Once both hold, the statement is parsed each time the page is left.
    ''' </summary>
    Private Sub wp01VyberSouboru_PageValidating(sender As System.Object, e As DevExpress.XtraWizard.WizardPageValidatingEventArgs) Handles wp01VyberSouboru.PageValidating
        If tatoEntita.ID = 0 Or String.IsNullOrEmpty(tatoEntita.OBSAHSOUBORU) Then
            ChyboveHlaseni("Soubor ABO musí být vybrán.")
            lblABOException.Text = "Soubor ABO musí být vybrán."
            e.Valid = False

            Exit Sub
        End If

        NactiVypisTabulku()

        e.Valid = True
    End Sub


    ''' <summary>
    ''' Parses the stored text, binds the result and sizes the columns from at most the first 50
    ''' rows. It then records the row count on the ABO record and saves it again.
    ''' </summary>
    Private Sub NactiVypisTabulku()
        parser.Parse(tatoEntita.OBSAHSOUBORU)
        vypisABO = parser.Transakce

        bsVypis.DataSource = vypisABO

        grdTabulkaView.BestFitMaxRowCount = 50
        grdTabulkaView.BestFitColumns()

        tatoEntita.POCETDOKLADU = vypisABO.Count
        SaveData()
    End Sub

    ''' <summary>
    ''' Refuses to set Priradit to True on a row whose KLIENT_ID is still 0 and shows an error on
    ''' the cell.
    ''' </summary>
    Private Sub grdTabulkaView_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles grdTabulkaView.ValidatingEditor
        If CType(sender, GridView).FocusedColumn.FieldName = "Priradit" Then
            Dim priradit As Boolean = CBool(e.Value)
            Dim transakce As ABOPlatebniTransakce = grdTabulkaView.GetFocusedRow

            If priradit And transakce.KLIENT_ID = 0 Then
                e.Valid = False
                e.ErrorText = "Klient musí být vybrán ze seznamu"
            End If

        End If
    End Sub

    ''' <summary>
    ''' When the user switches a row without a client to assign, a client search opens first. On OK,
    ''' the client ID and PRAJM are written to the row and the row is committed. On cancel,
    ''' KLIENT_ID stays 0, and grdTabulkaView_ValidatingEditor then rejects the value.
    ''' </summary>
    Private Sub repAkce_EditValueChanging(sender As System.Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles repAkce.EditValueChanging
        Dim transakce As ABOPlatebniTransakce = grdTabulkaView.GetFocusedRow
        Dim hodnota As Boolean = CBool(e.NewValue)

        If hodnota And transakce.KLIENT_ID = 0 Then
            If hodnota And transakce.KLIENT_ID = 0 Then
                Dim f As New frmSearchKlient2
                f.VlastniDataSource = KlientiCache.GetList()

                f.ShowDialog("Zvolte klienta pro vytvoření platby na pokladnu")
                If f.DialogResult = DialogResult.OK Then
                    transakce.KLIENT_ID = f.Vysledek
                    ' FindKlient reads through the form's context to fill the displayed client
                    ' name.
                    transakce.KLIENT_PRAJM = FindKlient(f.Vysledek, myContext).PRAJM
                    grdTabulkaView.UpdateCurrentRow()
                End If
                f.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds the register entries when the user moves forward. Only rows with Priradit set and a
    ''' KLIENT_ID above 0 are used. Each candidate is checked with ExistujeTransakce: a match adds a
    ''' line to probehleTransakce and is skipped, and the rest are collected and saved together.
    ''' </summary>
    Private Sub wp02VypisDokladu_PageValidating(sender As System.Object, e As DevExpress.XtraWizard.WizardPageValidatingEventArgs) Handles wp02VypisDokladu.PageValidating
        Dim pokl As POKLADNA
        Dim transakce As ABOPlatebniTransakce
        Dim vyber = (From tt As ABOPlatebniTransakce In vypisABO Where tt.Priradit And tt.KLIENT_ID > 0).ToList

        ' Only the Next direction creates entries; moving back leaves the page without any
        ' database change.
        If e.Direction <> Direction.Next Then
            Exit Sub
        End If

        probehleTransakce.Clear()
        Dim transakcePokladny As List(Of POKLADNA) = New List(Of POKLADNA)

        Select Case agenda
            ' One entry per row: the full amount with SLOUPEC 2.
            Case TypAgendy.Platba_Klasicky
                Dim spec_filtr = CType(filtr, PlatbaFiltr)

                For Each transakce In vyber
                    pokl = New POKLADNA
                    pokl.CASTKA = transakce.Castka
                    pokl.DATUM = transakce.DatumSplatnosti
                    pokl.OBDOBI = transakce.Obdobi
                    pokl.POZNAMKA = transakce.DoplnujiciUdaj
                    pokl.SLOUPEC = 2 ' agenda.POHLEDAVKA
                    pokl.STRAVNIK = transakce.KLIENT_ID
                    pokl.DRUHPOKLADNY = tatoEntita.POKLADNA

                    If ExistujeTransakce(pokl) Then
                        Dim existuje = GetExistujiciTransakce(pokl)
                        If Not existuje Is Nothing Then
                            probehleTransakce.AppendLine($"{transakce.Klient_PRAJM} - již platba proběhla {existuje.DATUM:d}")
                        End If
                    Else
                        transakcePokladny.Add(pokl)
                    End If

                Next
            Case TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu
                Dim spec_filtr = CType(filtr, PlatbaFiltr)

                For Each transakce In vyber
                    ' The row is used only if its amount equals the two due sums exactly. Example:
                    ' Castka 1500, UKONY 1000, STRAVA 500 gives an entry of 1000 with SLOUPEC 2
                    ' and one of 500 with SLOUPEC 1. A Castka of 1600 skips the row with no line
                    ' in the summary.
                    If transakce.Castka = (transakce.MAPLATIT_STRAVA + transakce.MAPLATIT_UKONY) Then
                        pokl = New POKLADNA
                        pokl.CASTKA = transakce.MAPLATIT_UKONY
                        pokl.DATUM = transakce.DatumSplatnosti
                        pokl.OBDOBI = transakce.Obdobi
                        pokl.POZNAMKA = transakce.DoplnujiciUdaj
                        pokl.SLOUPEC = 2 '.POHLEDAVKA
                        pokl.STRAVNIK = transakce.KLIENT_ID
                        pokl.DRUHPOKLADNY = tatoEntita.POKLADNA

                        If ExistujeTransakce(pokl) Then
                            Dim existuje = GetExistujiciTransakce(pokl)
                            If Not existuje Is Nothing Then
                                probehleTransakce.AppendLine($"{transakce.Klient_PRAJM} - již platba proběhla {existuje.DATUM:d}")
                            End If
                        Else
                            transakcePokladny.Add(pokl)
                        End If

                        pokl = New POKLADNA
                        pokl.CASTKA = transakce.MAPLATIT_STRAVA
                        pokl.DATUM = transakce.DatumSplatnosti
                        pokl.OBDOBI = transakce.Obdobi
                        pokl.POZNAMKA = transakce.DoplnujiciUdaj
                        pokl.SLOUPEC = 1 '.JIDLO
                        pokl.STRAVNIK = transakce.KLIENT_ID
                        pokl.DRUHPOKLADNY = tatoEntita.POKLADNA

                        If ExistujeTransakce(pokl) Then
                            Dim existuje = GetExistujiciTransakce(pokl)
                            If Not existuje Is Nothing Then
                                probehleTransakce.AppendLine($"{transakce.Klient_PRAJM} - již platba proběhla {existuje.DATUM:d}")
                            End If
                        Else
                            transakcePokladny.Add(pokl)
                        End If
                    End If
                Next
            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                Dim spec_filtr = CType(filtr, PlatbaFiltr)

                For Each transakce In vyber
                    ' The amount must equal services plus meals plus MAVRATKA. Example: 1000 + 500
                    ' + 200 = 1700 gives three entries, with the third using SLOUPEC 4. With
                    ' MAVRATKA 0, the test falls back to the two-part sum and no third entry is
                    ' made.
                    If transakce.Castka = (transakce.MAPLATIT_STRAVA + transakce.MAPLATIT_UKONY + transakce.MAVRATKA) Then
                        pokl = New POKLADNA
                        pokl.CASTKA = transakce.MAPLATIT_UKONY
                        pokl.DATUM = transakce.DatumSplatnosti
                        pokl.OBDOBI = transakce.Obdobi
                        pokl.POZNAMKA = transakce.DoplnujiciUdaj
                        pokl.SLOUPEC = 2 '.POHLEDAVKA
                        pokl.STRAVNIK = transakce.KLIENT_ID
                        pokl.DRUHPOKLADNY = tatoEntita.POKLADNA

                        If ExistujeTransakce(pokl) Then
                            Dim existuje = GetExistujiciTransakce(pokl)
                            If Not existuje Is Nothing Then
                                probehleTransakce.AppendLine($"{transakce.Klient_PRAJM} - již platba proběhla {existuje.DATUM:d}")
                            End If
                        Else
                            transakcePokladny.Add(pokl)
                        End If
                        'Jestli je úhrada za stravu s kladnou částkou
                        pokl = New POKLADNA
                        pokl.CASTKA = transakce.MAPLATIT_STRAVA
                        pokl.DATUM = transakce.DatumSplatnosti
                        ''Aby nedošlo ke konfliktu, je důležité, aby byla vrácena do péče za předchozí 
                        pokl.OBDOBI = DateAdd(DateInterval.Month, 1, transakce.Obdobi)
                        pokl.POZNAMKA = transakce.DoplnujiciUdaj
                        pokl.SLOUPEC = 1 '.JIDLO
                        pokl.STRAVNIK = transakce.KLIENT_ID
                        pokl.DRUHPOKLADNY = tatoEntita.POKLADNA

                        If ExistujeTransakce(pokl) Then
                            Dim existuje = GetExistujiciTransakce(pokl)
                            If Not existuje Is Nothing Then
                                probehleTransakce.AppendLine($"{transakce.Klient_PRAJM} - již platba proběhla {existuje.DATUM:d}")
                            End If
                        Else
                            transakcePokladny.Add(pokl)
                        End If
                        'jestli je vratka za stravu s kladnou hodnotou
                        If transakce.MAVRATKA <> 0 Then
                            pokl = New POKLADNA
                            pokl.CASTKA = transakce.MAVRATKA
                            pokl.DATUM = transakce.DatumSplatnosti
                            pokl.OBDOBI = transakce.Obdobi
                            pokl.POZNAMKA = transakce.DoplnujiciUdaj
                            pokl.SLOUPEC = 4 '.VRATNE_POHLEDAVKY
                            pokl.STRAVNIK = transakce.KLIENT_ID
                            pokl.DRUHPOKLADNY = tatoEntita.POKLADNA

                            If ExistujeTransakce(pokl) Then
                                Dim existuje = GetExistujiciTransakce(pokl)
                                If Not existuje Is Nothing Then
                                    probehleTransakce.AppendLine($"{transakce.Klient_PRAJM} - již platba proběhla {existuje.DATUM:d}")
                                End If
                            Else
                                transakcePokladny.Add(pokl)
                            End If

                        End If

                    End If
                Next
            ' One entry per row: the full amount with SLOUPEC 1.
            Case TypAgendy.Obedy
                Dim spec_filtr = CType(filtr, ObedFiltr)
                For Each transakce In vyber
                    pokl = New POKLADNA
                    pokl.CASTKA = transakce.Castka
                    pokl.DATUM = transakce.DatumSplatnosti
                    pokl.OBDOBI = transakce.Obdobi
                    pokl.POZNAMKA = transakce.DoplnujiciUdaj
                    pokl.SLOUPEC = 1 ' agenda.JIDLO
                    pokl.STRAVNIK = transakce.KLIENT_ID
                    pokl.DRUHPOKLADNY = tatoEntita.POKLADNA

                    If ExistujeTransakce(pokl) Then
                        Dim existuje = GetExistujiciTransakce(pokl)
                        If Not existuje Is Nothing Then
                            probehleTransakce.AppendLine($"{transakce.Klient_PRAJM} - již platba proběhla {existuje.DATUM:d}")
                        End If

                    Else
                        transakcePokladny.Add(pokl)
                    End If
                Next
        End Select

        ' When there is nothing new, the wizard stays on this page. Lines about existing entries
        ' are rebuilt on the next attempt.
        If transakcePokladny.Count > 0 Then
            ' The save result decides the page result, so a failed save keeps the user on this
            ' page to try again.
            VytvorTransakce(transakcePokladny)

            e.Valid = transakceUlozeny
        Else
            InformacniHlaseni("Nebyly uloženy žádné transakce do pokladny. Je možné, že dané transakce již existují nebo nebyly spárovány žádné pohyby z ABO souboru.")
            e.Valid = False
        End If

    End Sub
    ''' <summary>
    ''' Counts stored register entries that match on client, period, amount, note, register and
    ''' SLOUPEC. All six must agree, so a different note alone counts as a new entry.
    ''' </summary>
    Private Function ExistujeTransakce(t As POKLADNA) As Boolean
        Dim existuje As Integer = (From p As POKLADNA In myContext.POKLADNAs
                                   Where p.STRAVNIK = t.STRAVNIK And p.OBDOBI = t.OBDOBI And p.CASTKA = t.CASTKA And p.POZNAMKA = t.POZNAMKA _
                                      And p.DRUHPOKLADNY = t.DRUHPOKLADNY And p.SLOUPEC = t.SLOUPEC
                                   Select p.ID).Count

        Return existuje > 0
    End Function
    ''' <summary>
    ''' Uses the same six-field match as ExistujeTransakce and returns the first hit or Nothing. The
    ''' second page reads only its DATUM for the summary line.
    ''' </summary>
    Private Function GetExistujiciTransakce(t As POKLADNA) As POKLADNA
        Dim existuje As POKLADNA = (From p As POKLADNA In myContext.POKLADNAs
                                    Where p.STRAVNIK = t.STRAVNIK And p.OBDOBI = t.OBDOBI And p.CASTKA = t.CASTKA And p.POZNAMKA = t.POZNAMKA _
                                      And p.DRUHPOKLADNY = t.DRUHPOKLADNY And p.SLOUPEC = t.SLOUPEC
                                    Select p).FirstOrDefault

        Return existuje
    End Function
    ''' <summary>
    ''' Queues every collected entry and saves. On success the summary lists the lines for existing
    ''' entries, followed by the total. Example: three new entries and one already present show one
    ''' line about the existing payment, then the total of 3. On failure the summary is cleared, and
    ''' the pending inserts are removed so a later attempt does not submit them twice.
    ''' </summary>
    Private Sub VytvorTransakce(transakce As List(Of POKLADNA))
        myContext.POKLADNAs.InsertAllOnSubmit(transakce)
        transakceUlozeny = SaveToDB(myContext, True, False)
        If Not transakceUlozeny Then
            ' SaveToDB may have replaced the context; only entries still pending in it are dropped.
            Dim cekajici = myContext.GetChangeSet.Inserts
            myContext.POKLADNAs.DeleteAllOnSubmit(transakce.Where(Function(t) cekajici.Contains(t)))
            lblShrnuti.Text = ""
            Exit Sub
        End If

        Dim celkem = $"Celkem vytvořeno transakcí na pokladnu: {transakce.Count}"

        If probehleTransakce.Length > 0 Then
            probehleTransakce.AppendLine(celkem)
            lblShrnuti.Text = probehleTransakce.ToString
        Else
            lblShrnuti.Text = celkem
        End If

    End Sub

    ''' <summary>
    ''' The row context menu opens at the click point only for row clicks; other grid areas keep
    ''' their default menus.
    ''' </summary>
    Private Sub grdTabulkaView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles grdTabulkaView.PopupMenuShowing
        If e.MenuType = GridMenuType.Row Then
            conTabulka.Show(grdTabulka, e.Point)
        End If
    End Sub

    Private Sub ExportDoMSExcelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportDoMSExcelToolStripMenuItem.Click
        ' ".xls" is appended to a fresh temp file name, and the export is opened with whatever
        ' program Windows associates with that extension.
        Dim msExcelPath As String = System.IO.Path.GetTempFileName() + ".xls"
        grdTabulka.ExportToXls(msExcelPath)

        System.Diagnostics.Process.Start(msExcelPath)
    End Sub
    Private Sub ExportDoOpenOfficecalcToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportDoOpenOfficecalcToolStripMenuItem.Click
        ' Exports the same grid view through the shared ExportDxGrid helper.
        ExportDxGrid(grdTabulkaView, False)
    End Sub

    ''' <summary>
    ''' Going back from the completion page is blocked. Otherwise the user could reach the second
    ''' page again, where Next creates entries.
    ''' </summary>
    Private Sub CompletionWizardPage1_PageValidating(sender As System.Object, e As DevExpress.XtraWizard.WizardPageValidatingEventArgs) Handles CompletionWizardPage1.PageValidating
        If e.Direction = Direction.Previous Then
            e.Valid = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the help topic named "ABO".
    ''' </summary>
    Private Sub WizardControl_HelpClick(sender As System.Object, e As DevExpress.XtraWizard.WizardButtonClickEventArgs) Handles WizardControl.HelpClick
        Napoveda("ABO")
    End Sub
End Class
