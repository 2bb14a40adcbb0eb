Imports DevExpress.XtraGrid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraNavBar
Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents KontrolaPohlavíToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VytisknoutPodkladyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportDatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚkonyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoObcíchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoOkrscíchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoOkrscíchAKlientechToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodleZkratekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SouhrnněToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KombinaceÚkonůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestySoběstačnostiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolFacebook As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonTestySobestacnosti As System.Windows.Forms.ToolStripButton
    Friend WithEvents KontrolaZaměstnancůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportDatZaměstnancůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VytisknoutPodkladyZaměstnanciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DleFormyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormyCelkemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoriePřihlášeníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObecníÚřadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlachtaKlientůPodleTypuObědaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KrajeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajePraha As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeStredocesky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeJihocesky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajePlzensky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeKarlovarsky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeUstecky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeValnomexky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeKralovehradecky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajePardubicky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeOlomoucky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeMoravskoslezsky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeJihomoravsky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeZlinsky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKrajeVysocina As System.Windows.Forms.ToolStripMenuItem
End Class
