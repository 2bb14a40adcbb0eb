Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents VšechnyObecníÚřadyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DokumentyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MPSV2016ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MPSV2016KontrolaOscis As ToolStripMenuItem
    Friend WithEvents MPSV2016KontrolaPohlavi As ToolStripMenuItem
    Friend WithEvents MPSV2016KontrolaZamestnancu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator52 As ToolStripSeparator
    Friend WithEvents MPSV2016Podklady As ToolStripMenuItem
    Friend WithEvents MPSV2016PodkladyZam As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator53 As ToolStripSeparator
    Friend WithEvents MPSV2016Export As ToolStripMenuItem
    Friend WithEvents MPSV2016ExportZam As ToolStripMenuItem
    Friend WithEvents MPSV2016Napoveda As ToolStripMenuItem
    Friend WithEvents IPPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CenaPeceSubToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RocniCenaPeceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Klienti2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HistorieZáznamůToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextyZáznamůToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MPSVToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MPSV2017ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MPSV2017KontrolaOscis As ToolStripMenuItem
    Friend WithEvents MPSV2017KontrolaPohlavi As ToolStripMenuItem
    Friend WithEvents MPSV2017KontrolaZamestnancu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator54 As ToolStripSeparator
    Friend WithEvents MPSV2017Podklady As ToolStripMenuItem
    Friend WithEvents MPSV2017PodkladyZam As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator55 As ToolStripSeparator
    Friend WithEvents MPSV2017Export As ToolStripMenuItem
    Friend WithEvents MPSV2017ExportZam As ToolStripMenuItem
    Friend WithEvents MPSV2017Napoveda As ToolStripMenuItem
    Friend WithEvents DnůPéčeVObdobiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DnuPeceZaRokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SmlouvyUkonyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KontaktyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KategorieÚkonůToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MPSV2018ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MPSV2018KontrolaOscis As ToolStripMenuItem
    Friend WithEvents MPSV2018KontrolaPohlavi As ToolStripMenuItem
    Friend WithEvents MPSV2018KontrolaZamestnancu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator56 As ToolStripSeparator
End Class
