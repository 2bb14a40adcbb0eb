' Edit form for one KARIERA record, bound to bsData. Setting ID opens a context into myContext and
' either creates a new entity or loads an existing one, so ID must be set before the form loads.
' Load then fills the lookup combos from that context and binds the entity. Shown attaches the
' worker from Pracovnik if needed and sets the title. prepareToSave pushes pending control edits
' into the entity.
Partial Friend Class frmKarieraEdit
    Inherits frmBasicEdit
    Implements IEditForm

    ''' <summary>
    ''' Set True only while InitializeComponent runs in the constructor.
    ''' </summary>
    Private IsInitializing As Boolean
    Private tatoEntita As KARIERA = Nothing

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub

#Region " Vlastnosti formuláře "
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal Value As Integer)
            ' A context is fetched on every ID assignment, and Load later reads lookup lists from
            ' this same myContext.
            myContext = GetContext(True)
            ' An ID of 0 means a new, unsaved record, and the getter also returns 0 before any
            ' entity exists.
            If Value = 0 Then
                tatoEntita = New KARIERA
            Else
                tatoEntita = FindByID(Of KARIERA)(Value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property
    Private Sub frmKarieraEdit_Load(ByVal eventSender As System.Object, _
                                    ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Keys 0 to 2 are the values written to REZIM through cmbRezim.
        Dim RezimDictionary As New Generic.Dictionary(Of Byte, String)
        RezimDictionary.Add(0, "jednosměnný")
        RezimDictionary.Add(1, "dvousměnný")
        RezimDictionary.Add(2, "nepravidelny")
        PripojCombo(cmbPracoviste, VsechnaPracoviste, "ID", "NAZEV", bsData, "PRACOVISTE")
        PripojCombo(cmbFunkce, VsechnyFunkce, "ID", "NAZEV", bsData, "FUNKCE")
        PripojCombo(cmbRezim, RezimDictionary, "key", "value", bsData, "REZIM")
        PripojCombo(cmbFormaZENTETRO, CreatePracovniPomeryDictionary(myContext), "key", "value", bsData, "FORMA_ZENTETRO")
        ' The entity is bound only after every combo is attached to bsData.
        bsData.DataSource = tatoEntita
        bsPracovniPozice.DataSource = myContext.PRACOVNI_POZICEs.ToArray()
        NastavMaxLength(Me)
    End Sub
    Private Sub frmKarieraEdit_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The worker is filled in only when the entity has none and Pracovnik is positive. The
        ' title lines below need a worker by this point.
        If tatoEntita.PRACOVNIKPRACOVNIK Is Nothing And Pracovnik > 0 Then
            tatoEntita.PRACOVNIKPRACOVNIK = FindByID(Of PRACOVNIK)(Pracovnik, myContext)
        End If
        If tatoEntita.ID = 0 Then
            Text = tatoEntita.PRACOVNIKPRACOVNIK.PRAJM & " - nová kariéra"
        Else
            Text = tatoEntita.PRACOVNIKPRACOVNIK.PRAJM & " - úprava kariéry"
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate flushes the focused control's edit before EndEdit commits bsData into
        ' tatoEntita. Save is never refused here.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function
    Private Sub frmHelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub
#End Region


    ''' <summary>
    ''' Worker ID used on Shown to attach a worker to the record when it has none.
    ''' </summary>
    Public Pracovnik As Integer

    Private Sub cmbFormaZENTETRO_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbFormaZENTETRO.SelectedValueChanged
        ' Pokud SelectedValue je KeyValuePair<int, string> tak mi jde o kolekci obsahující ID 1, 3, 4
        ' (Sjednaný počet hod, Časově omezený počet hod, HPP) 
        If TypeOf cmbFormaZENTETRO.SelectedValue Is KeyValuePair(Of Integer, String) Then
            Dim kvp As KeyValuePair(Of Integer, String) = cmbFormaZENTETRO.SelectedValue
            ' These IDs need working hours, so the hours-per-year box is off and the ZENTETRO workload
            ' is on; any other form swaps them.
            If New Integer() {1, 3, 4}.Contains(kvp.Key) Then
                txtRozsah.Enabled = False
                nudUvazek.Enabled = True
            Else
                txtRozsah.Enabled = True
                nudUvazek.Enabled = False
            End If
        ElseIf TypeOf cmbFormaZENTETRO.SelectedValue Is Integer Then
            Dim selectedValue As Integer = cmbFormaZENTETRO.SelectedValue
            ' A plain integer value toggles both boxes the same way as above.
            If New Integer() {1, 3, 4}.Contains(selectedValue) Then
                txtRozsah.Enabled = False
                nudUvazek.Enabled = True
            Else
                txtRozsah.Enabled = True
                nudUvazek.Enabled = False
            End If
        End If
    End Sub
End Class
