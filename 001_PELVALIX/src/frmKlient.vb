' Declares the controls and state for the edit form of a KLIENT record; the form inherits
' frmBasicEdit and implements IEditForm. The controls are Friend WithEvents fields, so Handles
' clauses can bind to their events. They include menu items, several DevExpress grids (each paired
' with its own GridView), lookup and combo editors, address, photo and GDPR panels, and an
' ErrorProvider. The remaining fields hold per-form state: the edited KLIENT entity, partner
' fields, configuration objects, address-validation state and helper objects.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports PELVALIX.KontrolaOdbery

''' <summary>
''' Editační formulář pro záznam z tabulky KLIENT
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmKlient
    Inherits frmBasicEdit
    Implements IEditForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the controls below, this is Public and has no WithEvents, so no Handles clause can
    ''' bind to its events; because the class is Friend, it still cannot be reached outside this
    ''' assembly.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents JakoPřečtenéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JakoNepřečtenéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DůležitéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NedůležitéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KopírovatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SmazatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' grdSmlovy is paired with grdSmlouvyView, and the same control-plus-view pairing repeats for
    ''' grdIPP, grdDokumenty, grdZapujcky and grdZamky; in DevExpress, row and focus events come
    ''' from the view field, not from the GridControl.
    ''' </summary>
    Friend WithEvents grdSmlovy As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdSmlouvyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabUdajeDalsi As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblSkupiny As System.Windows.Forms.Label
    Friend WithEvents cmbSkupina2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkupina1 As System.Windows.Forms.ComboBox
    Friend WithEvents tabGDPR As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GdprPanel As GDPRPanel
    Friend WithEvents cmbPecovatelka As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbKlicovy As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbMuzZena As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbOkrsek2 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbPojistovna2 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents btnORPZobrazit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnORP2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnORP1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FotografiePanel1 As FotografiePanel
    Friend WithEvents grdIPP As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdIPPView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdDokumenty As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdDokumentyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdZapujcky As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdZapujckyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmbTrasaNe2 As NullableImageComboBoxEdit
    Friend WithEvents cmbTrasaVs2 As NullableImageComboBoxEdit
    Friend WithEvents tabZamky As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnZamekNovy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZamekSmazat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdZamky As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdZamkyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents adrAdresa As AdresaKlient
    Friend WithEvents adrAdresaTrv As AdresaKlientTrv
    Friend WithEvents conKontroly As ContextMenuStrip
    Friend WithEvents mnuZaznamPrecteno As ToolStripMenuItem
    Friend WithEvents mnuZaznamNeprecteno As ToolStripMenuItem
    Friend WithEvents cmbKontrolaPrecteno As DevExpress.XtraEditors.ImageComboBoxEdit

    ''' <summary>
    ''' At class level, Dim makes this field Private; being a Boolean, it starts as False.
    ''' </summary>
    Dim IsInitializing As Boolean 'True pokud se provádí inicializace
    Private myKonfigurace As clsKonfigurace 'Aktualní konfigurace programu
    Private myUserSettings As clsKonfiguraceUser 'Nastavení uživatele
    Private myUserSettingsDB As clsKonfiguraceUserDB 'Nastavení uživatele z DB
    Private tatoEntita As KLIENT
    Private PartnerID As Integer
    Private JeDvojice As Boolean
    ''' <summary>
    ''' A Byte holds 0 to 255, and assigning a value outside that range raises an OverflowException.
    ''' </summary>
    Private Spolecne As Byte

    Dim VybranyFiltrMsg As Integer
    ''' <summary>
    ''' Because the key is a Boolean, this dictionary can hold at most two entries, True and False;
    ''' the field stays Nothing until a Dictionary is created for it.
    ''' </summary>
    Dim MuZCiZena As Dictionary(Of Boolean, String)
    Dim RealUser As String
    Dim myTabControl As clsXtraTabControl

    'clsAdresyValidace
    Private validace As clsAdresyValidace
    ''' <summary>
    ''' Being Nullable, this has three states (True, False or no value) and starts with no value.
    ''' </summary>
    Private _validni As Nullable(Of Boolean)

    ''' <summary>
    ''' Both strings start as Nothing until they are assigned.
    ''' </summary>
    Dim oldUlice As String
    Dim oldMesto As String

    ''' <summary>
    ''' KontrolaOdbery is also named in the Imports at the top, so its members can be used without
    ''' qualification.
    ''' </summary>
    Dim odbery As KontrolaOdbery
    Dim dokument As Dokumenty
    Private messenger As Messenger
    Private gdpr As clsGDPR
End Class
