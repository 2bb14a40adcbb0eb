Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents TankováníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkladyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PříjemkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZápůjčkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VýdejkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TiskToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventuraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KartaZbožíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZapůjčenéVěciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PoložkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatistikaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OknoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NápovědaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents SouhrnyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VýkazToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PočátečníStavToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NárůstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚbytekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CelkovýStavToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STavKeKonciObdobíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PočetSmluvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GrafyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CenaPéčeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObědyPoOkrscíchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObědyPoTrasáchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PočtyKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrůměrnýVěkKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PohlavíKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VěkovéRozpětíKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrávenýČasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktivníKlientiToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortfolioSlužebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortfolioSlužebrozpisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČíselníkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZapůjčenýKlíčToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DůchodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
