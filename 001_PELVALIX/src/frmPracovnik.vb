Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmPracovnik
    Inherits frmBasicEdit
    Implements IEditForm

#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The designer regenerates the fields in this region when the form is edited, so changes made
    ''' by hand here can be overwritten. ToolTip1 is Public and not WithEvents, so code outside the
    ''' class can reach it but no Handles clause can bind to its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblSkupiny As System.Windows.Forms.Label
    Friend WithEvents cmbSkupina2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkupina1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNeodpracFiltr As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Global prefix makes DevExpress resolve from the root namespace, so it still binds
    ''' correctly even if something named DevExpress is ever declared inside PELVALIX.
    ''' </summary>
    Friend WithEvents cmbBarva As Global.DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents AdresaPracovnik1 As PELVALIX.AdresaPracovnik
    Friend WithEvents AdresaPracovnik2 As PELVALIX.AdresaPracovnik
    Friend WithEvents cmbTrasa2 As NullableImageComboBoxEdit
#End Region

    Private myuserSettings As clsKonfiguraceUser
    Private myUserSettingsDB As clsKonfiguraceUserDB
    'Instance aktuálního pracovníka
    Private tatoEntita As PRACOVNIK
    ''' <summary>
    ''' Integer fields start at 0, so until a filter is chosen this holds index 0, not "no
    ''' selection".
    ''' </summary>
    Private VybranyFiltrNeodprac As Integer
    ''' <summary>
    ''' This also starts at 0 until a filter is picked, with the same meaning as the absence filter
    ''' above.
    ''' </summary>
    Private VybranyFiltrMsg As Integer
    Private myTabControl As clsXtraTabControl
    Private RealUser As String
    'Helper Trida pro nazvy multivalue poli
    Private MuZCiZena As Dictionary(Of Boolean, String)

    ''' <summary>
    ''' This, messenger and gdpr start as Nothing and are not created here, so each must be assigned
    ''' before first use.
    ''' </summary>
    Private dokument As Dokumenty
    Private messenger As Messenger
    Private gdpr As clsGDPR

End Class
