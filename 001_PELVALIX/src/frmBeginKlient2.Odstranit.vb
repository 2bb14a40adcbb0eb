' Deletes records shown in grdTabulkaView after the user confirms them, choosing the table and the
' way of deleting from the form's Agenda value. Most branches follow one pattern. They walk every
' data row, read the ID property of each selected row by reflection, and load the matching entity
' into myContext. After a Yes answer they queue it with DeleteOnSubmit, and they call SaveToDB
' once after the loop. Other branches differ: the Dokumenty branch first passes the record to a
' Dokumenty helper, some branches run SQL text or context methods such as SpZrusUzavirkuKontrola
' directly, Klienti first asks for a mode in frmOdstranitKlienta, and the two ZivMin agendas only
' show a message. The layout is stored before any branch runs, and afterwards myContext is
' replaced by GetContext(False) and Natazeni is called.
Imports System.Data.Linq
Imports System.Drawing.Text
Imports System.Windows.Forms

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Imports EventAggregation

Partial Public Class frmBeginKlient2
    Inherits Form

    ''' <summary>
    ''' Runs on a click of cmdOdstranit and dispatches on Agenda. Selection-based branches walk
    ''' indices 0 to DataRowCount-1, so with no data rows they queue nothing and still reach their
    ''' SaveToDB call. The Dokumenty, Zapujcky, Vydejky and Prijemky branches act on the focused row
    ''' only. Every branch ends in the context rebuild and the Natazeni call, except the paths that
    ''' leave through Exit Sub.
    ''' </summary>
    Private Sub cmdOdstranit_Click(sender As Object, e As EventArgs) Handles cmdOdstranit.Click

        ' Stores the grid layout first on every click, including clicks whose branch later leaves
        ' through Exit Sub or deletes nothing.
        Call UlozLayoutDB()

        ' An Agenda value with no Case here goes straight to the context rebuild and Natazeni, so
        ' the button then deletes nothing.
        Select Case Agenda

            ' This branch is the template most later branches repeat. Each selected row is
            ' confirmed on its own, accepted rows are only queued on myContext, and one SaveToDB
            ' after the loop handles the whole batch.
            Case TypAgendy.Zavislost
                ' The loop index serves as the row handle for both IsRowSelected and GetRow. For
                ' example, with 4 data rows of which rows 1 and 3 are selected, only i = 1 and i =
                ' 3 reach the lookup.
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of ZAVISLOST)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        ' String.Format calls ToString on the loaded entity, so the prompt shows
                        ' whatever text that type produces. Answering No skips only this row, and
                        ' the loop moves to the next index.
                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            ' DeleteOnSubmit only marks the entity for deletion in myContext. The
                            ' database row stays until the context is submitted, and this branch
                            ' leaves that to the SaveToDB call after the loop.
                            myContext.ZAVISLOSTs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                ' One save covers every row accepted above; the result that some later branches
                ' test is ignored here.
                Call SaveToDB(myContext)

            ' Same pattern as Zavislost, applied to UKON_KATEGORIE. The reflected property must be
            ' named exactly ID; otherwise GetProperty returns Nothing and the GetValue call on it
            ' throws.
            Case TypAgendy.KategorieUkonu
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of UKON_KATEGORIE)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        ' Each selected row gets its own prompt, so selecting ten rows means ten
                        ' questions before anything is saved.
                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.UKON_KATEGORIEs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                ' Rows answered No were never queued, so this save does not touch them.
                Call SaveToDB(myContext)

            ' Uzivatele deletes from OBEDIes and matches rows by name rather than by ID.
            Case TypAgendy.Uzivatele
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim nazev = CStr(grdTabulkaView.GetRow(i).GetType.GetProperty("ID_NAZEV").GetValue(grdTabulkaView.GetRow(i)))
                        ' The row's ID_NAZEV value, converted with CStr, is compared with NAZEV.
                        ' FirstOrDefault takes the first match the query returns and gives Nothing
                        ' when no OBEDIes row has that name.
                        Dim hp = myContext.OBEDIes.Where(Function(o) o.NAZEV = nazev).FirstOrDefault

                        ' The prompt shows the OBEDIes entity found by name, not the grid row
                        ' itself.
                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.OBEDIes.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                ' Submits, in one call, all OBEDIes rows queued in this loop.
                Call SaveToDB(myContext)


            ' IPP rows map to Revize entities; the ID comes from the grid row and the entity is
            ' loaded into myContext.
            Case TypAgendy.IPP
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim ipp = FindByID(Of Revize)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        ' One confirmation per selected Revize row, as in the other generic
                        ' branches.
                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", ipp)) = MsgBoxResult.Yes Then
                            myContext.Revizes.DeleteOnSubmit(ipp)

                        End If

                    End If

                Next

                ' A single save for every Revize row accepted above.
                Call SaveToDB(myContext)


            ' Dokumenty works on the focused row, not on the multi-selection, so each click
            ' handles one record. Its Agenda column decides which table and which helper field are
            ' used.
            Case TypAgendy.Dokumenty

                Dim stringAgenda = CType(GetFocusedRowValue(grdTabulkaView, "Agenda"), String)
                ' idAgenda is the focused row's ID and is looked up in the table chosen by the
                ' Agenda text below.
                Dim idAgenda = GetFocusedRowID(grdTabulkaView, "ID")

                ' An Agenda text that matches none of the five cases deletes nothing, and control
                ' falls through to the reload.
                Select Case stringAgenda

                    Case "Klient"
                        ' FindByID loads the DOKUMENTYKLIENT record so that its ID and SOUBOR can
                        ' be handed to the helper.
                        Dim dk = FindByID(Of DOKUMENTYKLIENT)(idAgenda, myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", dk)) = MsgBoxResult.Yes Then
                            ' The helper is created on first use and kept in the dokumentKlient
                            ' field, so later clicks reuse it. It is built from myContext, a table
                            ' name and two further names passed as plain strings.
                            If dokumentKlient Is Nothing Then dokumentKlient = New Dokumenty(myContext, "DOKUMENTYKLIENT", "SpLoadDokumentKlient", "SpSaveDokumentKlient")
                            ' DeleteDokumentParam bundles the record's ID with its SOUBOR value
                            ' for the DeleteDokument call.
                            Dim dPar = New DeleteDokumentParam(dk.ID, dk.SOUBOR)

                            ' Order matters here: the helper must report success before the record
                            ' is queued. On False the method returns at once, so neither SaveToDB
                            ' nor the final context rebuild and Natazeni run.
                            If Not dokumentKlient.DeleteDokument(dPar) Then Exit Sub
                            ' The record is queued only after DeleteDokument returned True.
                            myContext.DOKUMENTYKLIENTs.DeleteOnSubmit(dk)

                        End If

                        ' Called whether or not the user confirmed; after a No answer nothing is
                        ' queued for it.
                        Call SaveToDB(myContext)

                    Case "Pracovník"
                        ' Same sequence as the Klient case, using DOKUMENTYPRACOVNIK and the
                        ' dokumentPracovnik field.
                        Dim dk = FindByID(Of DOKUMENTYPRACOVNIK)(idAgenda, myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", dk)) = MsgBoxResult.Yes Then
                            If dokumentPracovnik Is Nothing Then dokumentPracovnik = New Dokumenty(myContext, "DOKUMENTYPRACOVNIK", "SpLoadDokumentPracovnik", "SpSaveDokumentPracovnik")
                            Dim dPar = New DeleteDokumentParam(dk.ID, dk.SOUBOR)

                            ' A False result again ends the whole method before SaveToDB and the
                            ' reload.
                            If Not dokumentPracovnik.DeleteDokument(dPar) Then Exit Sub
                            myContext.DOKUMENTYPRACOVNIKs.DeleteOnSubmit(dk)

                        End If

                        Call SaveToDB(myContext)

                    Case "Kniha DPS"
                        ' The entity type is DOKUMENTYKNIHADP while the table name string given to
                        ' the helper is DOKUMENTYKNIHADPS; both are used exactly as written.
                        Dim dk = FindByID(Of DOKUMENTYKNIHADP)(idAgenda, myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", dk)) = MsgBoxResult.Yes Then
                            If dokumentKnihaDPS Is Nothing Then dokumentKnihaDPS = New Dokumenty(myContext, "DOKUMENTYKNIHADPS", "SpLoadDokumentKnihaDPS", "SpSaveDokumentKnihaDPS")
                            Dim dPar = New DeleteDokumentParam(dk.ID, dk.SOUBOR)

                            If Not dokumentKnihaDPS.DeleteDokument(dPar) Then Exit Sub
                            ' The context property here is DOKUMENTYKNIHADPS, named differently
                            ' from the entity type loaded above.
                            myContext.DOKUMENTYKNIHADPS.DeleteOnSubmit(dk)

                        End If

                        Call SaveToDB(myContext)

                    Case "Záznamy"
                        ' Záznamy maps to DOKUMENTYKONTROLA and the dokumentKontrola field. Each
                        ' of the five helpers is a separate field, created independently on its
                        ' first use.
                        Dim dk = FindByID(Of DOKUMENTYKONTROLA)(idAgenda, myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", dk)) = MsgBoxResult.Yes Then
                            If dokumentKontrola Is Nothing Then dokumentKontrola = New Dokumenty(myContext, "DOKUMENTYKONTROLA", "SpLoadDokumentKontrola", "SpSaveDokumentKontrola")
                            Dim dPar = New DeleteDokumentParam(dk.ID, dk.SOUBOR)

                            ' As in the other document cases, a False result leaves the method
                            ' before anything is queued or saved.
                            If Not dokumentKontrola.DeleteDokument(dPar) Then Exit Sub
                            myContext.DOKUMENTYKONTROLAs.DeleteOnSubmit(dk)

                        End If

                        Call SaveToDB(myContext)

                    Case "Události"
                        ' Události maps to DOKUMENTYUDALOST, with the helper kept in
                        ' dokumentUdalosti.
                        Dim dk = FindByID(Of DOKUMENTYUDALOST)(idAgenda, myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", dk)) = MsgBoxResult.Yes Then
                            If dokumentUdalosti Is Nothing Then dokumentUdalosti = New Dokumenty(myContext, "DOKUMENTYUDALOST", "SpLoadDokumentUdalost", "SpSaveDokumentUdalost")
                            Dim dPar = New DeleteDokumentParam(dk.ID, dk.SOUBOR)

                            If Not dokumentUdalosti.DeleteDokument(dPar) Then Exit Sub
                            myContext.DOKUMENTYUDALOSTs.DeleteOnSubmit(dk)

                        End If

                        ' After a confirmed and successful DeleteDokument, this save removes the
                        ' DOKUMENTYUDALOST record.
                        Call SaveToDB(myContext)

                End Select


            ' UkonyMimoEvid deletes the STAT_UKONY rows selected in the grid, one prompt each.
            Case TypAgendy.UkonyMimoEvid
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim ipp = FindByID(Of STAT_UKONY)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", ipp)) = MsgBoxResult.Yes Then
                            myContext.STAT_UKONies.DeleteOnSubmit(ipp)

                        End If

                    End If

                Next

                ' One save for every STAT_UKONY row accepted in the loop.
                Call SaveToDB(myContext)


            ' Sklady deletes SKLADY records with the common selected-row pattern.
            Case TypAgendy.Sklady
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of SKLADY)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.SKLADies.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' PolozkySkladu uses ZBOZI entities. Like every early FindByID branch, it passes the
            ' ID to FindByID exactly as GetValue returned it, without conversion.
            Case TypAgendy.PolozkySkladu
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of ZBOZI)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.ZBOZIs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Zapujcky, Vydejky and Prijemky act on the focused row's Doklad value. They delete
            ' POHYB rows with one SQL statement instead of DeleteOnSubmit.
            Case TypAgendy.Zapujcky
                ' GetFocusedRowValue ignores the multi-selection, so each click removes only the
                ' focused doklad.
                Dim idDoklad = GetFocusedRowValue(grdTabulkaView, "Doklad")

                ' Any answer other than Yes leaves the method before the reload. The question is
                ' asked once per doklad, however many POHYB rows share it.
                If DotazovaciHlaseni("Chcete odstranit zápůjčku '" & idDoklad & "'?") <> MsgBoxResult.Yes Then Exit Sub

                ' The DELETE removes every POHYB row with this DOKLAD. Replace doubles single
                ' quotes so the value stays one SQL literal; for example, AB'7 is sent as 'AB''7'.
                Try
                    ' -- smazaní pohybu sestávající z příjmu, odpisu a naskladnění
                    ExecuteActionCommand(myContext, "DELETE FROM POHYB WHERE DOKLAD = '" & Replace(CStr(idDoklad), "'", "''") & "';")

                    ' Reports through ChyboveHlaseni when the VB Err object holds a nonzero
                    ' number; the log entry below is written in either case.
                    If Err.Number <> 0 Then ChyboveHlaseni("Odstanění dokladu bylo neúspěšné. Doško k chybě č. " & Err.Number & ", '" & Err.Description & "'.")
                    ' The SQL delete does not go through DeleteOnSubmit, so the log entry is
                    ' written here by hand, with the table name POHYB, ChangeAction.Delete and a
                    ' text naming the doklad.
                    VytvorLogManualne(myContext, "POHYB", ChangeAction.Delete, String.Format("Smazání zápůjčky - {0}", idDoklad))

                Catch ex As Exception

                End Try

            ' Vydejky mirrors Zapujcky, but its prompt shows the focused row's Datum instead of
            ' the doklad.
            Case TypAgendy.Vydejky
                Dim idDoklad = GetFocusedRowValue(grdTabulkaView, "Doklad")
                Dim datum = GetFocusedRowValue(grdTabulkaView, "Datum")

                ' The format string and Datum are passed as separate arguments; the {0:d}
                ' placeholder asks for a short date.
                If DotazovaciHlaseni("Chcete odstranit výdejku z '{0:d}'?", datum) <> MsgBoxResult.Yes Then Exit Sub

                Try
                    ' -- smazaní pohybu sestávající z příjmu, odpisu a naskladnění
                    ExecuteActionCommand(myContext, "DELETE FROM POHYB WHERE DOKLAD = '" & Replace(CStr(idDoklad), "'", "''") & "';")

                    If Err.Number <> 0 Then ChyboveHlaseni("Odstanění dokladu bylo neúspěšné. Doško k chybě č. " & Err.Number & ", '" & Err.Description & "'.")
                    ' Logged under POHYB, with the doklad in the text, in the same form as the
                    ' Zapujcky entry.
                    VytvorLogManualne(myContext, "POHYB", ChangeAction.Delete, String.Format("Smazání výdejky - {0}", idDoklad))

                Catch ex As Exception

                End Try

            ' Prijemky runs the same prompt, SQL and log steps as Vydejky.
            Case TypAgendy.Prijemky
                Dim idDoklad = GetFocusedRowValue(grdTabulkaView, "Doklad")
                Dim datum = GetFocusedRowValue(grdTabulkaView, "Datum")

                If DotazovaciHlaseni("Chcete odstranit příjemku z '{0:d}'?", datum) <> MsgBoxResult.Yes Then Exit Sub

                Try
                    ' -- smazaní pohybu sestávající z příjmu, odpisu a naskladnění
                    ExecuteActionCommand(myContext, "DELETE FROM POHYB WHERE DOKLAD = '" & Replace(CStr(idDoklad), "'", "''") & "';")

                    If Err.Number <> 0 Then ChyboveHlaseni("Odstanění dokladu bylo neúspěšné. Doško k chybě č. " & Err.Number & ", '" & Err.Description & "'.")
                    VytvorLogManualne(myContext, "POHYB", ChangeAction.Delete, String.Format("Smazání příjemky - {0}", idDoklad))

                Catch ex As Exception

                End Try

                ' Of the three POHYB branches, only this one calls SaveToDB after the SQL delete.
                ' Nothing in the branch queued changes on myContext.
                Call SaveToDB(myContext)

            ' Tankovani, Paliva, Auta and Prispevovatele below all use the generic FindByID
            ' pattern, each on its own table.
            Case TypAgendy.Tankovani
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of TANKOVANI)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        ' A No answer leaves this TANKOVANI row untouched and continues with the
                        ' next index.
                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.TANKOVANIs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Paliva deletes Palivo entities through myContext.Palivos.
            Case TypAgendy.Paliva
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of Palivo)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.Palivos.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Auta deletes Auto entities; each selected row is confirmed separately.
            Case TypAgendy.Auta
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of Auto)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.Autos.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Prispevovatele works on DONOR records, which are separate from the DONATOR records
            ' of the ObecniUrady branch.
            Case TypAgendy.Prispevovatele
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of DONOR)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.DONORs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Both ZivMin agendas refuse deletion with an information message. Nothing is queued,
            ' and the method still rebuilds the context and calls Natazeni.
            Case TypAgendy.ZivMinVyziva
                InformacniHlaseni("Z tabulky životních minim nelze odstraňovat řádky. Zde smíte pouze měnit částku.")


            ' Same refusal and message as ZivMinVyziva.
            Case TypAgendy.ZivMinDomacnost
                InformacniHlaseni("Z tabulky životních minim nelze odstraňovat řádky. Zde smíte pouze měnit částku.")

            ' PlatyPracovniku deletes the PLATY records selected in the grid.
            Case TypAgendy.PlatyPracovniku
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim plat = FindByID(Of PLATY)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", plat)) = MsgBoxResult.Yes Then
                            myContext.PLATies.DeleteOnSubmit(plat)

                        End If

                    End If

                Next

                ' One save for every PLATY row accepted above.
                Call SaveToDB(myContext)

            ' Here the entity type and the context property share the ZdrojKontaktu name.
            Case TypAgendy.ZdrojKontaktu
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of ZdrojKontaktu)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.ZdrojKontaktus.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Pokladny removes DRUHpokladny records; POKLADNA entries are handled by the
            ' Pokladna_JedenKlient and Pokladna_VsichniKlienti branch further down.
            Case TypAgendy.Pokladny
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of DRUHpokladny)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.DRUHpokladnies.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Svatky follows the generic pattern on SVATKY: one prompt per selected row and one
            ' save after the loop.
            Case TypAgendy.Svatky
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of SVATKY)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.SVATKies.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Funkce deletes FUNKCE records in the same way.
            Case TypAgendy.Funkce
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of FUNKCE)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.FUNKCEs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' DuvodyUkonceni queues UKONCENI entities for the single save below.
            Case TypAgendy.DuvodyUkonceni
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of UKONCENI)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.UKONCENIs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Lekari deletes the LEKAR records selected in the grid.
            Case TypAgendy.Lekari
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of LEKAR)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.LEKARs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Diety handles DIETA entities with the generic pattern.
            Case TypAgendy.Diety
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of DIETA)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.DIETAs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Pohyblivost deletes POHYBLIVOST records; each selected row is asked about
            ' separately.
            Case TypAgendy.Pohyblivost
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of POHYBLIVOST)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.POHYBLIVOSTs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' VelikostiBytu and TypyBytu below handle VELBYTU and TYPBYTU in separate loops and
            ' separate saves.
            Case TypAgendy.VelikostiBytu
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of VELBYTU)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.VELBYTUs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            Case TypAgendy.TypyBytu
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of TYPBYTU)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.TYPBYTUs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' Duchody deletes DUCHOD records.
            Case TypAgendy.Duchody
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of DUCHOD)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.DUCHODs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Klice deletes KLIC records with the generic pattern.
            Case TypAgendy.Klice
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim ipp = FindByID(Of KLIC)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", ipp)) = MsgBoxResult.Yes Then
                            myContext.KLICs.DeleteOnSubmit(ipp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' ZpusobyPlaceni deletes PLACENI records; the prompt shows the entity's ToString text.
            Case TypAgendy.ZpusobyPlaceni
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim zpusob = FindByID(Of PLACENI)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", zpusob)) = MsgBoxResult.Yes Then
                            myContext.PLACENIs.DeleteOnSubmit(zpusob)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' ObecniUrady works on DONATOR records.
            Case TypAgendy.ObecniUrady
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of DONATOR)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.DONATORs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' OsobniCile deletes OSOBNICILE records.
            Case TypAgendy.OsobniCile
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of OSOBNICILE)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.OSOBNICILEs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' SkupinyUkonu deletes Skupinaukonu records.
            Case TypAgendy.SkupinyUkonu
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of Skupinaukonu)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.Skupinaukonus.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Okrsky deletes OKRSEK records.
            Case TypAgendy.Okrsky
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of OKRSEK)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.OKRSEKs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Pracoviste deletes PRACOVISTE records.
            Case TypAgendy.Pracoviste
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of PRACOVISTE)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.PRACOVISTEs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' The four KSS agendas (KSS, KSS_ZpusobyPodpory, KSS_Rizika and KSS_Pomucky) each
            ' delete from their own table, with their own loop and save.
            Case TypAgendy.KSS
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of KSS)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.KSSes.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            Case TypAgendy.KSS_ZpusobyPodpory
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of KSSZPUSOBPODPORY)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.KSSZPUSOBPODPORies.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            Case TypAgendy.KSS_Rizika
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of KSSRIZIKO)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.KSSRIZIKOs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            Case TypAgendy.KSS_Pomucky
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of KSSPOMUCKA)(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.KSSPOMUCKAs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

            ' In this and several later branches, the reflected ID is converted to Integer with
            ' CType before the lookup; a value that cannot convert throws. The lookup here uses
            ' FindVzdelavani instead of FindByID.
            Case TypAgendy.VzdelavaciAktivita
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindVzdelavani(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' The prompt puts the activity's ToString text first, in quotes, then the
                        ' question.
                        If DotazovaciHlaseni(String.Format("'{0}' - opravdu odstranit tuto vzdělávací aktivitu?", hp.ToString)) = MsgBoxResult.Yes Then
                            myContext.VZDELAVANIs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                ' Here the result of SaveToDB is tested. On False, one error message is shown for
                ' the whole batch, naming assigned zaměstnance as the likely cause.
                If Not SaveToDB(myContext) Then
                    ChyboveHlaseni("Vzdělávací aktivita nemohla být smazána. Pravděpodobně z důvodu, že má přiřazené zaměstnance.")
                End If


            Case TypAgendy.Cisobeda
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindCisobeda(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' The prompt shows NAZEV instead of the entity's ToString text.
                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp.NAZEV)) = MsgBoxResult.Yes Then
                            myContext.CISOBEDAs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Civilisti loads rows through FindCivilista and queues them on CIVILISTAs.
            Case TypAgendy.Civilisti
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindCivilista(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.CIVILISTAs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Stiznosti loads rows through FindStiznost and queues them on STIZNOSTs.
            Case TypAgendy.Stiznosti
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindStiznost(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.STIZNOSTs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' TestySobestacnosti deletes from TEST_KLIENTs, whose name differs from the agenda's
            ' name.
            Case TypAgendy.TestySobestacnosti
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindTestSobestacnosti(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        If DotazovaciHlaseni(String.Format("Opravdu odstranit: {0}?", hp)) = MsgBoxResult.Yes Then
                            myContext.TEST_KLIENTs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Zamky deletes LOCK records. The prompt is the same fixed question for every selected
            ' row and does not name the record.
            Case TypAgendy.Zamky
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindZamek(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        If DotazovaciHlaseni("Opravdu odstranit tento zámek a záznamy zpřístupnit pro úpravy?") = MsgBoxResult.Yes Then
                            myContext.LOCKs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' ZamkyKlienti works like Zamky, on LOCK_KLIENT, again with a fixed prompt.
            Case TypAgendy.ZamkyKlienti
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of LOCK_KLIENT)(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        If DotazovaciHlaseni("Opravdu odstranit tento zámek a péči klientů zpřístupnit pro úpravy?") = MsgBoxResult.Yes Then
                            myContext.LOCK_KLIENTs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' This branch requires the odstraneni_uzaverky_kontrol right; without it the branch
            ' does nothing and shows no message.
            Case TypAgendy.ZamkyKontroly
                If JePravo(modul.PravaEnum.odstraneni_uzaverky_kontrol) Then
                    For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                        If grdTabulkaView.IsRowSelected(i) Then

                            '
                            ' -- zobrazení otaázky ani uložení se nemusí konat
                            '
                            Dim hp = FindByID(Of KONTROLA_ZAMEK)(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                            ' Reads the newest DATUM among all KONTROLA_ZAMEK rows; the query runs
                            ' again for each selected row.
                            Dim posledniZamek = myContext.KONTROLA_ZAMEKs.OrderByDescending(Function(z) z.DATUM).Select(Function(z) z.DATUM).FirstOrDefault

                            ' Only the newest entry may be removed. If the selected row is older,
                            ' a message is shown and Exit For stops the loop, so later selected
                            ' rows are not examined; rows handled earlier in the loop stay
                            ' handled.
                            If hp.DATUM <> posledniZamek Then
                                InformacniHlaseni("Pouze poslední zámek jde zrušit (zelené označení).")
                                Exit For

                            ElseIf DotazovaciHlaseni(String.Format("Opravdu chcete zrušit zámek agendy záznamů k datu {0:d}?", hp.DATUM)) = MsgBoxResult.Yes Then
                                ' The removal runs on a separate context from GetContext(True),
                                ' not on myContext.
                                Dim dContext = GetContext(True)

                                ' The newest entry is read again in dContext, and this record, not
                                ' hp, is the one logged and passed on.
                                Dim uzavirka = dContext.KONTROLA_ZAMEKs.OrderByDescending(Function(z) z.DATUM).Select(Function(z) z).FirstOrDefault
                                ' If dContext has no entry at all, only an error message is shown.
                                If uzavirka Is Nothing Then
                                    ChyboveHlaseni("Agenda záznamů nebyla nikdy zamčena. Nemohu zrušit poslední zámek.")

                                Else
                                    ' The log entry is written before SpZrusUzavirkuKontrola runs,
                                    ' while uzavirka still holds the row's values.
                                    VytvorLogManualne(dContext, uzavirka, ChangeAction.Delete)
                                    dContext.SpZrusUzavirkuKontrola(uzavirka.ID)

                                End If

                            End If

                        End If

                    Next

                    ' No change in this branch goes through myContext, because the removal already
                    ' ran through dContext.
                    Call SaveToDB(myContext)

                End If


            ' ZamkyIPP repeats the ZamkyKontroly rules on REVIZE_ZAMEK. It is guarded by the
            ' odstraneni_uzaverky_IPP right and calls SpZrusUzaverkuIPP.
            Case TypAgendy.ZamkyIPP
                If JePravo(modul.PravaEnum.odstraneni_uzaverky_IPP) Then
                    For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                        If grdTabulkaView.IsRowSelected(i) Then

                            '
                            ' -- zobrazení otaázky ani uložení se nemusí konat
                            '
                            Dim hp = FindByID(Of REVIZE_ZAMEK)(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                            Dim posledniZamek = myContext.REVIZE_ZAMEKs.OrderByDescending(Function(z) z.DATUM).Select(Function(z) z.DATUM).FirstOrDefault

                            ' As above, a selected row older than the newest one ends the loop
                            ' with a message.
                            If hp.DATUM <> posledniZamek Then
                                InformacniHlaseni("Pouze poslední zámek jde zrušit (zelené označení).")
                                Exit For

                            ElseIf DotazovaciHlaseni(String.Format("Opravdu chcete zrušit zámek agendy IPP k datu {0:d}?", hp.DATUM)) = MsgBoxResult.Yes Then
                                ' A fresh context again carries the log entry and the
                                ' SpZrusUzaverkuIPP call.
                                Dim dContext = GetContext(True)

                                Dim uzavirka = dContext.REVIZE_ZAMEKs.OrderByDescending(Function(z) z.DATUM).Select(Function(z) z).FirstOrDefault
                                If uzavirka Is Nothing Then
                                    ChyboveHlaseni("Agenda IPP nebyla nikdy zamčena. Nemohu zrušit poslední zámek.")

                                Else
                                    VytvorLogManualne(dContext, uzavirka, ChangeAction.Delete)
                                    dContext.SpZrusUzaverkuIPP(uzavirka.ID)

                                End If

                            End If

                        End If

                    Next

                    Call SaveToDB(myContext)

                End If


            ' Klienti first asks for a mode through frmOdstranitKlienta, then applies that mode to
            ' every selected row.
            Case TypAgendy.Klienti
                Dim odstranit As New frmOdstranitKlienta
                odstranit.ShowDialog()

                ' Any result other than OK leaves the method, skipping the context rebuild and
                ' Natazeni.
                If odstranit.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

                ' A zpusobOdstraneni value that matches neither of the two modes does nothing
                ' further in this branch.
                If odstranit.zpusobOdstraneni = frmOdstranitKlienta.OdstranitKlientaEnum.ODSTRANIT_KLIENTA_SMAZANIM Then
                    For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                        If grdTabulkaView.IsRowSelected(i) Then

                            ' FindKlient loads the record so that PRAJM can appear in the prompt
                            ' and the entity can be logged after the command.
                            Dim hp = FindKlient(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                            ' The prompt lists the dependent records that go with the entry. This
                            ' branch removes them through the command below, not through
                            ' DeleteOnSubmit.
                            If DotazovaciHlaseni("'" & hp.PRAJM & "' - opravdu odstranit tohoto klienta? Pokud ano, odstraní se všechny jeho úkony, kontakty, záznamy, smlouvy, testy soběstačnosti a dokumenty, které měl!") = MsgBoxResult.Yes Then
                                ' hp.ID is appended as a number; for example, ID 42 sends the text
                                ' spOdstranKlienta 42. This branch contains no SaveToDB call.
                                ExecuteActionCommand(myContext, "spOdstranKlienta " & hp.ID)
                                ' The log receives hp, which was loaded before the command, so its
                                ' values are still available for the entry.
                                VytvorLogManualne(myContext, hp, ChangeAction.Delete)

                            End If

                        End If

                    Next

                ElseIf odstranit.zpusobOdstraneni = frmOdstranitKlienta.OdstranitKlientaEnum.UKONCIT_SMLOUVU_DO_DNE Then
                    ' The UKONCIT_SMLOUVU_DO_DNE mode deletes nothing itself; it opens
                    ' frmSmlouvaKonec once for each selected row.
                    For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                        If grdTabulkaView.IsRowSelected(i) Then

                            Dim hp = FindKlient(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                            Dim smlouva As New frmSmlouvaKonec
                            ' PrazdneRozhodnuti receives the row's ID and myContext. The returned
                            ' rozhodnuti gets the record's RSABLONA, and its ID is handed to the
                            ' dialog through TatoSmlouvaID.
                            Dim rozhodnuti = PrazdneRozhodnuti(hp.ID, myContext)
                            rozhodnuti.RSABLONA = hp.RSABLONA
                            smlouva.TatoSmlouvaID = rozhodnuti.ID

                            ' ShowDialog blocks until the dialog closes, so the selected rows are
                            ' handled one after another. A form shown modally is not disposed on
                            ' closing, which is why Dispose is called explicitly.
                            smlouva.ShowDialog()
                            smlouva.Dispose()

                        End If

                    Next

                End If


            ' The prompt warns that an úkon already in use cannot be removed. This branch makes no
            ' such check itself and ignores the result of SaveToDB.
            Case TypAgendy.Ukony
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindUkon(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        If DotazovaciHlaseni("'" & hp.NAZEV & "' - opravdu odstranit tent úkon ze seznamu (pokud se používal, odstranit nepůjde)?") = MsgBoxResult.Yes Then
                            myContext.UKONs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            Case TypAgendy.KnihaDPS
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindKnihaDPS(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' KnihaDPS prompts with each record's PRAJM before queueing it on
                        ' KNIHADPS.
                        If DotazovaciHlaseni("'" & hp.PRAJM & "' - opravdu odstranit tohoto obyvatele DPS ze seznamu?") = MsgBoxResult.Yes Then
                            myContext.KNIHADPS.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                ' A False result from SaveToDB produces one error message for the whole batch.
                If Not SaveToDB(myContext) Then
                    ChyboveHlaseni("Obyvatel DPS nemohl být smazán. Pravděpodobně z důvodu, že má přiřazené dokumenty.")
                End If

            Case TypAgendy.Kontroly
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindKontrola(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' Concatenating DATUM turns the date into text in the current culture's
                        ' default format.
                        If DotazovaciHlaseni("'" & hp.DATUM & "' - opravdu odstranit tento záznam ze seznamu?") = MsgBoxResult.Yes Then
                            myContext.KONTROLAs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                ' Unlike every other branch, this SaveToDB call receives two extra True arguments.
                Call SaveToDB(myContext, True, True)


            Case TypAgendy.Trasy
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindTrasa(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' Trasy prompts with NAZEV for each selected TRASY row.
                        If DotazovaciHlaseni("'" & hp.NAZEV & "' - opravdu odstranit tuto trasu ze seznamu?") = MsgBoxResult.Yes Then
                            myContext.TRASies.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            Case TypAgendy.Setreni
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindSetreni(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' Setreni prompts with the SETRENO value of each selected row.
                        If DotazovaciHlaseni("'" & hp.SETRENO & "' - opravdu odstranit toto šetření ze seznamu?") = MsgBoxResult.Yes Then
                            myContext.SETRENIs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Smlouvy asks only when a record already has úkony; a record without them is queued
            ' with no prompt at all.
            Case TypAgendy.Smlouvy
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindSmlouva(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)
                        ' Counts the PECEs rows whose UKONYUKONY.ROZHODNUTI equals the record's
                        ' ID. The Select(Function(p) p) is an identity projection and does not
                        ' change the count.
                        Dim pocetUkonu = myContext.PECEs.Where(Function(p) p.UKONYUKONY.ROZHODNUTI = hp.ID).Select(Function(p) p).Count

                        If pocetUkonu > 0 Then
                            ' For example, a record with 3 such rows shows its DZAHAJENI and (3)
                            ' in the question. The branch itself queues only the ROZHODNUTI row.
                            If DotazovaciHlaseni(String.Format("'{0}' - opravdu odstranit tuto smlouvu ze seznamu? Již na ní byly provedeny úkony ({1}). Ty budou rovněž smazány.", hp.DZAHAJENI, pocetUkonu)) = MsgBoxResult.Yes Then
                                myContext.ROZHODNUTIs.DeleteOnSubmit(hp)
                            End If
                        Else
                            ' With no úkony counted, the row is queued without asking.
                            myContext.ROZHODNUTIs.DeleteOnSubmit(hp)
                        End If


                    End If

                Next

                ' On a False result, the message names zamčené záznamy as the likely cause.
                If Not SaveToDB(myContext) Then
                    InformacniHlaseni("Odstranění se nepodařilo. Možná kvůli zamčeným záznamům.")
                End If


            Case TypAgendy.Pracovnici
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindPracovnik(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' Pracovnici prompts with PRAJM for each selected PRACOVNIK.
                        If DotazovaciHlaseni("'" & hp.PRAJM & "' - opravdu odstranit tohoto pracovníka ze seznamu?") = MsgBoxResult.Yes Then
                            myContext.PRACOVNIKs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            ' Smeny shows two kinds of rows, told apart by TYP: O rows are ODPRAC records and N
            ' rows are NEODPRAC records.
            Case TypAgendy.Smeny
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1
                    ' TYP is read for every data row, selected or not, before each case tests the
                    ' selection; rows whose TYP is neither O nor N are skipped.
                    Select Case grdTabulkaView.GetRow(i).GetType.GetProperty("TYP").GetValue(grdTabulkaView.GetRow(i)).ToString
                        Case "O"
                            If grdTabulkaView.IsRowSelected(i) Then

                                '
                                ' -- zobrazení otaázky ani uložení se nemusí konat
                                '
                                Dim hp = FindOdprac(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                                ' The prompt reaches through PRACOVNIKPRACOVNIK to that record's
                                ' PRAJM.
                                If DotazovaciHlaseni("'" & hp.PRACOVNIKPRACOVNIK.PRAJM & "' - opravdu odstranit tuto směnu ze seznamu?") = MsgBoxResult.Yes Then
                                    myContext.ODPRACs.DeleteOnSubmit(hp)

                                End If

                            End If
                        ' N rows are loaded with FindNeodprac and queued on NEODPRACs.
                        Case "N"
                            If grdTabulkaView.IsRowSelected(i) Then

                                '
                                ' -- zobrazení otaázky ani uložení se nemusí konat
                                '
                                Dim hp = FindNeodprac(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                                If DotazovaciHlaseni("'" & hp.PRACOVNIKPRACOVNIK.PRAJM & "' - opravdu odstranit tuto nepřítomnost ze seznamu?") = MsgBoxResult.Yes Then
                                    myContext.NEODPRACs.DeleteOnSubmit(hp)

                                End If

                            End If
                    End Select
                Next

                ' One save covers both kinds of rows queued above.
                Call SaveToDB(myContext)

            ' SmenyZamek removes rows through SpZrusUzavirkuOdprac on myContext itself. Unlike the
            ' two branches that use dContext above, it has no right check and no newest-only rule.
            Case TypAgendy.SmenyZamek
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of ODPRAC_ZAMEK)(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' The {0:MMMM yyyy} format shows DATUMOD as the full month name and a
                        ' four-digit year.
                        If DotazovaciHlaseni(String.Format("Opravdu chcete zrušit uzávěrku docházky za měsíc {0:MMMM yyyy}?", hp.DATUMOD)) = MsgBoxResult.Yes Then
                            ' The entry is logged before SpZrusUzavirkuOdprac runs with hp.ID.
                            VytvorLogManualne(myContext, hp, ChangeAction.Delete)
                            myContext.SpZrusUzavirkuOdprac(hp.ID)

                        End If

                    End If

                Next

                ' Nothing in this branch was queued with DeleteOnSubmit; SaveToDB still runs as in
                ' the other branches.
                Call SaveToDB(myContext)


            ' One branch serves both Pokladna agendas, since both show POKLADNA rows loaded
            ' through FindPokladna.
            Case TypAgendy.Pokladna_JedenKlient, TypAgendy.Pokladna_VsichniKlienti
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindPokladna(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' The prompt shows the row's DATUM as text, followed by the question.
                        If DotazovaciHlaseni("'" & hp.DATUM & "' - opravdu odstranit tento záznam z pokladny?") = MsgBoxResult.Yes Then
                            myContext.POKLADNAs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            Case TypAgendy.Kontakty
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindKontakt(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' Kontakty prompts with PRIJMENI for each selected KONTAKT.
                        If DotazovaciHlaseni("'" & hp.PRIJMENI & "' - opravdu odstranit tento kontakt?") = MsgBoxResult.Yes Then
                            myContext.KONTAKTs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)


            Case TypAgendy.KontrolyTexty
                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1

                    If grdTabulkaView.IsRowSelected(i) Then

                        '
                        ' -- zobrazení otaázky ani uložení se nemusí konat
                        '
                        Dim hp = FindByID(Of KONTROLATEXT)(CType(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i)), Integer), myContext)

                        ' KontrolyTexty prompts with NAZEV before queueing each KONTROLATEXT.
                        If DotazovaciHlaseni("'" & hp.NAZEV & "' - opravdu odstranit tento text?") = MsgBoxResult.Yes Then
                            myContext.KONTROLATEXTs.DeleteOnSubmit(hp)

                        End If

                    End If

                Next

                Call SaveToDB(myContext)

        End Select

        ' -- obnova kontextu
        myContext = GetContext(False)
        ' Replacing myContext drops anything still queued in the old context along with its cached
        ' entities, so the next click starts from the database's current rows. Natazeni is called
        ' only after the new context is in place.
        Call Natazeni()

    End Sub


End Class
