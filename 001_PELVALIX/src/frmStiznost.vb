' Edits a single STIZNOST record. Setting ID opens a fresh context and either creates a new entity
' or loads an existing one. The Load handler reads that context and entity, so ID is set before
' the form loads. Load binds the combos and lookups to bsData and then points bsData at the
' entity. prepareToSave commits pending edits.
Imports PELVALIX.modul
Partial Public Class frmStiznost
    Implements IEditForm

    Private tatoEntita As STIZNOST = Nothing

    Public Sub New()
        InitializeComponent()
        AddHandler Me.QueryAccessibilityHelp, AddressOf frmStiznost_QueryAccessibilityHelp
    End Sub

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(ByVal Value As Integer)
            myContext = mod9.GetContext(True)
            ' Zero means a new record; any other value is looked up in the context that was just
            ' opened.
            If Value = 0 Then
                tatoEntita = New STIZNOST
            Else
                tatoEntita = FindByID(Of STIZNOST)(Value, myContext)
            End If
        End Set
        Get
            ' Reports 0 when nothing is loaded, which matches the setter's use of 0 for a new
            ' record.
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property

    Private Sub frmKontrolaEdit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim okrsky As Dictionary(Of Integer?, String) = mod9.VsechnyOkrsky.ToDictionary(Function(f) New Integer?(f.ID), Function(f) f.NAZEV)
        ' A blank entry under key 0 lets the district stay empty; comboboxParse turns that 0 into
        ' Nothing when writing OKRSEK.
        okrsky.Add(0, " ")
        mod9.PripojCombo(Me.cmbOkrsek, okrsky, "key", "value", Me.bsData, "OKRSEK")
        AddHandler Me.cmbOkrsek.DataBindings(0).Parse, AddressOf comboboxParse
        mod9.PripojCombo(Me.cmbTyp, modul.CreateStiznostiTypyDictionary(myContext, False), "key", "value", bsData, "TYP")

        modDevExpress.PripojSearchLookUpEditImageRIP(Me.cmbStiznostPrijal, modul.CreatePracovniciCombo(), bsData, "STIZNOSTPRIJAL", True, False, False, False)
        modDevExpress.PripojSearchLookUpEditImageRIP(Me.cmbStiznostVyrizuje, modul.CreatePracovniciCombo(), bsData, "VYRIZUJE", True, False, False, False)
        mod9.PripojCombo(Me.cmbObeznamen, myContext.VwZPUSOBOBEZNAMENISTEZOVATELEs, "NAZEV", "NAZEV", bsData, "ZPUSOBOBEZNAMENISTEZOVATELE")

        ' The data source is assigned only after every control is bound to bsData.
        Me.bsData.DataSource = tatoEntita
        mod9.NastavMaxLength(Me)

    End Sub

    Private Sub comboboxParse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' For example, picking the blank item gives 0, which is stored as Nothing; any real
        ' district ID passes through unchanged.
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean

        ' Validate pushes the focused control's value into its binding so that EndEdit commits it;
        ' the method always returns True.
        Me.Validate()
        bsData.EndEdit()

        Return True
    End Function


    Private Sub frmHelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        napoveda("Evidence_stinosti")
    End Sub

    ''' <summary>
    ''' Accessibility clients get the same help topic as F1.
    ''' </summary>
    Private Sub frmStiznost_QueryAccessibilityHelp(sender As Object, e As QueryAccessibilityHelpEventArgs)
        e.HelpKeyword = "Evidence_stinosti.html"
        e.HelpString = "Evidence stížností"
    End Sub
End Class
