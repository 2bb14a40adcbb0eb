' Declares the controls of the frmPracovnik edit form and handles its construction and disposal.
' Each control is held in a WithEvents field, so the class can bind handlers to its events with
' Handles clauses. The constructor builds the controls through InitializeComponent, clears
' IsInitializing, then attaches the form to My.Forms.frmStart as its MDI parent and shows that
' parent. Dispose releases the components container only on an explicit dispose, and always passes
' control on to the base form.
Imports VB = Microsoft.VisualBasic

Imports System.Collections.Generic
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data.Filtering

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Friend Class frmPracovnik
    Inherits PELVALIX.frmBasicEdit
    Implements IEditForm

    'Required by the Windows Form Designer

    Public WithEvents RC As System.Windows.Forms.TextBox
    Public WithEvents cmbStav As System.Windows.Forms.ComboBox
    Public WithEvents txtDatNar As System.Windows.Forms.TextBox
    Public WithEvents Text10 As System.Windows.Forms.TextBox
    Public WithEvents txtZdravi As System.Windows.Forms.TextBox
    Public WithEvents tpPTelefon As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents tpTelefon As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents fraTrvale As System.Windows.Forms.GroupBox
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents txtStatniPrislusnost As System.Windows.Forms.TextBox
    Public WithEvents txtNarodnost As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These two fields use the project's FirstCapitalTextBox type instead of the plain WinForms
    ''' TextBox used by the other text fields.
    ''' </summary>
    Public WithEvents txtJmeno As PELVALIX.FirstCapitalTextBox
    Public WithEvents txtPrijmeni As PELVALIX.FirstCapitalTextBox
    Public WithEvents Text9 As System.Windows.Forms.TextBox
    Public WithEvents lblTitul As System.Windows.Forms.Label
    Public WithEvents lblZdravi As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblStatniPrislusnost As System.Windows.Forms.Label
    Public WithEvents lblNarodnost As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblNarozenV As System.Windows.Forms.Label
    Public WithEvents lblRodinnyStav As System.Windows.Forms.Label
    Public WithEvents fraOsobni As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Tab pages and buttons come from DevExpress XtraTab and XtraEditors, while text fields,
    ''' labels and group boxes are standard WinForms controls.
    ''' </summary>
    Public WithEvents tabUdaje As DevExpress.XtraTab.XtraTabPage
    Public WithEvents cmdKarieraNova As DevExpress.XtraEditors.SimpleButton
    Public WithEvents cmdKarieraOtevrit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents cmdKarieraOdstranit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents tabKariera As DevExpress.XtraTab.XtraTabPage
    Public WithEvents fraSkoly As System.Windows.Forms.GroupBox
    Public WithEvents txtJineJazyky As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numeric suffixes form zero-based, index-ordered sets of check boxes: three in the
    ''' _chkJazyky group and six in the _chkRP group below.
    ''' </summary>
    Public WithEvents _chkJazyky_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkJazyky_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkJazyky_0 As System.Windows.Forms.CheckBox
    Public WithEvents lblJineJazyky As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _chkRP_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chkRP_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chkRP_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkRP_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkRP_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkRP_0 As System.Windows.Forms.CheckBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents tabVzdelani As DevExpress.XtraTab.XtraTabPage
    Public WithEvents tabBOZP As DevExpress.XtraTab.XtraTabPage
    Public WithEvents fraDeti As System.Windows.Forms.GroupBox
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents fraPartner As System.Windows.Forms.GroupBox
    Public WithEvents Text8 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents fraKontakt As System.Windows.Forms.GroupBox
    Public WithEvents tabRodina As DevExpress.XtraTab.XtraTabPage
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents fraUpresnit As System.Windows.Forms.GroupBox
    Public WithEvents chkMaObedy As System.Windows.Forms.CheckBox
    Public WithEvents Text16 As System.Windows.Forms.TextBox
    Public WithEvents Text15 As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents fraCeny As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Starts as True, so it already holds that value while InitializeComponent runs; any code
    ''' reading it during that call sees the form as still under construction, and it turns False
    ''' only once all controls exist.
    ''' </summary>
    Private IsInitializing As Boolean = True

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base frmBasicEdit constructor runs first, before any control of this form is
        ' created.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        IsInitializing = False
        ' My.Forms.frmStart is the default instance and is created on first access if none exists.
        ' Assigning it as MdiParent requires it to be an MDI container, or WinForms throws an
        ' ArgumentException. This form itself is not shown here, so the caller must still call
        ' Show.
        Me.MdiParent = My.Forms.frmStart
        ' Showing the parent makes the MDI container visible so the child has a frame to appear
        ' in.
        My.Forms.frmStart.Show()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True for an explicit Dispose call and False when run from the finalizer;
        ' managed components are released only in the first case, since in the second they may
        ' already have been finalized.
        If Disposing Then
            ' Skips the call when components was never assigned, avoiding a
            ' NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Runs in both cases so frmBasicEdit and the base Form can release their own resources.
        MyBase.Dispose(Disposing)
    End Sub

End Class
