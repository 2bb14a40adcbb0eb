Partial Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblFiltr As System.Windows.Forms.Label
    Friend WithEvents panBottom As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSoucet As System.Windows.Forms.Label
    Friend WithEvents panRight As System.Windows.Forms.Panel
    Friend WithEvents cmdNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOdstranit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFiltr As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTisk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOtevrit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNovy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents grdTabulka As PELVALIX.TabulkaControl
    Friend WithEvents grdTabulkaView As PELVALIX.TabulkaGridView
    Friend WithEvents panTop As System.Windows.Forms.Panel
    Friend WithEvents cmbRaditPokladnu As System.Windows.Forms.ComboBox
    Friend WithEvents btnPredpokladatVsePece As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOrganizatorTras As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPredpokladatVseObedy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPeceCiUhrady As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPredepsat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOznacitZpusobUhrady As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents conHodnoceniSobestacnosti As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ADLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IADLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctlMesic As PELVALIX.ctlMesic
    Friend WithEvents lc As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents conDokumenty As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DokProKlientaTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DokProPracovnikaTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents conUkony As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OtevřítKartuKlientaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtevřítSmlouvuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtevřítÚkonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents conSmeny As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuOdprac As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNeodprac As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents ctlDatum As PELVALIX.ctlDatum
End Class
