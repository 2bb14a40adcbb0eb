Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab

Partial Class frmKlient
    Inherits PELVALIX.frmBasicEdit

    Public WithEvents upDownRok As System.Windows.Forms.NumericUpDown
    Public WithEvents lblUkon As System.Windows.Forms.Label
    Public WithEvents lblRok As System.Windows.Forms.Label
    Public WithEvents lblMesic As System.Windows.Forms.Label
    Public WithEvents fraObed As GroupBox
    Public WithEvents txtCenaObedaVS As TextBox
    Public WithEvents txtCenaObedaNe As TextBox
    Public WithEvents Image2 As PictureBox
    Public WithEvents lblTip As Label
    Public WithEvents Label31 As Label
    Public WithEvents Label29 As Label
    Public WithEvents fraCeny As GroupBox
    Public WithEvents fraTrasa As GroupBox
    Public WithEvents tabObedy As XtraTabPage
    Public WithEvents Label17 As Label
    Public WithEvents lblDatumSmlouvy As Label
    Public WithEvents cmdOtevritSmlouvu As SimpleButton
    Public WithEvents cmdOdstranitSmlouvu As SimpleButton
    Public WithEvents cmdNovaSmlouva As SimpleButton
    Public WithEvents cmdTiskSmlouvy As SimpleButton
    Public WithEvents cmbRSablona As ComboBox
    Public WithEvents txtCDodatku As IntegerTextBox
    Public WithEvents txtDSmlouvy As TextBox
    Public WithEvents tabSmlouvy As XtraTabPage
    Public WithEvents Label20 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Text3 As TextBox
    Public WithEvents txtPoznamky As TextBox
    Public WithEvents tabOstatni As XtraTabPage
    Public WithEvents SSTabKlient As XtraTabControl
End Class
