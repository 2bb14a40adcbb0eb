Partial Class frmPracovnik
    Inherits frmBasicEdit
#Region "Windows Form Designer generated code "
    Public WithEvents cmdPrihlasit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents upDownMesic As System.Windows.Forms.NumericUpDown
    Public WithEvents upDownRok As System.Windows.Forms.NumericUpDown
    Public WithEvents lblMesic As System.Windows.Forms.Label
    Public WithEvents lblRok As System.Windows.Forms.Label
    Public WithEvents fraObed As System.Windows.Forms.GroupBox
    Public WithEvents tabObedy As DevExpress.XtraTab.XtraTabPage
    Public WithEvents txtPoznamky As System.Windows.Forms.TextBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents tabPoznamky As DevExpress.XtraTab.XtraTabPage
    Public WithEvents SSTab1 As DevExpress.XtraTab.XtraTabControl
    Public WithEvents bsPracovnik As System.Windows.Forms.BindingSource
#End Region 
End Class
