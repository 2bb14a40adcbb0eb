' Edit form for one cash-book record, opened as an MDI child of frmStart. The caller sets ID
' first, which opens a separate context and loads or creates the entity; the Obdobi and Stravnik
' properties read and write that entity directly. Load fills a new record from the user's last
' saved values, binds the combos through bsData, and hooks PropertyChanged so that changing the
' column rebinds the person lookup. Shown closes the form when the user's cash-box permissions
' don't fit, and prepareToSave adjusts the sign of the amount and stores the values as the next
' defaults.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

''' <summary> Pokladní kniha </summary>
Partial Friend Class frmPokladna
    Implements IEditForm

    ''' <summary> Nastavení konfiguračního souboru pro aktuálního uživatele </summary>
    Private myuserSettings As clsKonfiguraceUser = Nothing

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        ' Showing the parent as well makes sure the child has a visible MDI container.
        MdiParent = My.Forms.frmStart
        My.Forms.frmStart.Show()
    End Sub

    ' možnost rychlé návastavy stavu formu
    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            ' Before the ID setter has run there is no entity, so 0 is reported instead of
            ' throwing.
            If tatoEntita Is Nothing Then Return 0
            Return tatoEntita.ID
        End Get
        Set(ByVal value As Integer)
            ' Each assignment replaces the context, so the entity below always belongs to the
            ' context created here.
            myContext = GetAnotherContext() 'pro práci na pozadí musí být vlastní spojení
            If value = 0 Then
                tatoEntita = New POKLADNA
            Else
                tatoEntita = FindByID(Of POKLADNA)(value, myContext)
            End If
        End Set
    End Property

    ''' <summary> Tato entita </summary>
    Private tatoEntita As POKLADNA
    ' identifikace záznamů pro konkrétní projekt
    Public Property Obdobi As Date
        Get
            ' Obdobi, Stravnik and Load all dereference tatoEntita, so ID must be set before any
            ' of them is used.
            Return tatoEntita.OBDOBI
        End Get
        Set(value As Date)
            tatoEntita.OBDOBI = value
        End Set
    End Property
    Public Property Stravnik As Integer
        Get
            Return tatoEntita.STRAVNIK
        End Get
        Set(value As Integer)
            tatoEntita.STRAVNIK = value
        End Set
    End Property
    Public WriteOnly Property Mode As ModPokladnyEnum
        Set(ByVal value As ModPokladnyEnum)
            Me.myMode = value
        End Set
    End Property
    Private myMode As ModPokladnyEnum


    ''' <summary>
    ''' AddHandler on an unset entity would throw, which again requires ID to be assigned before the
    ''' form loads.
    ''' </summary>
    Private Sub frmPokladna_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        ' Before we load any data, add a handler so we are notified of the changes.
        AddHandler tatoEntita.PropertyChanged, AddressOf _tentoZaznam_PropertyChanged

        myuserSettings = clsKonfiguraceUser.GetSingleton

        If tatoEntita.ID = 0 Then
            Me.Text = "Nový záznam v pokladně"
            ' přednastavit defaultní hodnoty pro nový záznam
            If Not tatoEntita.CASTKA.HasValue Then tatoEntita.CASTKA = myuserSettings.pokladna_Castka
            If tatoEntita.DATUM = Date.MinValue Or tatoEntita.DATUM Is Nothing Then tatoEntita.DATUM = myuserSettings.pokladna_Datum
            If tatoEntita.OBDOBI = Date.MinValue Or tatoEntita.OBDOBI Is Nothing Then tatoEntita.OBDOBI = myuserSettings.pokladna_Obdobi
            ' With no stored column, the default is assigned after the handler was attached, so
            ' the lookup is left to the SLOUPEC handler; a column already set binds the lookup
            ' directly.
            If Not tatoEntita.SLOUPEC.HasValue Then
                tatoEntita.SLOUPEC = myuserSettings.pokladna_Sloupec
            Else
                PripojSearchLookUpEdit(cmbStravnik2, tatoEntita.StravniciList, bsData, "STRAVNIK", True, False, False, False)
            End If
            ' The first box by name is preselected, e.g. boxes "B" and "A" give "A"; with no boxes
            ' DRUHPOKLADNY stays unchanged.
            If VsechnyPokladny.Count = 1 Then
                tatoEntita.DRUHPOKLADNY = VsechnyPokladny.OrderBy(Function(F) F.NAZEV).First.ID
            ElseIf VsechnyPokladny.Count > 1 Then
                tatoEntita.DRUHPOKLADNY = VsechnyPokladny.OrderBy(Function(F) F.NAZEV).First.ID
            End If
        Else
            Me.Text = "Úprava záznamu v pokladně"
            ' For existing records the column and person are locked, so the lookup only needs the
            ' one current person to display the name.
            cmbSloupec.Enabled = False
            cmbStravnik2.Enabled = False
            ' Column codes choose the person table: -1, -2, 1, 2, 4, 5 are clients, -3, 3, 6
            ' workers, 10 civilians; any other code has no person list.
            Select Case tatoEntita.SLOUPEC
                Case -1, -2, 1, 2, 4, 5
                    ' Klient
                    Dim kl = From k In myContext.KLIENTs Where If(k.ID = tatoEntita.STRAVNIK, False)
                    Dim lst = (From k In kl Select k.ID, k.PRAJM).ToList
                    PripojSearchLookUpEdit(cmbStravnik2, lst, bsData, "STRAVNIK", True, False, False, False)

                Case -3, 3, 6  ' Pracovník zaměstnanec+sluzby = DPP, závazky zaměstnancům apod.
                    ' Pracovnik
                    Dim lst = (From kk In VsichniKlicovi Where kk.Key = tatoEntita.STRAVNIK Select ID = kk.Key, PRAJM = kk.Value).ToList
                    PripojSearchLookUpEdit(cmbStravnik2, lst, bsData, "STRAVNIK", True, False, False, False)

                Case 10
                    ' Civilista
                    Dim kl = From k In myContext.CIVILISTAs Where If(k.ID = tatoEntita.STRAVNIK, False)
                    Dim lst = (From k In kl Select k.ID, k.PRAJM).ToList
                    PripojSearchLookUpEdit(cmbStravnik2, lst, bsData, "STRAVNIK", True, False, False, False)

                Case Else
                    ' jinak nemá smysl měnit nebo nastavovat číselník strávníků
                    cmbStravnik2.Properties.DataSource = Nothing
            End Select
        End If

        PripojCombo(cmbSloupec, VsechnyOperace, "key", "value", bsData, "SLOUPEC")
        PripojCombo(cmbPokladna, VsechnyPokladny.OrderBy(Function(F) F.NAZEV), "id", "nazev", bsData, "DRUHPOKLADNY")

        ' The data source is set after the combos are bound, so the bindings pick up the entity
        ' together with its defaults.
        bsData.DataSource = tatoEntita

        ' při zadání vlastní délky pro poznámku
        NastavMaxLength(Me)
    End Sub

    ''' <summary>
    ''' Any assignment to SLOUPEC, whether from the combo or from code, reloads the person list for
    ''' the new column.
    ''' </summary>
    Private Sub _tentoZaznam_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs)
        ' navázaná funkce při jakékoliv změně property entity
        If e.PropertyName = "SLOUPEC" Then PripojSearchLookUpEdit(cmbStravnik2, DirectCast(sender, POKLADNA).StravniciList, bsData, "STRAVNIK", True, False, False, False)
    End Sub

    Private Sub frmPokladna_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' kontrola oprávnění na pokladny
        Dim mozneSloupce = PravaNaPokladnu(myContext, "", False)
        ' kontrola, zda je pro uživstule nastavena pokladna
        If mozneSloupce <> "" Then
            If VsechnyPokladny.Count = 0 Then
                ChyboveHlaseni($"Vaše nastavená oprávnění na pokladnu ({mozneSloupce}) bohužel nevyhovují názvu ani jedné pokladny. " &
                               "Požadavek na zápis do pokladny nemůže být proveden. Požádejte prosím správce o rozšíření oprávnění.")
                Me.Close()
                ' bez oprávnění na pokladnu nemám co tady dělat
                Exit Sub
            End If
            ' Only stored records are checked; a new record takes its cash box from the filtered
            ' list.
            If Me.tatoEntita.ID > 0 AndAlso Not VsechnyPokladny.Contains(tatoEntita.DRUHPOKLADNYDRUHpokladny) Then
                ChyboveHlaseni($"Vaše nastavená oprávnění na pokladnu ({mozneSloupce}) bohužel  Požadavek na zápis do pokladny nemůže být proveden. " &
                               "Požádejte prosím správce o rozšíření oprávnění.")
                Me.Close()
            End If
        End If

    End Sub

    ''' <summary> připravy před uložením - kontroly a přepočty </summary>
    ''' <returns></returns>
    Protected Overrides Function prepareToSave() As Boolean
        Dim Nazev = NazevSloupce(tatoEntita.SLOUPEC.GetValueOrDefault)
        ' korekce záporných částek na vstupu - vynásobit *(-1)
        Dim kladna As Boolean? = tatoEntita.CASTKA > 0
        ' Outflow columns are kept negative. For example, 200 entered on "Jiný výdej" becomes
        ' -200, and -200 stays as it is. A missing amount makes kladna Nothing, which If treats as
        ' False, so nothing is flipped.
        Dim ZadatKladnou = {"Klient-obědy-vratka", "Klient-úkony-vratka", "Pracovník-vratka", "Odvod-banka apod.", "Jiný výdej"}.Contains(Nazev) And kladna
        ' naopak korekce záporných částek na výstupu - vynásobit *(-1)
        If ZadatKladnou Then tatoEntita.CASTKA *= -1
        ' konec korekce

        Me.Validate()
        ' EndEdit pushes any edit still pending in the bound editors into the entity before the
        ' values are copied below.
        bsData.EndEdit()
        ' vyvolání metod při změně hodnoty property

        ' Zapsat poslední nastavení uživatele
        myuserSettings.pokladna_Castka = tatoEntita.CASTKA
        If tatoEntita.DATUM.HasValue Then myuserSettings.pokladna_Datum = tatoEntita.DATUM
        myuserSettings.pokladna_Sloupec = tatoEntita.SLOUPEC
        myuserSettings.pokladna_Obdobi = tatoEntita.OBDOBI
        Return True
    End Function

    Private Sub frmHelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' F1 on this form opens the help topic for payment records.
        Napoveda("Evidence_plateb_za_uhrady")
    End Sub

End Class
