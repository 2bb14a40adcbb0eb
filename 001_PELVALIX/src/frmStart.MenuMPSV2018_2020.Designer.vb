Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents MPSV2018Podklady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2018PodkladyZam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator57 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2018Export As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2018ExportZam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2018Napoveda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabulkaSKSSExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2019ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2019KontrolaOscis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2019KontrolaPohlavi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2019KontrolaZamestnancu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator58 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2019Podklady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2019PodkladyZam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator59 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2019Export As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2019ExportZam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2019Napoveda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2020ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2020KontrolaZamestnancu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2020PodkladyZam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2020ExportZam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VzdalenaPomocToolStripSplitButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents VzdalenaPomocTWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VzdalenaPomocVNCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VzdalenaPomocTW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VzdalenaPomocVNC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktualizačníÚdajeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2020KontrolaOscis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2020KontrolaPohlavi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator61 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2020Podklady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator60 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2020Export As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2020Napoveda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PnPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SměnyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SměnyVizualizaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripZamekZaznamu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZámekLidskéZdrojeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents S3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
