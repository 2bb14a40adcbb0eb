Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents TypBytuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VelikostBytuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PohyblivostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DietaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LékařToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DůvodUkončeníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PracovníZařazeníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PracovištěDPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OkrskyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RozvozovéTrasyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SvátkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÚkonyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkupinyÚkonůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypyObědůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OsobníCíleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlatyPracovníkůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŽivotníMnimaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PřispěvovateléToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZpůsobÚhradyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HromadnáZměnaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PečovatelkyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CenyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As ToolStripSeparator
    Friend WithEvents OdstranitZáznamyOPéčiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As ToolStripSeparator
    Friend WithEvents ZámkyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As ToolStripSeparator
    Friend WithEvents MožnostiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KaskádaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DlaždiceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DlaždiceSvisleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UspořádatIkonyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ObsahToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VyhledatToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NovinkyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As ToolStripSeparator
    Friend WithEvents InternetovéZdrojeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NovéVerzeToolStripMenuItem As ToolStripMenuItem
End Class
