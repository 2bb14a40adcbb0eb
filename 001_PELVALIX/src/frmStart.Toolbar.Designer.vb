Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents StránkyProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StránkyPodporyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SouvisejícíPrávníNormyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OSystémuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastavitOdhadyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZobrazitVýsledkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZobrazitPodkladyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaVýživuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaDomácnostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚhradyZaÚkonyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolKlienti As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolSmlouvy As System.Windows.Forms.ToolStripButton
    Friend WithEvents SeznamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveníToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolMoznosti As System.Windows.Forms.ToolStripButton
    Friend WithEvents PlachtaKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlachtaZaměstnancůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolPece As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStrankyProgramu As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolUhrady As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolKontroly As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolSetreni As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolKnihaDPS As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolObedy As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolAutoupdate As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolGrafy As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents toolHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolSpravaUzivatelu As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolPlachta As System.Windows.Forms.ToolStripButton
    Friend WithEvents PlánováníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DenníPlánToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
