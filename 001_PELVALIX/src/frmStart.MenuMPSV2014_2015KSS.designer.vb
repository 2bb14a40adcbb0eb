Partial Class frmStart
    Inherits System.Windows.Forms.Form

    Friend WithEvents VizualizovatDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2014ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaOsobníchČíselToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaPohlavíToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaZaměstnancůToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VytisknoutPodkladyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VytisknoutPodkladyZaměstnanciToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportDatToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportDatZaměstnancůToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StížnostiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonStiznosti As System.Windows.Forms.ToolStripButton
    Friend WithEvents CizíStrávníciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonCizi As System.Windows.Forms.ToolStripButton
    Friend WithEvents PlachtaCizíchStrávníkůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZobrazitVýsledkynaležatoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolPokladna As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tscmbSluzby As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents VzdelavaniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KSSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonKSS As System.Windows.Forms.ToolStripButton
    Friend WithEvents KartySociálníchSlužebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VizualPečovatelkyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VizualKlientiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UdálostiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator49 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents altMessaging As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents imgMessaging As DevExpress.Utils.ImageCollection
    Friend WithEvents MPSV2015ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2015Podklady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator50 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2015Export As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2015KontrolaOscis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2015KontrolaPohlavi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2015KontrolaZamestnancu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator51 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2015PodkladyZam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2012ExportZam As System.Windows.Forms.ToolStripMenuItem
End Class
