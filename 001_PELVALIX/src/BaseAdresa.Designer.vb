<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseAdresa
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmbMesto = New System.Windows.Forms.ComboBox()
        Me.txtPSC = New System.Windows.Forms.TextBox()
        Me.txtMesto = New System.Windows.Forms.TextBox()
        Me.txtUlice = New System.Windows.Forms.TextBox()
        Me.picValidace = New System.Windows.Forms.PictureBox()
        Me.picMapa = New System.Windows.Forms.PictureBox()
        Me.conMapovePodklady = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MapyczToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenStreetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleMapsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.picValidace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMapa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.conMapovePodklady.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbMesto
        '
        Me.cmbMesto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbMesto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbMesto.DropDownWidth = 80
        Me.cmbMesto.FormattingEnabled = True
        Me.cmbMesto.Location = New System.Drawing.Point(128, 55)
        Me.cmbMesto.Name = "cmbMesto"
        Me.cmbMesto.Size = New System.Drawing.Size(80, 21)
        Me.cmbMesto.TabIndex = 3
        Me.cmbMesto.Visible = False
        '
        'txtPSC
        '
        Me.txtPSC.Location = New System.Drawing.Point(3, 55)
        Me.txtPSC.Name = "txtPSC"
        Me.txtPSC.Size = New System.Drawing.Size(85, 21)
        Me.txtPSC.TabIndex = 2
        '
        'txtMesto
        '
        Me.txtMesto.Location = New System.Drawing.Point(3, 29)
        Me.txtMesto.Name = "txtMesto"
        Me.txtMesto.Size = New System.Drawing.Size(205, 21)
        Me.txtMesto.TabIndex = 1
        '
        'txtUlice
        '
        Me.txtUlice.Location = New System.Drawing.Point(3, 3)
        Me.txtUlice.Name = "txtUlice"
        Me.txtUlice.Size = New System.Drawing.Size(205, 21)
        Me.txtUlice.TabIndex = 0
        '
        'picValidace
        '
        Me.picValidace.Location = New System.Drawing.Point(214, 7)
        Me.picValidace.Name = "picValidace"
        Me.picValidace.Size = New System.Drawing.Size(16, 16)
        Me.picValidace.TabIndex = 5
        Me.picValidace.TabStop = False
        '
        'picMapa
        '
        Me.picMapa.Image = Global.PELVALIX.My.Resources.Resources.map_icon
        Me.picMapa.Location = New System.Drawing.Point(214, 34)
        Me.picMapa.Name = "picMapa"
        Me.picMapa.Size = New System.Drawing.Size(16, 16)
        Me.picMapa.TabIndex = 6
        Me.picMapa.TabStop = False
        '
        'conMapovePodklady
        '
        Me.conMapovePodklady.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MapyczToolStripMenuItem, Me.OpenStreetToolStripMenuItem, Me.GoogleMapsToolStripMenuItem})
        Me.conMapovePodklady.Name = "conMapovePodklady"
        Me.conMapovePodklady.Size = New System.Drawing.Size(145, 70)
        '
        'MapyczToolStripMenuItem
        '
        Me.MapyczToolStripMenuItem.Name = "MapyczToolStripMenuItem"
        Me.MapyczToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.MapyczToolStripMenuItem.Text = "Mapy.cz"
        '
        'OpenStreetToolStripMenuItem
        '
        Me.OpenStreetToolStripMenuItem.Name = "OpenStreetToolStripMenuItem"
        Me.OpenStreetToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.OpenStreetToolStripMenuItem.Text = "OpenStreet"
        '
        'GoogleMapsToolStripMenuItem
        '
        Me.GoogleMapsToolStripMenuItem.Name = "GoogleMapsToolStripMenuItem"
        Me.GoogleMapsToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.GoogleMapsToolStripMenuItem.Text = "Google Maps"
        '
        'BaseAdresa
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.picMapa)
        Me.Controls.Add(Me.picValidace)
        Me.Controls.Add(Me.cmbMesto)
        Me.Controls.Add(Me.txtPSC)
        Me.Controls.Add(Me.txtMesto)
        Me.Controls.Add(Me.txtUlice)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "BaseAdresa"
        Me.Size = New System.Drawing.Size(261, 86)
        CType(Me.picValidace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMapa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.conMapovePodklady.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtPSC As System.Windows.Forms.TextBox
    Public WithEvents txtMesto As System.Windows.Forms.TextBox
    Public WithEvents txtUlice As System.Windows.Forms.TextBox
    Public WithEvents cmbMesto As System.Windows.Forms.ComboBox
    Public WithEvents picValidace As System.Windows.Forms.PictureBox
    Public WithEvents picMapa As System.Windows.Forms.PictureBox
    Friend WithEvents conMapovePodklady As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MapyczToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenStreetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleMapsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
