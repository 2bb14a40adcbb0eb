' Edit form for one UKONY record, a task attached to a decision (ROZHODNUTI). The ID property must
' be set before the form loads, because Load reads tatoEntita at once. Load fills the frequency
' combo, attaches the task and caregiver pickers to bsData, and maps the stored ZAKOLIK back to a
' frequency choice. Shown attaches the decision from RozhodnutiID. Choosing a task copies its
' price, unit, subsidy and time, while choosing a frequency writes KOLIKRAT, ZAKOLIK,
' JENSOUCTYZAMESIC and the day flags; IsInitializing keeps the frequency handler quiet while its
' list is rebuilt.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

Friend Class frmUkony
    Inherits frmBasicEdit
    Implements IEditForm

#Region " Windows Form Designer generated code "
	''' <summary>
	''' IsInitializing stays True during InitializeComponent so that SelectedValueChanged raised by
	''' the designer code does not write into tatoEntita, which is still Nothing then.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		IsInitializing = True
		InitializeComponent()
		IsInitializing = False
	End Sub
#End Region

    Private IsInitializing As Boolean

	''' <summary>
	''' Each set opens a new context with GetContext(True); 0 creates a blank UKONY, any other value
	''' loads that record into the new context. The getter gives 0 while no entity exists.
	''' </summary>
	Public Overrides Property ID() As Integer Implements IEditForm.ID
		Set(ByVal Value As Integer)
            myContext = GetContext(True)
			If Value = 0 Then
                tatoEntita = New UKONY()
            Else
                tatoEntita = FindByID(Of UKONY)(Value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then Return 0
            Return tatoEntita.ID
        End Get
    End Property


    Private tatoEntita As UKONY
    Public RozhodnutiID As Integer
    Private bsCetnosti As New BindingSource
    ''' <summary>
    ''' Frequency codes 1 to 5 with their captions; Load maps ZAKOLIK 0, 28, 1, 7 and -1 onto codes
    ''' 1, 2, 3, 4 and 5.
    ''' </summary>
    Private cetnosti As New Dictionary(Of Integer, String)

    Private Sub frmUkony_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'naplnění četností
        IsInitializing = True
        cetnosti.Add(5, "Zadávat v kalendáři a upřesnit dny")
        cetnosti.Add(4, "Zadávat v kalendáři a předpokládat ve všední dny")
        cetnosti.Add(3, "Zadávat v kalendáři a předpokládat denně")
        cetnosti.Add(2, "x krát měsíčně")
        cetnosti.Add(1, "Podle potřeby")

        ' The list holds KeyValuePair items, so "value" and "key" pick their Value and Key
        ' properties; SelectedIndex -1 leaves nothing chosen.
        bsCetnosti.DataSource = cetnosti
        cmbCetnostJak.DataSource = bsCetnosti
        cmbCetnostJak.DisplayMember = "value"
        cmbCetnostJak.ValueMember = "key"
        cmbCetnostJak.SelectedIndex = -1
        IsInitializing = False

        ' A new record picks from the CreateUkonyAktualni lists, a saved one from
        ' CreateUkonyDictionary, and the saved one's task is then made read-only below.
        If tatoEntita.ID = 0 Then
            PripojComboImage(cmbUkon2, CreateUkonyAktualniDictionary(myContext), bsData, NameOf(tatoEntita.UKON), CreateUkonyAktualniImageList(myContext), True)
        Else
            PripojComboImage(cmbUkon2, CreateUkonyDictionary(myContext, False), bsData, NameOf(tatoEntita.UKON), CreateUkonyImageList(myContext, False), True)
        End If


        PripojSearchLookUpEditImageRIP(cmbVychoziPecovatelka2, VsechnyPecovatelkyList, bsData, NameOf(tatoEntita.VYCHOZI_PECOVATELKA), True, False, False, False)

        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)

        If tatoEntita.ID <> 0 Then
            cmbUkon2.Properties.ReadOnly = True
        End If

        Dim tentoUkon As UKON = tatoEntita.UKONUKON

        ' With no decision attached yet, as for a new record before Shown runs, the title keeps
        ' its designer text.
        If Not IsNothing(tatoEntita.ROZHODNUTIROZHODNUTI) Then
            If IsNothing(tatoEntita.ROZHODNUTIROZHODNUTI.KLIENTKLIENT) Then
                Me.Text = "Zadání / úprava úkonu"
            Else
                Me.Text = NTS(tatoEntita.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.PRAJM) & " / smlouva " & NTS(tatoEntita.ROZHODNUTIROZHODNUTI.CJEDNACI) & " - editace úkonu"
            End If
        End If

        ' Subscribed only after binding, so the initial fill does not copy task defaults over
        ' stored values.
        AddHandler tatoEntita.PropertyChanged, AddressOf _tytoUkony_PropertyChanged
        
        ' With no task chosen, the frequency combo stays empty until a task is picked.
        If Not tentoUkon Is Nothing Then
            'Cenu pro jeden oběd prodělám jako pro ostatní záležitosti
            If tentoUkon.OBEDOVY Then
                IsInitializing = True
                ' A lunch task offers only the calendar entries (keys 3 to 5), not "as needed" or
                ' "x times a month". A list: Mono's BindingSource resets the enumerator of what it
                ' is given, which a query's doesn't allow.
                bsCetnosti.DataSource = cetnosti.Where(Function(k) k.Key >= 3).Select(Function(c) c).ToList()
                IsInitializing = False
                txtCenaObeda.Visible = True
                lblCenaObeda.Visible = True
                lblCenaObedaKc.Visible = True
                ' Only a new record takes the task's default lunch price; a saved one keeps its
                ' own.
                If tatoEntita.ID = 0 Then
                    tatoEntita.CENAOBEDA = tentoUkon.CENAOBEDA
                End If

            Else
                txtCenaObeda.Visible = False
                lblCenaObeda.Visible = False
                lblCenaObedaKc.Visible = False
            End If

            ' Example: ZAKOLIK 7 selects code 4, weekdays. A value outside the five cases leaves
            ' the selection unchanged.
            Select Case tatoEntita.ZAKOLIK
                Case = 0
                    cmbCetnostJak.SelectedValue = 1
                Case = 28
                    cmbCetnostJak.SelectedValue = 2
                Case = 1
                    cmbCetnostJak.SelectedValue = 3
                Case = 7
                    cmbCetnostJak.SelectedValue = 4
                Case = -1
                    cmbCetnostJak.SelectedValue = 5
            End Select
            ' Re-applies the chosen code by hand, which rewrites KOLIKRAT, ZAKOLIK and the day
            ' flags from that code; for code 3 all seven flags become True.
            cmbCetnostJak_SelectedValueChanged(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Runs after Load. For a new record the caller sets RozhodnutiID, and the client's own
    ''' caregiver becomes the default.
    ''' </summary>
    Private Sub frmUkony_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If tatoEntita.ROZHODNUTIROZHODNUTI Is Nothing And RozhodnutiID > 0 Then
            tatoEntita.ROZHODNUTIROZHODNUTI = FindByID(Of ROZHODNUTI)(RozhodnutiID, myContext)
            If tatoEntita.ID = 0 AndAlso Not IsNothing(tatoEntita.ROZHODNUTIROZHODNUTI.KLIENTKLIENT) Then
                tatoEntita.VYCHOZI_PECOVATELKA = tatoEntita.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.PECOVATELKA
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reacts only to a change of UKON. FindUkon loads the task, whose values then overwrite price,
    ''' unit, subsidy and time on the entity.
    ''' </summary>
    Private Sub _tytoUkony_PropertyChanged(sender As Object, e As PropertyChangedEventArgs)
        Dim tentoUkon As UKON

        Select Case e.PropertyName
            Case NameOf(tatoEntita.UKON)
                tentoUkon = FindUkon(tatoEntita.UKON, myContext)

                'cena pro jeden oběd prodělám na obědy jako pro ostatní záležitosti
                If tentoUkon.OBEDOVY Then
                    IsInitializing = True
                    bsCetnosti.DataSource = cetnosti.Where(Function(c) c.Key >= 3).Select(Function(c) c).ToList()
                    IsInitializing = False
                    ' The shortened list is bound without a selection change being handled, so the
                    ' current choice is applied here explicitly.
                    cmbCetnostJak_SelectedValueChanged(Nothing, Nothing)
                    txtCenaObeda.Visible = True
                    lblCenaObeda.Visible = True
                    lblCenaObedaKc.Visible = True
                    tatoEntita.CENAOBEDA = tentoUkon.CENAOBEDA

                Else
                    IsInitializing = True
                    bsCetnosti.DataSource = cetnosti
                    IsInitializing = False
                    ' Index 0 is the first entry of the full list, code 5 as the entries were
                    ' added from 5 down to 1.
                    cmbCetnostJak.SelectedIndex = 0
                    cmbCetnostJak_SelectedValueChanged(Nothing, Nothing)
                    txtCenaObeda.Visible = False
                    lblCenaObeda.Visible = False
                    lblCenaObedaKc.Visible = False

                End If
                tatoEntita.CENA = tentoUkon.BEZNACENA
                lblJednotka.Text = tentoUkon.JEDNOTKA
                tatoEntita.DOTACE = tentoUkon.DOTACE
                tatoEntita.CAS = tentoUkon.CAS
                ' Mono shows values set in code in the bound boxes only when the list is reset.
                bsData.ResetBindings(False)
        End Select
    End Sub

	''' <summary>
	''' Ignored while IsInitializing is True. Code 1 zeroes both counts, and codes 1 and 2 keep only
	''' monthly sums. Code 2 sets ZAKOLIK 28 and takes KOLIKRAT from txtKolikrat. Code 3 is 1 per 1
	''' day on all seven flags, and code 4 is 5 per 7 with flags _1 to _5 set and _6 and _7 cleared.
	''' Code 5 sets ZAKOLIK -1 and leaves the days to fraMaska.
	''' </summary>
	Private Sub cmbCetnostJak_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbCetnostJak.SelectedValueChanged
        If Not IsInitializing Then
            Select Case cmbCetnostJak.SelectedValue
                Case Is = 1
                    lblKolikrat.Visible = False
                    txtKolikrat.Visible = False
                    fraMaska.Visible = False
                    tatoEntita.KOLIKRAT = 0
                    tatoEntita.ZAKOLIK = 0
                    tatoEntita.JENSOUCTYZAMESIC = True
                Case = 2
                    lblKolikrat.Visible = True
                    txtKolikrat.Visible = True
                    fraMaska.Visible = False

                    tatoEntita.ZAKOLIK = 28
                    tatoEntita.JENSOUCTYZAMESIC = True
                Case = 3
                    lblKolikrat.Visible = False
                    txtKolikrat.Visible = False
                    fraMaska.Visible = False

                    tatoEntita.KOLIKRAT = 1
                    tatoEntita.ZAKOLIK = 1
                    tatoEntita.JENSOUCTYZAMESIC = False

                    tatoEntita._1 = True
                    tatoEntita._2 = True
                    tatoEntita._3 = True
                    tatoEntita._4 = True
                    tatoEntita._5 = True
                    tatoEntita._6 = True
                    tatoEntita._7 = True
                Case = 4
                    lblKolikrat.Visible = False
                    txtKolikrat.Visible = False
                    fraMaska.Visible = False

                    tatoEntita.KOLIKRAT = 5
                    tatoEntita.ZAKOLIK = 7
                    tatoEntita.JENSOUCTYZAMESIC = False

                    tatoEntita._1 = True
                    tatoEntita._2 = True
                    tatoEntita._3 = True
                    tatoEntita._4 = True
                    tatoEntita._5 = True
                    tatoEntita._6 = False
                    tatoEntita._7 = False
                Case = 5
                    lblKolikrat.Visible = False
                    txtKolikrat.Visible = False
                    fraMaska.Visible = True

                    tatoEntita.ZAKOLIK = -1
                    tatoEntita.JENSOUCTYZAMESIC = False
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Validate commits the focused editor's pending value, and EndEdit pushes bsData edits into
    ''' tatoEntita; it returns True in every case, so nothing here blocks the save.
    ''' </summary>
    Protected Overrides Function prepareToSave() As Boolean
        Validate()
        bsData.EndEdit()

        Return True
	End Function

	''' <summary>
	''' F1 opens the help topic named below.
	''' </summary>
	Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
		Napoveda("Pridani_nove_smlouvy")
	End Sub

End Class
