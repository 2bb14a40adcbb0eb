' Declares the shared state of a client edit form: a second binding source, a set of 16x16 status
' bitmaps and a tooltip created once per form instance, then the constructor, the Dispose override
' and the control fields. The constructor raises IsInitializing only around InitializeComponent,
' then attaches the form to frmStart as its MDI parent and shows that parent. Dispose releases the
' component container before passing control to the base class.
Imports PELVALIX.TextLibrary
Imports PELVALIX.Library
Imports DevExpress.XtraGauges.Core.Base

Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Linq.Expressions
Imports System.Web

Partial Class frmKlient
    Inherits frmBasicEdit


    ''' <summary>
    ''' A BindingSource separate from bsKlient, created with each form instance and given no data
    ''' source at this point.
    ''' </summary>
    Dim bsObedove As New BindingSource
    ''' <summary>
    ''' Each bitmap is looked up by resource name when the form is built. GetObject returns Object,
    ''' so the assignment relies on implicit conversion, and a name that is not found yields Nothing
    ''' rather than an exception.
    ''' </summary>
    Dim bmpSpojeni As Bitmap = My.Resources.ResourceManager.GetObject("disconnect16x16")
    Dim bmpKrizek As Bitmap = My.Resources.ResourceManager.GetObject("odznacit16x16")
    Dim bmpFajfkaModra As Bitmap = My.Resources.ResourceManager.GetObject("allowed16x16")
    Dim bmpOk As Bitmap = My.Resources.ResourceManager.GetObject("oznacit16x16")
    Dim bmpVystraha As Bitmap = My.Resources.ResourceManager.GetObject("bullet_error")
    Dim bmpVoid As Bitmap = My.Resources.ResourceManager.GetObject("void16x16")
    ''' <summary>
    ''' Field initializers run right after the base constructor call, so this tooltip already exists
    ''' when InitializeComponent runs.
    ''' </summary>
    Dim toolTip As New Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' The flag is True only while InitializeComponent runs. Code that reads it while the
        ' controls are being set up can therefore tell designer setup apart from later edits.
        IsInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        IsInitializing = False
        ' Assigning MdiParent makes this form a child window of frmStart. WinForms throws if the
        ' target form is not an MDI container.
        Me.MdiParent = frmStart
        ' The parent is shown after the child is attached, so the child has a visible container to
        ' appear in.
        frmStart.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' AndAlso short-circuits, so a null container is never touched. Components are released
        ' only on an explicit Dispose, not during finalization.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed last, after this form's own components.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets handlers anywhere in this class subscribe with Handles clauses. Because the
    ''' fields are Public, the controls can also be reached from outside the form.
    ''' </summary>
    Public WithEvents bsKlient As System.Windows.Forms.BindingSource

    Public WithEvents fraOsobni As System.Windows.Forms.GroupBox
    Public WithEvents fraDvojice As System.Windows.Forms.GroupBox
    Public WithEvents tabUdaje As DevExpress.XtraTab.XtraTabPage
    Public WithEvents chkPrerusit As System.Windows.Forms.CheckBox
    Public WithEvents cmdPece As DevExpress.XtraEditors.SimpleButton
    Public WithEvents UpDownMesicPece As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownRokPece As System.Windows.Forms.NumericUpDown
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents lblAha As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents fraPece As System.Windows.Forms.GroupBox
    Public WithEvents cmdNovyUkon As DevExpress.XtraEditors.SimpleButton
    Public WithEvents cmdOtevritUkon As DevExpress.XtraEditors.SimpleButton
    Public WithEvents cmdOdstranitUkon As DevExpress.XtraEditors.SimpleButton
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents tabUkony As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Typed as NullableCombo, unlike cmbPohyb, dbcDonor and cmbUkon, which are plain ComboBoxes.
    ''' </summary>
    Public WithEvents cmbSlozenka As NullableCombo
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents chkZadvermi As System.Windows.Forms.CheckBox
    Public WithEvents cmbKlic As NullableCombo
    Public WithEvents txtKlic As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents fraKlic As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents chkBezmocnost As System.Windows.Forms.CheckBox
    Public WithEvents cmbPohyb As System.Windows.Forms.ComboBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents txtTellekare As System.Windows.Forms.TextBox
    Public WithEvents lblJmenoLekare As System.Windows.Forms.Label
    Public WithEvents lblTelefonLekare As System.Windows.Forms.Label
    Public WithEvents fraLekar As System.Windows.Forms.GroupBox
    Public WithEvents Text22 As System.Windows.Forms.TextBox
    Public WithEvents fraDiagnoza As System.Windows.Forms.GroupBox
    Public WithEvents fraZTP As System.Windows.Forms.GroupBox
    Public WithEvents cmbDieta As NullableCombo
    Public WithEvents lblTypDiety As System.Windows.Forms.Label
    Public WithEvents frmDieta As System.Windows.Forms.GroupBox
    Public WithEvents tabUvodniSetreni As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The numbered Kontrola and Kontakt buttons are separate fields, not a control array. Code
    ''' that treats them as a group must refer to each one by name.
    ''' </summary>
    Public WithEvents _cmdKontrola_3 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdKontrola_2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdKontrola_1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdKontrola_0 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents tabKontroly As DevExpress.XtraTab.XtraTabPage
    Public WithEvents _cmdKontakt_0 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdKontakt_1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdKontakt_2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents tabKontakty As DevExpress.XtraTab.XtraTabPage
    Public WithEvents dbcDonor As System.Windows.Forms.ComboBox
    Public WithEvents cmdDonor As DevExpress.XtraEditors.SimpleButton
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents cmbUkon As System.Windows.Forms.ComboBox
    Public WithEvents cmdPrihlasit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents upDownMesic As System.Windows.Forms.NumericUpDown
End Class
