Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents SkladyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodleOkrskůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodleObcíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PokladnyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CelkovýStavDleOkrskůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CelkovýStavDleObcíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PočetVytvořenýchIPPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PowerbenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CoJePowerBenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChciSePřidatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2009ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaOsobníchČíselToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KontrolaPohlavíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PodkladyProVýkazToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaÚkonůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaNadmořskéVýškyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČárovéKódyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NačístInformaceZeČtečkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpárovatČtečkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InformaceOČtečceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZpracovatInformaceZeČtečekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DiskusníFórumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolForum As System.Windows.Forms.ToolStripButton
    Friend WithEvents RozborPéčeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OkrsekADPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VšechnyOkrskyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabulkaExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OKPoskytovatelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2010ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaOsobníchČíselToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaPohlavíToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
