' Declares the controls and private state of a Windows Forms form that mixes standard WinForms
' controls with DevExpress editors, a DevExpress grid view and a track bar. The class is Partial
' and carries the DesignerGenerated attribute, so these fields are joined with the other parts of
' the same class at compile time. Each control field declared WithEvents lets Handles clauses in
' the class bind event handlers to it. Assigning a new instance to such a field moves those
' handlers to that instance.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraSplashScreen
Imports Newtonsoft

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmMoznosti
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared Public, yet the enclosing class is Friend, so it is still reachable only inside
    ''' this assembly. Because it lacks WithEvents, its events cannot be bound through Handles
    ''' clauses.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A GridView shows data only once it is assigned as a view of a GridControl. WithEvents lets
    ''' the class handle its row and cell events.
    ''' </summary>
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' The track bar's Value is always a whole number between its Minimum and Maximum properties.
    ''' </summary>
    Friend WithEvents trbPruhlednost As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents picSudyRadek As System.Windows.Forms.PictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents picLichyRadek As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents picAktivniRadek As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents picOznacenyRadek As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents picBarvaPozadiTab As System.Windows.Forms.PictureBox
    Friend WithEvents lblBarva As System.Windows.Forms.Label
    ''' <summary>
    ''' The identifier contains a non-ASCII letter, which Visual Basic accepts. Renaming it means
    ''' changing every Handles clause and designer line that uses this name.
    ''' </summary>
    Friend WithEvents tabOstatní As System.Windows.Forms.TabPage
    Friend WithEvents lblServisniModul As System.Windows.Forms.Label
    Friend WithEvents btnServisniModul As System.Windows.Forms.Button
    Friend WithEvents cmbFakturaPrijemceID As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents chkNovyFormatHodinStvrzenka As System.Windows.Forms.CheckBox
    Friend WithEvents chkNovyFormatHodinFaktura As System.Windows.Forms.CheckBox
    Friend WithEvents grpIsDoc As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDNazev As System.Windows.Forms.TextBox
    Friend WithEvents txtDPSC As System.Windows.Forms.TextBox
    Friend WithEvents txtDMesto As System.Windows.Forms.TextBox
    Friend WithEvents txtDUlice As System.Windows.Forms.TextBox
    Friend WithEvents txtDICO As System.Windows.Forms.TextBox
    Friend WithEvents txtDucet As System.Windows.Forms.TextBox
    Friend WithEvents lblFucet As System.Windows.Forms.Label
    Friend WithEvents lblNadpisStvrzenkyPriklad As System.Windows.Forms.Label
    Friend WithEvents lblNadpisStvrzenky As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblNadpisStvrzenkyObedy As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Unlike the CheckBox fields above, this is a DevExpress CheckEdit, whose state is read
    ''' through Checked or EditValue. Code that treats all the check controls alike must handle both
    ''' types.
    ''' </summary>
    Friend WithEvents chkMPSVZamestnanciPomery As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnIBAN As System.Windows.Forms.Button
    Friend WithEvents cmbDlazdiceTrzby As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons clear each other automatically only when they share one parent container. If
    ''' these two sit in different containers, both can be checked at once.
    ''' </summary>
    Friend WithEvents optThunderbird As System.Windows.Forms.RadioButton
    Friend WithEvents optOutlook As System.Windows.Forms.RadioButton
    Friend WithEvents picOutlook As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtThunderbird As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailText As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblEmailTextInfo As System.Windows.Forms.Label
    Friend WithEvents txtEmailPredmet As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents chkGoogleMaps As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOpenStreetMap As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMapyCz As DevExpress.XtraEditors.CheckEdit

    Private IsInitializing As Boolean

    Private myContext As DDataContext
    Private myConfig As clsKonfigurace
    Private myUserSettings As clsKonfiguraceUser
    ''' <summary>
    ''' Typed as Object, so it can hold any value, and readers must cast it to the type they expect.
    ''' Like the three fields above it, it is Nothing until assigned.
    ''' </summary>
    Private tabulkaData As Object

#Region "DragDropVNOTediDenPox"
#End Region

End Class
