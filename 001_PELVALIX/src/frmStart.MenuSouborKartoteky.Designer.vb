Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents SouborToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚdržbaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObnovaDatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZměnitHesloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UživateléToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KonecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚpravyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VyjmoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KopírovatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VložitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OdstranitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZobrazitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelNástrojůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StavovýŘádekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KartotékyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KlientiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PracovníciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PéčeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpojenéÚhradyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KnihaŠetřeníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KnihaDPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmlouvyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObědyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DenníObjednávkaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MěsíčníÚčtováníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JídelníčekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrganizátorTrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PokladnaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZávazkyAPohledávkyKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DlouhoPřerušenéObědyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DopravaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VozidlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PalivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
