Partial Class frmKlient
    Inherits frmBasicEdit

    Public WithEvents Label7 As Label
    Friend WithEvents tabMapa As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lnkSeznam As LinkLabel
    Friend WithEvents lblVyska As Label
    Friend WithEvents btnVyska As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label12 As Label
    Friend WithEvents lnkGoogle As LinkLabel
    Friend WithEvents Label28 As Label
    Public WithEvents cmbTypObedaNe As NullableCombo
    Friend WithEvents Label22 As Label
    Public WithEvents cmbTypObeda As NullableCombo
    Friend WithEvents Label27 As Label
    Friend WithEvents Label18 As Label
    Public WithEvents cmbZENTETRO As ComboBox
    Public WithEvents grpZdrojKontaktu As GroupBox
    Public WithEvents cmbZdrojkontaktu As ComboBox
    Public WithEvents btnTiskIPP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabDokumenty As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnOtevritDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVlastnostiDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOdstranitDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridatDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdZavislost As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdZavislostView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdKontrola As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdKontrolaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdKontakty As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdKontaktyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabFotografie As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabGrafy As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents chrMain As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cmbGrafMesice As ComboBox
    Friend WithEvents conGrafy As ContextMenuStrip
    Friend WithEvents ExportovatDoPDFToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExportovatDoPNGToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExportovatDoWorduToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmbGraf As ComboBox
    Friend WithEvents chkMPSV As DevExpress.XtraEditors.CheckEdit
    Public WithEvents lblUcet As Label
    Public WithEvents txtUcet As UcetTextBox
    Friend WithEvents tabUdalosti As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents cmbMsgFiltr As ComboBox
    Friend WithEvents btnMsgSmazat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMsgOtevrit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMsgUdalosti As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdUdalosti As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdUdalostiView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnMsgNova As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents conUdalosti As ContextMenuStrip

End Class
