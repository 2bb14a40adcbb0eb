' Edits one care contract (a ROZHODNUTI record) in a form bound through bsData. One tab lists the
' contract's services and another lists its multi-QR codes. Setting ID creates a fresh data
' context and then loads or creates the entity. The TatoEntitaProp setter fills defaults and
' builds the reference number for a new contract, and Load binds the combos to the entity, so ID
' has to be set before the form loads. Actions that open or change child records call SaveData
' first so the contract has a database ID, then reload the affected grid through the single
' myContext.
Imports System.Data.Linq
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Rozhodnutí o přiznání příspěvku na péči
''' </summary>
Friend Class frmSmlouva
    Inherits frmBasicEdit
    Implements IEditForm

    ''' <summary>
    ''' Set by the TatoEntitaProp setter when the entity carries the "&lt;není&gt;" reference-number
    ''' marker.
    ''' </summary>
    Private JeToNovaSmlouva As Boolean = False
    Private myUserSettings As clsKonfiguraceUser = Nothing
    Private tatoEntita As ROZHODNUTI
    ''' <summary>
    ''' Key-to-label pairs for the decision type combo, filled in Load and bound to the TYP column.
    ''' </summary>
    Private TypyRozhodnuti As Dictionary(Of Byte, String)

    ''' <summary>
    ''' Shows frmStart right after the designer setup, before any ID is assigned.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        frmStart.Show()
    End Sub

    ''' <summary>
    ''' Setting the ID replaces myContext with a new one, so entities fetched earlier through the
    ''' old context are no longer tracked by this form.
    ''' </summary>
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal Value As Integer)
            myContext = GetContext(True)
            ' Zero means a new contract; any other value is looked up in the new context.
            If Value = 0 Then
                'novy zaznam
                TatoEntitaProp = New ROZHODNUTI()
            Else
                'existujici zaznam
                TatoEntitaProp = FindByID(Of ROZHODNUTI)(Value, myContext)
            End If
        End Set
        Get
            ' Returns 0 while no entity has been assigned yet.
            If TatoEntitaProp Is Nothing Then
                Return 0
            Else
                Return CType(TatoEntitaProp.ID, Integer)
            End If
        End Get
    End Property


    ''' <summary>
    ''' Assigning the entity also fills defaults, so the setter runs once per ID assignment and
    ''' expects KLIENTKLIENT to be already present, because every path reads it.
    ''' </summary>
    Private Property TatoEntitaProp As ROZHODNUTI
        Get
            Return tatoEntita
        End Get
        Set(value As ROZHODNUTI)
            tatoEntita = value

            ' Only an entity whose reference number equals the "<není>" marker is treated as new
            ' and gets dates, template and number filled in.
            If tatoEntita.CJEDNACI = "<není>" Then
                JeToNovaSmlouva = True
                'nova smlouva
                Me.TatoEntitaProp.SetNew()

                'Nastavení čísla smlouvy
                With tatoEntita
                    .DZAHAJENI = Today()
                    .DPODANI = Today()
                    .DROZHODNUTI = Today()
                    .RSABLONA = .KLIENTKLIENT.RSABLONA
                    ' The sequence number for the template is fetched before the template text,
                    ' which is read from the RSABLONA record's CJEDNACI column.
                    Dim cs As Integer = CType(CisloSmlouvy(.RSABLONA), Integer)
                    .CJEDNACI = NTS(Udaj(CInt(.RSABLONA), "CJEDNACI", "RSABLONA"))
                    ' "####" is replaced before "#" so the four-character slot gets the
                    ' zero-padded number: with cs = 7, "####/YYYY" becomes "0007/" plus the year,
                    ' while a lone "#" would give just "7". Numbers above 9999 are not cut, e.g.
                    ' 12345 stays "12345".
                    .CJEDNACI = .CJEDNACI.Replace("####", cs.ToString("0000"))
                    .CJEDNACI = .CJEDNACI.Replace("#", cs)
                    ' "YYYY" must go before "YY", otherwise each half of "YYYY" would be replaced
                    ' by a two-digit year.
                    .CJEDNACI = .CJEDNACI.Replace("YYYY", .DPODANI.Value.ToString("yyyy"))
                    .CJEDNACI = .CJEDNACI.Replace("YY", .DPODANI.Value.ToString("yy"))
                    .CJEDNACI = .CJEDNACI.Replace("MM", .DPODANI.Value.ToString("MM"))
                End With
            End If

            ' When this is the client's only decision it is always forced to ZAHAJIT, overriding a
            ' stored type; otherwise ROZSIRIT is set only when no type is stored yet.
            If TatoEntitaProp.KLIENTKLIENT.ROZHODNUTIs.Count = 1 Then
                tatoEntita.TYP = TYPSML.ZAHAJIT
            Else
                If Not tatoEntita.TYP.HasValue Then tatoEntita.TYP = TYPSML.ROZSIRIT 'default
            End If

            ' The label shows the client's name, street and town separated by commas.
            lblPrajm.Text = TatoEntitaProp.KLIENTKLIENT.PRAJM + ", " + TatoEntitaProp.KLIENTKLIENT.ULICE + ", " + TatoEntitaProp.KLIENTKLIENT.MESTO
        End Set
    End Property

    Private Sub frmRozhodnuti_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Keys 0 to 4 are the stored TYP values the combo writes back through bsData.
        TypyRozhodnuti = New Dictionary(Of Byte, String)
        TypyRozhodnuti.Add(0, "Zahájit")
        TypyRozhodnuti.Add(1, "Nadále poskytovat")
        TypyRozhodnuti.Add(2, "Omezit")
        TypyRozhodnuti.Add(3, "Rozšířit")
        TypyRozhodnuti.Add(4, "Ukončit")

        PripojCombo(Me.cmbUkonceni, VsechnyDuvodyUkonceni, "id", "nazev", bsData, "UKONCENI")
        PripojCombo(Me.cmbTypPece, TypyRozhodnuti, "key", "value", bsData, "TYP")

        ' Binding happens after the combos are attached, so their selected values are taken from
        ' the entity's current UKONCENI and TYP.
        Me.bsData.DataSource = TatoEntitaProp

        NastavMaxLength(Me)

        ' TYP always has a value here because the entity setter fills it, so the
        ' termination-reason combo starts visible only for UKONCIT.
        If TatoEntitaProp.TYP <> TYPSML.UKONCIT Then
            Me.cmbUkonceni.Visible = False
        Else
            Me.cmbUkonceni.Visible = True
        End If

        myUserSettings = clsKonfiguraceUser.GetSingleton

        ' The handler is attached last, so the defaults written by the setter and the initial
        ' binding do not reach it; from here on, changes to TYP and DUKONCENI update the controls.
        AddHandler Me.tatoEntita.PropertyChanged, AddressOf tatoEntita_PropertyChanged
    End Sub

    Private Sub frmSmlouva_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        tabQR.Enabled = Cloud.IsCloud()
    End Sub

    ''' <summary>
    ''' Both activation and tab switches reload the visible grid, so edits saved in the non-modal
    ''' frmUkony or frmQRUkony windows appear when the user comes back.
    ''' </summary>
    Private Sub frmSmlouva_Activated(sender As Object, e As EventArgs) Handles Me.Activated, tabControl.SelectedIndexChanged
        If tabControl.SelectedTab Is Me.tabUdaje Then
            NataZeniUkonu()
        ElseIf tabControl.SelectedTab Is Me.tabQR Then
            NatazeniQR()
        End If
    End Sub

    Private Sub tatoEntita_PropertyChanged(sender As Object, e As ComponentModel.PropertyChangedEventArgs)
        Select Case e.PropertyName
            Case "TYP"
                If tatoEntita.TYP = TYPSML.UKONCIT Then
                    cmbUkonceni.Visible = True
                Else
                    cmbUkonceni.Visible = False
                    ' Leaving the ending type clears the termination reason, so a non-ending
                    ' contract never keeps one.
                    Me.TatoEntitaProp.UKONCENI = Nothing
                End If

            Case "DUKONCENI"
                ' The event checkbox is usable only with an end date, which Udalost needs to
                ' compute the reminder time.
                chkUdalost.Enabled = tatoEntita.DUKONCENI IsNot Nothing
        End Select
    End Sub


    Protected Overrides Function prepareToSave() As Boolean
        ' Validate pushes the focused control's value into the binding and EndEdit commits it to
        ' the entity before the base class saves.
        Me.Validate()
        bsData.EndEdit()

        Return True
    End Function

    ''' <summary>
    ''' Reloads the services grid from the stored procedure for this contract's ID and puts the row
    ''' count into the group box caption.
    ''' </summary>
    Public Sub NataZeniUkonu()
        Dim ukony As List(Of SpSeznamUkonuResult)

        modDevExpress.BeginInitDXGrid(grdUkony)
        ' Naplneni gridu
        ukony = myContext.SpSeznamUkonu(tatoEntita.ID).ToList()
        modDevExpress.NatahniDataDXGrid(grdUkony, ukony, myUserSettings, New String() {"POCET_PECE", "BARVA"}, False, Nothing, False)
        grdUkonyView.OptionsView.ColumnAutoWidth = True
        ' Adds the coloured-circle column driven by the BARVA field of each row.
        modDevExpress.CreateGridColumnBarevneKolecko(grdUkonyView, "NáZev", "BARVA", False)
        grdUkonyView.BestFitColumns()

        modDevExpress.EndInitDXGrid(grdUkony)

        Try
            gbUkony.Text = String.Format("Nasmlouvané úkony ({0})", ukony.Count)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnPridatUkon_Click(sender As Object, e As EventArgs) Handles btnPridatUkon.Click
        ' Saving first gives a new contract its ID, which frmUkony needs as RozhodnutiID.
        If Not SaveData(False) Then Exit Sub

        Dim frm As frmUkony

        frm = New frmUkony
        frm.ID = 0
        frm.RozhodnutiID = TatoEntitaProp.ID
        frm.Show()
    End Sub

    Private Sub btnPridatViceUkonu_Click(sender As Object, e As EventArgs) Handles btnPridatViceUkonu.Click
        ShowPopupMenuKategoriUkonu(CType(sender, Control), TryCast(e, MouseEventArgs))
    End Sub

    Private Sub btnZmenitUkon_Click(sender As Object, e As EventArgs) Handles btnZmenitUkon.Click, grdUkonyView.DoubleClick
        If Not SaveData(False) Then Exit Sub

        ' Only a positive row ID opens the editor; with anything else the click does nothing.
        Dim ukonId As Integer = modDevExpress.GetFocusedRowID(grdUkonyView, "ID")
        If ukonId > 0 Then
            Dim frm As frmUkony

            frm = New frmUkony
            frm.ID = ukonId
            frm.Show()
        End If
    End Sub

    Private Sub btnSmazatUkon_Click(sender As Object, e As EventArgs) Handles btnSmazatUkon.Click
        If Not SaveData(False) Then Exit Sub

        Dim ukonId As Integer
        Dim pocetPece As Integer
        Dim ukon As UKONY

        ukonId = modDevExpress.GetFocusedRowID(grdUkonyView, "ID")
        If ukonId <= 0 Then Exit Sub

        ' POCET_PECE is the number of care records booked on the service; it drives the
        ' confirmation text and the log entry.
        pocetPece = CInt(modDevExpress.GetFocusedRowValue(grdUkonyView, "POCET_PECE"))

        If pocetPece > 0 Then
            ' The question is asked only when care records exist; a service without care is
            ' deleted without confirmation.
            If DotazovaciHlaseni(String.Format("Opravdu chcete odstranit tento úkon ze smlouvy? Pokud to uděláte, odstraní se i péče, která na něj již byla naúčtována (celkem {0} záznamů!)", pocetPece)) <> MsgBoxResult.Yes Then Exit Sub
        End If

        ' The entity is loaded before the raw deletes so it can still be passed to the log
        ' afterwards.
        ukon = FindUkony(ukonId, myContext)

        ' BeginTransaction needs an open connection, and assigning it to myContext.Transaction
        ' makes ExecuteCommand and the log writes run inside it.
        If myContext.Connection.State <> ConnectionState.Open Then myContext.Connection.Open()
        myContext.Transaction = myContext.Connection.BeginTransaction
        Try
            ' The reader rows are detached from the care records first, then the care is deleted,
            ' then the reader rows are detached from the service and the service itself is
            ' deleted. ExecuteCommand runs at once, outside SubmitChanges, in one transaction
            ' with the log entries: a failure anywhere rolls all of it back.
            myContext.ExecuteCommand("update CTECKAZPRACOVANI set PECE = null where PECE in (select id from PECE where UKONY = {0})", ukonId)
            myContext.ExecuteCommand("DELETE FROM PECE WHERE UKONY = {0}", ukonId)
            ' The care log entry is written only when care rows were counted, using the count
            ' shown to the user.
            If pocetPece > 0 Then VytvorLogManualne(myContext, "PECE", ChangeAction.Delete, String.Format("Odstraněno {0} záznamů péče. UKONY={1}", pocetPece, ukonId), 0)
            myContext.ExecuteCommand("update CTECKAZPRACOVANI set UKONY = null where UKONY = {0}", ukonId)
            myContext.ExecuteCommand("DELETE FROM UKONY WHERE ID = {0}", ukonId)
            VytvorLogManualne(myContext, ukon, ChangeAction.Delete)
            myContext.Transaction.Commit()
        Catch ex As Exception
            myContext.Transaction.Rollback()
            ChyboveHlaseni(String.Format("Při odstraňování došlo k chybě: {0}", ex.ToString))
        Finally
            ' The transaction is detached in every outcome so later context calls do not use the
            ' committed or rolled-back one; the grid is then reloaded whether or not the delete
            ' succeeded.
            myContext.Transaction = Nothing
            myContext.SubmitChanges()
            NataZeniUkonu()
        End Try

    End Sub

    ''' <summary>
    ''' Resets every service on the contract to the catalogue price; the lunch price is overwritten
    ''' only for lunch services whose catalogue lunch price is filled in, otherwise the current one
    ''' is kept.
    ''' </summary>
    Private Sub lnkCenikove_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkCenikove.LinkClicked
        For Each u As UKONY In TatoEntitaProp.UKONies
            u.CENA = u.UKONUKON.BEZNACENA
            If u.UKONUKON.OBEDOVY Then
                If u.UKONUKON.CENAOBEDA IsNot Nothing Then u.CENAOBEDA = u.UKONUKON.CENAOBEDA
            End If
        Next

        SaveData(False)
        NataZeniUkonu()
    End Sub

    ''' <summary>
    ''' Caches the ID of the contract used as the price source, so only the first click queries
    ''' VwIntervalAktivnis and later clicks reuse it.
    ''' </summary>
    Dim zv As Integer?

    ''' <summary>
    ''' Copies the service list of the client's contract found in VwIntervalAktivnis onto this
    ''' contract, matching rows by the catalogue service UKON.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim zdrojovaSmlouva As ROZHODNUTI

        If Not Me.zv IsNot Nothing Then
            'najdi poslední platnou smlouvu
            Me.zv = (From pl In myContext.VwIntervalAktivnis Where pl.KLIENT = Me.TatoEntitaProp.KLIENT Select pl.ID).FirstOrDefault
        End If

        If Not zv Is Nothing Then
            zdrojovaSmlouva = FindSmlouva(zv, myContext)
            If zdrojovaSmlouva IsNot Nothing Then
                'kopíruj cenik
                For Each ukon As UKONY In zdrojovaSmlouva.UKONies
                    ' An existing row with the same catalogue service is overwritten; otherwise a
                    ' new row is created. Both branches copy the same fields, and the price in
                    ' both comes from the catalogue BEZNACENA, not from the source row's CENA.
                    Dim existujici = (From u As UKONY In TatoEntitaProp.UKONies Where u.UKON = ukon.UKON Select u).FirstOrDefault
                    If existujici Is Nothing Then
                        existujici = New UKONY
                        existujici.ROZHODNUTI = Me.tatoEntita.ID
                        existujici._1 = ukon._1
                        existujici._2 = ukon._2
                        existujici._3 = ukon._3
                        existujici._4 = ukon._4
                        existujici._5 = ukon._5
                        existujici._6 = ukon._6
                        existujici._7 = ukon._7
                        existujici.CAS = ukon.CAS
                        existujici.CENA = ukon.UKONUKON.BEZNACENA
                        existujici.CENAOBEDA = ukon.CENAOBEDA
                        existujici.CENAPEC = ukon.CENAPEC
                        existujici.JENSOUCTYZAMESIC = ukon.JENSOUCTYZAMESIC
                        existujici.KOLIKRAT = ukon.KOLIKRAT
                        ' Assigning the parent contract attaches the new row to it, so the
                        ' following SaveData inserts it.
                        existujici.ROZHODNUTIROZHODNUTI = Me.TatoEntitaProp
                        existujici.TAKEVESVATEK = ukon.TAKEVESVATEK
                        existujici.UKONUKON = ukon.UKONUKON
                        existujici.ZAKOLIK = ukon.ZAKOLIK
                        existujici.DOTACE = ukon.DOTACE
                        existujici.CETNOSTSLOVY = ukon.CETNOSTSLOVY
                        existujici.VYCHOZIPOCET = ukon.VYCHOZIPOCET
                        existujici.VYCHOZI_PECOVATELKA = ukon.VYCHOZI_PECOVATELKA
                    Else
                        existujici._1 = ukon._1
                        existujici._2 = ukon._2
                        existujici._3 = ukon._3
                        existujici._4 = ukon._4
                        existujici._5 = ukon._5
                        existujici._6 = ukon._6
                        existujici._7 = ukon._7
                        existujici.CAS = ukon.CAS
                        existujici.CENA = ukon.UKONUKON.BEZNACENA
                        existujici.CENAOBEDA = ukon.CENAOBEDA
                        existujici.CENAPEC = ukon.CENAPEC
                        existujici.JENSOUCTYZAMESIC = ukon.JENSOUCTYZAMESIC
                        existujici.KOLIKRAT = ukon.KOLIKRAT
                        existujici.ROZHODNUTIROZHODNUTI = Me.TatoEntitaProp
                        existujici.TAKEVESVATEK = ukon.TAKEVESVATEK
                        existujici.UKONUKON = ukon.UKONUKON
                        existujici.ZAKOLIK = ukon.ZAKOLIK
                        existujici.DOTACE = ukon.DOTACE
                        existujici.CETNOSTSLOVY = ukon.CETNOSTSLOVY
                        existujici.VYCHOZIPOCET = ukon.VYCHOZIPOCET
                        existujici.VYCHOZI_PECOVATELKA = ukon.VYCHOZI_PECOVATELKA
                    End If
                Next

                ' Saving and reloading happen only when a source contract was found; otherwise the
                ' click changes nothing.
                SaveData(False)
                NataZeniUkonu()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a throw-away menu under the button: one item per service category sorted by name,
    ''' carrying the category ID in Tag, then a separator and an "all services" item with Tag
    ''' Nothing; every item shares popupMenuKategoriUkonu_Click.
    ''' </summary>
    Public Sub ShowPopupMenuKategoriUkonu(sender As Control, e As MouseEventArgs)
        Dim popupMenu As New ContextMenuStrip
        Dim popupMenuItem As ToolStripMenuItem
        Dim kategorieUkonu As List(Of UKON_KATEGORIE)

        kategorieUkonu = myContext.UKON_KATEGORIEs.ToList

        For Each kategorie As UKON_KATEGORIE In (From f In kategorieUkonu Order By f.NAZEV)
            popupMenuItem = New ToolStripMenuItem
            popupMenuItem.Text = kategorie.NAZEV
            popupMenuItem.Tag = kategorie.ID
            popupMenu.Items.Add(popupMenuItem)

            AddHandler popupMenuItem.Click, AddressOf popupMenuKategoriUkonu_Click
        Next

        popupMenu.Items.Add(New ToolStripSeparator)

        popupMenuItem = New ToolStripMenuItem
        popupMenuItem.Text = "Všechny úkony"
        popupMenuItem.Tag = Nothing
        popupMenuItem.Image = My.Resources.ukony16x16
        popupMenu.Items.Add(popupMenuItem)

        AddHandler popupMenuItem.Click, AddressOf popupMenuKategoriUkonu_Click

        ' Disposal is queued with BeginInvoke so the menu is freed only after its Closed event and
        ' the item's Click have finished.
        AddHandler popupMenu.Closed, Sub(s, ev) Me.BeginInvoke(New MethodInvoker(AddressOf popupMenu.Dispose))

        popupMenu.Show(sender, New Point(0, sender.Height))
    End Sub

    ''' <summary>
    ''' Adds several services at once. The menu item's Tag is the category ID, Nothing offers every
    ''' current service. Services already on the contract are not offered. Each chosen service gets
    ''' the catalogue price, subsidy and minutes as in frmUkony, and the lunch price for lunch
    ''' services whose catalogue price is filled in.
    ''' </summary>
    Private Sub popupMenuKategoriUkonu_Click(sender As Object, e As EventArgs)
        ' Saving first gives a new contract its ID.
        If Not SaveData(False) Then Exit Sub

        Dim kategorie As Object = CType(sender, ToolStripMenuItem).Tag
        ' IDs of catalogue services already on the contract, taken from the in-memory association,
        ' so unsaved rows are excluded too.
        Dim naSmlouve As List(Of Integer) = (From u As UKONY In TatoEntitaProp.UKONies Select u.UKON).ToList
        Dim nabidka As IQueryable(Of UKON) = From u In myContext.UKONs Where u.Aktualni
        If kategorie IsNot Nothing Then
            Dim kategorieID As Integer = CInt(kategorie)
            ' The category filter is added to the query before it runs, so only current services
            ' in that category are fetched.
            nabidka = From u In nabidka Where u.UKONDOKATEGORIEs.Any(Function(k) k.KATEGORIE = kategorieID)
        End If
        ' Rows already on the contract are removed in memory, and the rest become an ID-to-name
        ' dictionary sorted by name. For example, a category with five current services, two of
        ' them already on the contract, offers three.
        Dim seznam As Dictionary(Of Integer, String) = (From u In nabidka.ToList Where Not naSmlouve.Contains(u.ID) Order By u.NAZEV).ToDictionary(Function(u) u.ID, Function(u) u.NAZEV)

        If seznam.Count = 0 Then
            InformacniHlaseni("Žádné další úkony k přidání.")
            Exit Sub
        End If

        Dim vyber As New frmVyberZVicePolozek
        vyber.Seznam = seznam
        If vyber.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Each chosen key is a catalogue service ID; one new row is created per ID, and assigning
        ' the parent contract attaches it for the following save.
        For Each ukonID As Integer In vyber.Vybrane.Keys
            Dim ukon As UKON = FindByID(Of UKON)(ukonID, myContext)
            Dim novy As New UKONY
            novy.UKONUKON = ukon
            novy.CENA = ukon.BEZNACENA
            novy.DOTACE = ukon.DOTACE
            novy.CAS = ukon.CAS
            If ukon.OBEDOVY AndAlso ukon.CENAOBEDA IsNot Nothing Then novy.CENAOBEDA = ukon.CENAOBEDA
            novy.ROZHODNUTIROZHODNUTI = TatoEntitaProp
        Next

        SaveData(False)
        NataZeniUkonu()
    End Sub

    ''' <summary>
    ''' Creates a system event only when the checkbox is ticked and the contract has an end date;
    ''' otherwise it does nothing.
    ''' </summary>
    Public Sub Udalost()
        If chkUdalost.Checked Then
            Dim zamer As Date
            Dim nazev As String
            Dim popis As String
            Dim ov1 As BaseBusiness
            Dim ov2 As BaseBusiness
            Dim prvniOvensci As Integer

            If tatoEntita.DUKONCENI IsNot Nothing Then
                ' The reminder is set for 9:00 on the day before the end date, e.g. an end on the
                ' 15th gives the 14th at 9:00.
                zamer = tatoEntita.DUKONCENI.Value.AddDays(-1).Date
                zamer = zamer.AddHours(9)

                nazev = "Platnost smlouvy"

                popis = String.Format(
                "Datum vypršení platnosti smlouvy u klienta {0} platné od {1:d} nastane dne {2:d}.",
                tatoEntita.KLIENTKLIENT.PRAJM,
                tatoEntita.DZAHAJENI.Value,
                tatoEntita.DUKONCENI.Value)

                ' The event is linked to the client and to the client's worker, in that order.
                ov1 = tatoEntita.KLIENTKLIENT
                ov2 = tatoEntita.KLIENTKLIENT.PRACOVNIK

                prvniOvensci = 1  'uživatele by nemusela upozoňovat tato událost

                With New Messenger
                    .VytvorSysUdalost(myContext, zamer, nazev, popis, New BaseBusiness() {ov1, ov2}, prvniOvensci)
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads the multi-QR grid from the stored procedure for this contract's ID, with all
    ''' returned columns.
    ''' </summary>
    Private Sub NatazeniQR()
        Dim qr As List(Of SpQrMultiSmlouvaResult)

        modDevExpress.BeginInitDXGrid(grdQr)
        ' Naplneni gridu
        qr = myContext.SpQrMultiSmlouva(tatoEntita.ID).ToList()
        modDevExpress.NatahniDataDXGrid(grdQr, qr, myUserSettings, Nothing, False, Nothing, False)
        grdQrView.OptionsView.ColumnAutoWidth = True
        grdQrView.BestFitColumns()

        modDevExpress.EndInitDXGrid(grdQr)
    End Sub

    Private Sub btnQrAdd_Click(sender As Object, e As EventArgs) Handles btnQrAdd.Click
        ' Saving first gives a new contract its ID, which frmQRUkony receives as Rozhodnuti.
        If Not SaveData(False) Then Exit Sub

        Dim frm As frmQRUkony = New frmQRUkony
        frm.ID = 0
        frm.Rozhodnuti = tatoEntita.ID
        frm.Show()
    End Sub

    Private Sub btnQrEdit_Click(sender As Object, e As EventArgs) Handles btnQrEdit.Click, grdQrView.DoubleClick
        If Not SaveData(False) Then Exit Sub

        ' As with services, only a positive focused row ID opens the editor.
        Dim qrUkonId As Integer = modDevExpress.GetFocusedRowID(grdQrView, "ID")
        If qrUkonId > 0 Then
            Dim frm As frmQRUkony

            frm = New frmQRUkony
            frm.ID = qrUkonId
            frm.Show()
        End If
    End Sub

    Private Sub btnQrDelete_Click(sender As Object, e As EventArgs) Handles btnQrDelete.Click
        If Not SaveData(False) Then Exit Sub

        Dim qrUkonId As Integer
        Dim qr As QR

        qrUkonId = modDevExpress.GetFocusedRowID(grdQrView, "ID")
        If qrUkonId <= 0 Then Exit Sub

        qr = FindByID(Of QR)(qrUkonId, myContext)

        ' The confirmation shows the QR record's NAZEV; declining leaves the record untouched.
        If DotazovaciHlaseni("Opravdu chcete odstranit Multi-QR '{0}'?", qr.NAZEV) <> MsgBoxResult.Yes Then Exit Sub

        ' The delete goes through LINQ to SQL and is written by SaveToDB, unlike the raw commands
        ' used for services.
        myContext.QRs.DeleteOnSubmit(qr)
        SaveToDB(myContext, True, False)
        NatazeniQR()
    End Sub

    Private Sub lnkMultiQR_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMultiQR.LinkClicked
        If Not SaveData(False) Then Exit Sub

        Try
            ' Only a SqlException from the copy procedure is reported and stops the method,
            ' leaving the grid as it was; other exceptions are not caught here.
            myContext.SpQrMultiSmlouvaKopie(tatoEntita.ID)
        Catch ex As System.Data.SqlClient.SqlException
            ChyboveHlaseni(ex.Message)
            Exit Sub
        End Try

        NatazeniQR()
    End Sub

    ''' <summary>
    ''' Opens the help topic for the active tab; any tab other than QR gets the contract topic.
    ''' </summary>
    Private Sub frmHelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        If tabControl.SelectedTab Is Me.tabUdaje Then
            Napoveda("Pridani_nove_smlouvy")
        ElseIf tabControl.SelectedTab Is Me.tabQR Then
            Napoveda("QR_kody_multi")
        Else
            Napoveda("Pridani_nove_smlouvy")
        End If
    End Sub
End Class
