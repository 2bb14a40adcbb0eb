<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportDialog2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Me.TreeList = New DevExpress.XtraTreeList.TreeList
        Me.columnNazev = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.columnTyp = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.columnPolozka = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.columnCloud = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.OkHelpPanel1 = New PELVALIX.OKCancelHelpPanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.conMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OblibeneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OblibeneOdebratToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.conMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeList
        '
        Me.TreeList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.columnNazev, Me.columnTyp, Me.columnPolozka, Me.columnCloud})
        Me.TreeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList.Location = New System.Drawing.Point(3, 3)
        Me.TreeList.Name = "TreeList"
        Me.TreeList.OptionsBehavior.Editable = False
        Me.TreeList.OptionsView.ShowHorzLines = False
        Me.TreeList.OptionsView.ShowVertLines = False
        Me.TreeList.Size = New System.Drawing.Size(405, 452)
        Me.TreeList.TabIndex = 1
        Me.TreeList.ToolTipController = Me.ToolTipController1
        '
        'columnNazev
        '
        Me.columnNazev.Caption = "Sestava"
        Me.columnNazev.FieldName = "NAZEV"
        Me.columnNazev.Name = "columnNazev"
        Me.columnNazev.Visible = True
        Me.columnNazev.VisibleIndex = 0
        Me.columnNazev.Width = 400
        '
        'columnTyp
        '
        Me.columnTyp.Caption = "TYP"
        Me.columnTyp.FieldName = "TYP"
        Me.columnTyp.Name = "columnTyp"
        '
        'columnPolozka
        '
        Me.columnPolozka.Caption = "POLOZKA"
        Me.columnPolozka.FieldName = "POLOZKA"
        Me.columnPolozka.Name = "columnPolozka"
        '
        'columnCloud
        '
        Me.columnCloud.Caption = " "
        Me.columnCloud.FieldName = "CLOUD"
        Me.columnCloud.MinWidth = 30
        Me.columnCloud.Name = "columnCloud"
        Me.columnCloud.Visible = True
        Me.columnCloud.VisibleIndex = 1
        Me.columnCloud.Width = 30
        '
        'OkHelpPanel1
        '
        Me.OkHelpPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkHelpPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkHelpPanel1.Location = New System.Drawing.Point(12, 476)
        Me.OkHelpPanel1.Name = "OkHelpPanel1"
        Me.OkHelpPanel1.Size = New System.Drawing.Size(411, 41)
        Me.OkHelpPanel1.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TreeList, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(411, 458)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'conMenu
        '
        Me.conMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OblibeneToolStripMenuItem, Me.OblibeneOdebratToolStripMenuItem})
        Me.conMenu.Name = "conMenu"
        Me.conMenu.Size = New System.Drawing.Size(188, 48)
        '
        'OblibeneToolStripMenuItem
        '
        Me.OblibeneToolStripMenuItem.Image = My.Resources.Resources.star16x16
        Me.OblibeneToolStripMenuItem.Name = "OblibeneToolStripMenuItem"
        Me.OblibeneToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.OblibeneToolStripMenuItem.Text = "Přidat k oblíbeným"
        '
        'OblibeneOdebratToolStripMenuItem
        '
        Me.OblibeneOdebratToolStripMenuItem.Image = My.Resources.Resources.minus16x16
        Me.OblibeneOdebratToolStripMenuItem.Name = "OblibeneOdebratToolStripMenuItem"
        Me.OblibeneOdebratToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.OblibeneOdebratToolStripMenuItem.Text = "Odebrat z oblíbených"
        '
        'frmReportDialog2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 518)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.OkHelpPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.Resources.tisk_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReportDialog2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tiskové sestavy"
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.conMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeList As DevExpress.XtraTreeList.TreeList
    Friend WithEvents OkHelpPanel1 As PELVALIX.OKCancelHelpPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents columnTyp As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents columnNazev As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents columnPolozka As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents conMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OblibeneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OblibeneOdebratToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents columnCloud As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
End Class
