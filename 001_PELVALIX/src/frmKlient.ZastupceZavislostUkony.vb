' Code-behind for the client edit form's buttons and lists for email, the client number, the
' representative record, address-based ORP lookup, the ZAVISLOST grid, the ROZHODNUTI/UKONY tree
' and the care agenda. Almost every handler that opens or changes a related record first calls
' SaveData(False) and stops if it returns False, so child forms always get the ID of a client
' already stored. Lists are read through a separate context from GetAnotherContext, so they show
' only saved data. Edits and deletes go through myContext, followed by SaveData and a reload of
' the list.
Imports System.Reflection

Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Xml

Imports SinKien.IBAN4Net

Imports system.IO.Path
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Data
Imports System.Data.Linq
Imports System.Windows.Forms

Partial Class frmKlient
    Inherits frmBasicEdit

    Implements IEditForm

    ''' <summary>
    ''' Hands a mailto URI built from the email field to the shell's default handler; an empty field
    ''' does nothing.
    ''' </summary>
    Private Sub cmdEmail_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEmail.Click

        If txtEmail.Text <> "" Then
            Process.Start("mailto:<" & txtEmail.Text & ">")
        End If

    End Sub

    Private Sub btnPridelit_Click(sender As Object, e As EventArgs) Handles btnPridelit.Click

        ' Overwrites OSCIS with the number CisloKlienta computes from myContext and the current
        ' OKRSEK, even if a number was already set.
        tatoEntita.OSCIS = CisloKlienta(myContext, tatoEntita.OKRSEK)

    End Sub

    Private Sub cmdZastupce_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZastupce.Click
        ' Saving first makes tatoEntita.ID a stored key that frmZastupce can look up or link to.
        If SaveData(False) = False Then Exit Sub

        Dim newForm As New frmZastupce
        Dim ctxZastupci = GetAnotherContext()
        Dim query = From p In ctxZastupci.ZASTUPCEs Where p.KLIENT = tatoEntita.ID Select p.ID
        ' With no ZASTUPCE row for this client, the form opens as new (ID 0) with Klient preset;
        ' otherwise it opens the first matching row, and Klient is not set.
        If query.Count = 0 Then
            newForm.ID = 0
            newForm.Klient = tatoEntita.ID
        Else
            newForm.ID = (From p In ctxZastupci.ZASTUPCEs Where p.KLIENT = tatoEntita.ID Select p.ID).First
        End If

        newForm.Show()

    End Sub

    Private Sub btnzastupceDel_Click(sender As Object, e As EventArgs) Handles btnzastupceDel.Click
        If SaveData(False) = False Then Exit Sub

        ' Nothing happens when there is no representative; Clear only removes the rows from the
        ' collection in myContext, and this handler does not save afterwards.
        If tatoEntita.ZASTUPCEs.Count = 0 Then Exit Sub
        Message = DotazovaciHlaseni("Opravdu chcete tomuto klientovi zrušit zákonného zástupce?")
        If Message = MsgBoxResult.Yes Then _
            Call tatoEntita.ZASTUPCEs.Clear()

    End Sub

    ''' <summary>
    ''' The setter keeps the backing field and the entity's ADRESA_VALID in step, but the getter
    ''' reads only the field, so a direct change to ADRESA_VALID is not seen here.
    ''' </summary>
    Public Property VALIDNI As Boolean?
        Set(value As Boolean?)
            _validni = value
            tatoEntita.ADRESA_VALID = value
        End Set
        Get
            Return _validni
        End Get
    End Property

    Private Sub btnORPZobrazit_Click(sender As Object, e As EventArgs) Handles btnORPZobrazit.Click
        ' All three ORP buttons share ZiskejORPzAdresy, which has already warned the user when it
        ' returns nothing, so the handlers just exit silently.
        Dim ORP As String = ZiskejORPzAdresy()
        If String.IsNullOrEmpty(ORP) Then Exit Sub
        InformacniHlaseni(ORP)
    End Sub

    Private Sub btnORP1_Click(sender As Object, e As EventArgs) Handles btnORP1.Click
        Dim ORP As String = ZiskejORPzAdresy()
        If String.IsNullOrEmpty(ORP) Then Exit Sub
        ' Replaces SKUPINA1 without asking; the warning exists only in the tooltip set in
        ' NastavToolTipDalsi.
        tatoEntita.SKUPINA1 = ORP
    End Sub

    Private Sub btnORP2_Click(sender As Object, e As EventArgs) Handles btnORP2.Click
        Dim ORP As String = ZiskejORPzAdresy()
        If String.IsNullOrEmpty(ORP) Then Exit Sub
        tatoEntita.SKUPINA2 = ORP
    End Sub

    Private Sub NastavToolTipDalsi()
        ' The third text on the btnORP1 and btnORP2 tooltips warns that the group field is
        ' overwritten.
        PridejSuperToolTip(btnORPZobrazit,
                           My.Resources.klienti32x32,
                           "Obec s rozšířenou působností",
                           "Toto tlačítko zobrazí název obce s rozšířenou působností na základě vyplněné adresy klienta.",
                           "",
                           10000)
        PridejSuperToolTip(btnORP1,
                           My.Resources.klienti32x32,
                           "Obec s rozšířenou působností do skupiny",
                           "Toto tlačítko vyplní pole Skupina 1 názvem obce s rozšířenou působností na základě vyplněné adresy klienta.",
                           "Původní hodnota pole Skupina 1 bude přepsána!",
                           10000)
        PridejSuperToolTip(btnORP2,
                           My.Resources.klienti32x32,
                           "Obec s rozšířenou působností do skupiny",
                           "Toto tlačítko vyplní pole Skupina 2 názvem obce s rozšířenou působností na základě vyplněné adresy klienta.",
                           "Původní hodnota pole Skupina 2 bude přepsána!",
                           10000)
    End Sub

    ''' <summary>
    ''' Builds the ORP name from the entity's city, street and postcode through the
    ''' clsAdresyValidace singleton; for example "110 00" is passed as 11000. An empty result
    ''' triggers a warning here, and the empty string is still returned to the caller.
    ''' </summary>
    Private Function ZiskejORPzAdresy() As String

        Dim validace = clsAdresyValidace.GetSingleton

        Dim adrMESTO = tatoEntita.MESTO
        Dim adrULICE = tatoEntita.ULICE
        Dim strPSC = tatoEntita.PSC
        Dim adrPSC As Integer = 0
        ' A postcode that does not parse is passed on as 0. Spaces are removed first.
        Int32.TryParse(Replace(strPSC, " ", ""), adrPSC)
        Dim zadanaADRESA = validace.FindORP(adrMESTO, adrULICE, adrPSC)

        If String.IsNullOrEmpty(zadanaADRESA) Then
            VystrazneHlaseni("Adresa klienta není vyplněna celá nebo není správně zadána.")
        End If

        Return zadanaADRESA

    End Function

    Private Sub NatazeniZavislosti()

        ' BeginInitDXGrid and EndInitDXGrid must pair up, which is why the column cleanup below
        ' swallows its own errors.
        modDevExpress.BeginInitDXGrid(grdZavislost)

        Dim ctxKLienti = GetAnotherContext()
        ' Rows are anonymous objects whose property names become the grid columns; STUPEN 1 to 4
        ' is shown as that digit, 5 as "4+", and any other value as an empty string.
        Dim seznam = (From p In ctxKLienti.ZAVISLOSTs Where p.KLIENT = tatoEntita.ID Select ID = p.ID,
                                                             Od = p.DATUM,
                                                             Stupeň = If(p.STUPEN = 1, "1",
                                                                      If(p.STUPEN = 2, "2",
                                                                      If(p.STUPEN = 3, "3",
                                                                      If(p.STUPEN = 4, "4",
                                                                      If(p.STUPEN = 5, "4+", ""))))) _
                                                             , p.StupenSlovy _
                                                             , Výjímka = p.VyjimkaSlovy).ToList
        modDevExpress.NatahniDataDXGrid(grdZavislost, seznam, myUserSettings, Nothing, False, Nothing, False)

        modDevExpress.CreateGridColumnPnP2(grdZavislostView, "Stupeň")
        ' Depends on the projection above keeping the property name StupenSlovy.
        grdZavislostView.Columns("StupenSlovy").Caption = "Stupeň slovy"
        Call grdZavislostView.BestFitColumns()

        ' The stored layout for this agenda is loaded after the captions and best-fit widths are
        ' set.
        modDevExpress.LoadLayout(grdZavislostView, TypAgendy.Klienti_Zavislost)

        Try
            ' Hides HasErrors and Error when the grid has them; any exception is ignored so grid
            ' initialisation still completes.
            If Not grdZavislostView.Columns("HasErrors") Is Nothing Then grdZavislostView.Columns("HasErrors").VisibleIndex = -1
            If Not grdZavislostView.Columns("Error") Is Nothing Then grdZavislostView.Columns("Error").VisibleIndex = -1
        Catch ex As Exception

        End Try

        modDevExpress.EndInitDXGrid(grdZavislost)

    End Sub

    Private Sub cmdNovaZavislost_Click(sender As Object, e As EventArgs) Handles cmdNovaZavislost.Click

        If SaveData(False) = False Then Exit Sub

        Dim newForm As New frmZavislost

        newForm.ID = 0
        ' A new record (ID 0) tied to the saved client ID.
        newForm.Klient = tatoEntita.ID
        newForm.Show()

    End Sub

    Private Sub cmdOtevritZavislost_Click(sender As Object, e As EventArgs) Handles cmdOtevritZavislost.Click, grdZavislostView.DoubleClick
        If SaveData(False) = False Then Exit Sub

        ' Despite its name, KlientID holds the focused grid row's ZAVISLOST ID; zero or less means
        ' no usable row.
        Dim KlientID = GetFocusedRowID(grdZavislostView, "ID")

        If KlientID <= 0 Then Exit Sub
        Dim newForm As New frmZavislost
        newForm.ID = KlientID
        newForm.Show()
    End Sub

    Private Sub cmdOdstranitZavislost_Click(sender As Object, e As EventArgs) Handles cmdOdstranitZavislost.Click
        If SaveData(False) = False Then Exit Sub
        If grdZavislostView.GetRow(grdZavislostView.FocusedRowHandle) Is Nothing Then Exit Sub
        If DotazovaciHlaseni($"Opravdu chcete odstranit vybrané záznamy?") <> MsgBoxResult.Yes Then Exit Sub
        ' Checks each data row handle from 0 to DataRowCount - 1 for selection. The ID is read by
        ' reflection because rows are anonymous-type objects, and FindByID loads the entity into
        ' myContext so DeleteOnSubmit applies there.
        For i = 0 To grdZavislostView.DataRowCount - 1
            If grdZavislostView.IsRowSelected(i) Then
                Dim selectedRow = FindByID(Of ZAVISLOST)(CInt(grdZavislostView.GetRow(i).GetType().GetProperty("ID").GetValue(grdZavislostView.GetRow(i), Nothing)), myContext)
                Call myContext.ZAVISLOSTs.DeleteOnSubmit(selectedRow)
            End If
        Next
        ' Commits the queued deletes, and then the grid is rebuilt from a fresh context.
        SaveData(False)
        NatazeniZavislosti()
    End Sub

    Private Sub NatazeniUkonu()

        tvUkon.Nodes.Clear()
        Dim tnZadost As TreeNode = Nothing
        Dim tNode As String
        'https://msdn.microsoft.com/cs-cz/library/ms242316(v=vs.110)
        Dim klientcontext = GetAnotherContext()
        ' LoadWith fetches UKONUKON together with each UKONY, so building the node labels needs no
        ' extra query per act. LINQ to SQL accepts LoadOptions only before a context's first
        ' query, hence the new context.
        Dim options = New DataLoadOptions()
        options.LoadWith(Of UKONY)(Function(uko) uko.UKONUKON)
        klientcontext.LoadOptions = options
        Dim seznamRozhodnuti = (From sml In klientcontext.ROZHODNUTIs Where sml.KLIENT = tatoEntita.ID Order By sml.DZAHAJENI Select sml).ToList
        For Each smlouva In seznamRozhodnuti
            ' Label rule: CJEDNACI "<není>" marks a prepared contract; otherwise TYP UKONCIT marks
            ' the end of care, PLATNE marks the valid one, and the rest show only the start date.
            If smlouva.CJEDNACI = "<není>" Then
                tNode = ("Připravovaná smlouva")
            Else
                If smlouva.TYP = TYPSML.UKONCIT Then
                    tNode = ("Poskytování péče ukončeno ke dni " & smlouva.DZAHAJENI)
                ElseIf smlouva.PLATNE = True Then
                    tNode = ("Smlouva z " & smlouva.DZAHAJENI & " <PLATNÁ SMLOUVA NEBO DODATEK>")
                Else
                    tNode = ("Smlouva z " & smlouva.DZAHAJENI)
                End If
            End If
            tnZadost = tvUkon.Nodes.Add(tNode)
            ' Top nodes carry a ROZHODNUTI and child nodes a UKONY; the open and delete handlers
            ' rely on this to tell them apart.
            tnZadost.Tag = smlouva
            For Each ukon In smlouva.UKONies
                ' IIf evaluates both branches, so CENAOBEDA is formatted even when OBEDOVY is
                ' false and that text is then dropped.
                tnZadost.Nodes.Add(ukon.NazevUkonu & " - Cena: " & Format(ukon.CENA, "c") & " - " & ukon.CetnostSlovyOld & IIf(ukon.UKONUKON.OBEDOVY, " Stravné - " & Format(ukon.CENAOBEDA, "c"), "")).Tag = ukon
            Next

        Next
        tvUkon.ExpandAll()

    End Sub

    Private Sub cmdNovyUkon_Click(sender As Object, e As EventArgs) Handles cmdNovyUkon.Click
        If SaveData(False) = False Then Exit Sub
        ' A missing right ends the handler here without an error message, unlike cmdPece_Click.
        If JePravo(PravaEnum.Smlouvy, "") = False Then Exit Sub
        Dim newForm As New frmUkony
        Dim rozhodnuti As ROZHODNUTI
        ' An existing ROZHODNUTI is reused only when there is exactly one; with none, or with
        ' several, PrazdneRozhodnuti creates a new empty one for the new act.
        If tatoEntita.ROZHODNUTIs.Count = 0 Then
            rozhodnuti = PrazdneRozhodnuti(tatoEntita.ID, myContext)
            newForm.ID = 0
            newForm.RozhodnutiID = rozhodnuti.ID
            newForm.Show()

        ElseIf tatoEntita.ROZHODNUTIs.Count = 1 Then

            rozhodnuti = tatoEntita.ROZHODNUTIs(0)

            newForm.ID = 0
            newForm.RozhodnutiID = rozhodnuti.ID
            newForm.Show()

        Else

            rozhodnuti = PrazdneRozhodnuti(tatoEntita.ID, myContext)
            newForm.ID = 0
            newForm.RozhodnutiID = rozhodnuti.ID
            newForm.Show()

        End If
    End Sub

    Private Sub cmdOtevritUkon_Click(sender As Object, e As EventArgs) Handles cmdOtevritUkon.Click, tvUkon.DoubleClick
        If SaveData(False) = False Then Exit Sub
        If JePravo(PravaEnum.Smlouvy, "") = False Then Exit Sub
        If tvUkon.SelectedNode Is Nothing Then Exit Sub
        ' Only act nodes open; clicking a contract node does nothing.
        If TypeOf tvUkon.SelectedNode.Tag IsNot UKONY Then Exit Sub
        If tvUkon.SelectedNode Is Nothing Then Exit Sub
        Dim vybranyUkon = DirectCast(tvUkon.SelectedNode.Tag, UKONY)
        If vybranyUkon Is Nothing Then Exit Sub
        ' Acts on a valid contract need extra confirmation before editing.
        If vybranyUkon.ROZHODNUTIROZHODNUTI.PLATNE = True Then
            Message = DotazovaciHlaseni("Opravdu chcete upravit úkon(y) na existující smlouvě?")
            If Message = MsgBoxResult.No Then Exit Sub
        End If

        Dim newForm As New frmUkony
        newForm.ID = vybranyUkon.ID
        newForm.Show()
    End Sub

    Private Sub cmdOdstranitUkon_Click(sender As Object, e As EventArgs) Handles cmdOdstranitUkon.Click
        If SaveData(False) = False Then Exit Sub
        If tvUkon.SelectedNode Is Nothing Then Exit Sub
        Dim Ukon = TryCast(tvUkon.SelectedNode.Tag, UKONY)
        If Ukon Is Nothing Then Exit Sub
        If Ukon.ROZHODNUTIROZHODNUTI.PLATNE = True Then
            Message = DotazovaciHlaseni("Opravdu chcete odstranit úkon(y) ze stávající smlouvy?")
            If Message = MsgBoxResult.No Then Exit Sub
        End If
        Message = DotazovaciHlaseni("'" & Ukon.UKONUKON.NAZEV & "' - opravdu odstranit tento úkon?")
        If Message = MsgBoxResult.Yes Then
            ' Sums POCET × CENAUKONU over the act's care rows; for example 2 × 150 gives 300 and
            ' blocks the delete. A total of zero or less lets it proceed.
            Dim cenaPece = Aggregate pec In Ukon.PECEs Into Sum(pec.POCET * pec.CENAUKONU)
            If cenaPece > 0 Then
                InformacniHlaseni($"Nemohu odstranit tento úkon. Byla na něj provedena péče v celkové hodnotě {cenaPece:0.##},- Kč.")
                Exit Sub
            End If

            ' Care rows referring to the act are deleted before the act itself. These statements
            ' run straight on the database, outside the context's change set, so the log entry is
            ' written by an explicit call.
            myContext.ExecuteCommand("DELETE FROM PECE WHERE UKONY = {0}", Ukon.ID)
            myContext.ExecuteCommand("DELETE FROM UKONY WHERE ID = {0}", Ukon.ID)
            Call VytvorLogManualne(myContext, Ukon, ChangeAction.Delete)
        End If

        ' Save and reload also run when the user answered No to the final prompt.
        SaveData(False)
        NatazeniUkonu()
    End Sub

    Private Sub cmdPece_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPece.Click
        Dim pravoUctovani = PravaEnum.Uctovani
        ' Unlike the other handlers, a missing right shows an error, and the client is not saved
        ' first.
        If Not JePravo(pravoUctovani, "") Then JePravoChyboveHlaseni(pravoUctovani) : Exit Sub

        Dim filtrPeceVysetreni As New PeceFiltr
        ' The year and month spinner texts are converted to numbers, so they must hold numeric
        ' text; the filter starts on day 1 of that month.
        filtrPeceVysetreni.Mesic = DateSerial(UpDownRokPece.Text, UpDownMesicPece.Text, 1)
        filtrPeceVysetreni.KLIENT = tatoEntita.ID
        Call NahrajAgendu(TypAgendy.Pece2023, filtrPeceVysetreni)

    End Sub

End Class
