' Sets up an options form that opens as an MDI child of frmStart, and declares the controls the
' designer builds for it, from tab pages to radio buttons and text boxes. The constructor raises
' IsInitializing only while InitializeComponent builds these controls, then attaches the form to
' frmStart and shows that parent. Dispose releases the designer's component container before the
' base form is disposed. A few state fields start in a fixed state: loading begins True, and both
' row handles begin at -1.
Option Explicit On
Option Strict On

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports SinKien.IBAN4Net
Imports PELVALIX.Common

Imports Microsoft.VisualBasic.Strings
Imports System.Data.SqlClient


Partial Friend Class frmMoznosti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts True when the form is created, and nothing in this file sets it back.
    ''' </summary>
    Dim loading As Boolean = True

    ''' <summary>
    ''' Public so that code outside the form can set it; it defaults to False.
    ''' </summary>
    Public ignoreMostRecentTab As Boolean = False


    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New

        ' IsInitializing is True only while InitializeComponent runs, so code that checks it
        ' during control setup can tell designer-driven changes from later ones.
        IsInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitializing = False
        ' MdiParent is set only after InitializeComponent has run, and WinForms throws if frmStart
        ' is not an MDI container. Calling frmStart.Show afterwards makes the parent visible along
        ' with this child.
        Me.MdiParent = frmStart
        frmStart.Show()

    End Sub

    ''' <summary>
    ''' Both handles start at -1 and keep that value until other code in the class assigns them.
    ''' </summary>
    Private StartRowHandle As Integer = -1
    Private CurrentRowHandle As Integer = -1

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' components stays Nothing when the designer created no non-visual components, so this
            ' check avoids a NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs whether Disposing is True (an explicit Dispose call) or False (the
        ' finalizer path).
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer

    Public WithEvents _cmdMoznosti_3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each control field is WithEvents so that Handles clauses can bind event handlers to it, and
    ''' Public so that other forms can reach it.
    ''' </summary>
    Public WithEvents _cmdMoznosti_2 As System.Windows.Forms.Button
    Public WithEvents _cmdMoznosti_1 As System.Windows.Forms.Button
    Public WithEvents _cmdMoznosti_0 As System.Windows.Forms.Button
    Public WithEvents txtALeft As System.Windows.Forms.TextBox
    Public WithEvents txtATop As System.Windows.Forms.TextBox
    Public WithEvents lblLevyOkraj As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents optCislovaniSlozenek0 As System.Windows.Forms.RadioButton
    Public WithEvents optCislovaniSlozenek1 As System.Windows.Forms.RadioButton
    Public WithEvents txtCislovaniSlozenekVs As System.Windows.Forms.TextBox
    Public WithEvents chkUseSSSlozenky As System.Windows.Forms.CheckBox
    Public WithEvents txtCislovaniSlozenekSS As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Frame17 As System.Windows.Forms.GroupBox
    Public WithEvents tabSlozenky As System.Windows.Forms.TabPage
    Public WithEvents tabObedy As System.Windows.Forms.TabPage
    Public WithEvents cmdSablony As System.Windows.Forms.Button
    Public WithEvents optSablonaNikdy As System.Windows.Forms.RadioButton
    Public WithEvents optSablonaVzdy As System.Windows.Forms.RadioButton
    Public WithEvents optSablonaKdyzNedostupna As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdMore As System.Windows.Forms.Button
    Public WithEvents lblRozhodnutiSeNyni As System.Windows.Forms.Label
    Public WithEvents fraRozhodnuti As System.Windows.Forms.GroupBox
    Public WithEvents txtCisloSetreni As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents fraSetreni As System.Windows.Forms.GroupBox
    Public WithEvents tabSetreniASmlouvy As System.Windows.Forms.TabPage
    Public WithEvents txtPodpora As System.Windows.Forms.TextBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents fraTisk As System.Windows.Forms.GroupBox
    Public WithEvents tabPodpora As System.Windows.Forms.TabPage
    Public WithEvents optPocitacMistni As System.Windows.Forms.RadioButton
    Public WithEvents optPocitacPokladna As System.Windows.Forms.RadioButton
    Public WithEvents optPocitacMistniSObedy As System.Windows.Forms.RadioButton
    Public WithEvents optPocitacObedy As System.Windows.Forms.RadioButton
    Public WithEvents optPocitacCentralni As System.Windows.Forms.RadioButton
    Public WithEvents _lblPopis_0 As System.Windows.Forms.Label
    Public WithEvents _lblPopis_5 As System.Windows.Forms.Label
    Public WithEvents _lblPopis_1 As System.Windows.Forms.Label
    Public WithEvents _lblPopis_2 As System.Windows.Forms.Label
    Public WithEvents _lblPopis_3 As System.Windows.Forms.Label
    Public WithEvents tabPC As System.Windows.Forms.TabPage
    Public WithEvents optCislovaniStvrzenek0 As System.Windows.Forms.RadioButton
    Public WithEvents optCislovaniStvrzenek1 As System.Windows.Forms.RadioButton
    Public WithEvents txtCislovaniStvrzenekVS As System.Windows.Forms.TextBox
    Public WithEvents chkUseSS As System.Windows.Forms.CheckBox
    Public WithEvents txtCislovaniStvrzenekSS As System.Windows.Forms.TextBox
    Public WithEvents lblCislovaniLegenda As System.Windows.Forms.Label
    Public WithEvents fraCislovaniStvrzenek As System.Windows.Forms.GroupBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents tabStvrzenky As System.Windows.Forms.TabPage
    Public WithEvents tabOffice As System.Windows.Forms.TabPage
    ''' <summary>
    ''' tabMoznosti is the only TabControl declared here, and each tab page has its own TabPage
    ''' field above.
    ''' </summary>
    Public WithEvents tabMoznosti As System.Windows.Forms.TabControl
    Public WithEvents Image2 As System.Windows.Forms.PictureBox

End Class
