<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUkonyR
    Inherits frmBasicEdit

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents lblCetnost As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txtCetnost As System.Windows.Forms.TextBox
    Public WithEvents txtUkon As PELVALIX.FirstCapitalTextBox
    Public WithEvents txtPopis As System.Windows.Forms.TextBox
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbPracovnik = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblCetnost = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtCetnost = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtUkon = New PELVALIX.FirstCapitalTextBox()
        Me.txtPopis = New System.Windows.Forms.TextBox()
        Me.txtZpusobPodpory = New System.Windows.Forms.TextBox()
        Me.txtPomuckyUpravaProstredi = New System.Windows.Forms.TextBox()
        Me.txtRizika = New System.Windows.Forms.TextBox()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lnkPrevzit = New System.Windows.Forms.LinkLabel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lnkPrevzitPodpora = New System.Windows.Forms.LinkLabel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.lnkPrevzitPomucky = New System.Windows.Forms.LinkLabel()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.lnkPrevzitRizika = New System.Windows.Forms.LinkLabel()
        Me.lnkPrevzitZaklUdaje = New System.Windows.Forms.LinkLabel()
        CType(Me.cmbPracovnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbPracovnik
        '
        Me.cmbPracovnik.EditValue = ""
        Me.cmbPracovnik.Location = New System.Drawing.Point(104, 64)
        Me.cmbPracovnik.Name = "cmbPracovnik"
        Me.cmbPracovnik.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbPracovnik.Properties.Appearance.Options.UseFont = True
        Me.cmbPracovnik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPracovnik.Properties.NullText = ""
        Me.cmbPracovnik.Properties.View = Me.GridView1
        Me.cmbPracovnik.Size = New System.Drawing.Size(297, 22)
        Me.cmbPracovnik.TabIndex = 5
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'lblCetnost
        '
        Me.lblCetnost.AutoSize = True
        Me.lblCetnost.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCetnost.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCetnost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCetnost.Location = New System.Drawing.Point(14, 38)
        Me.lblCetnost.Name = "lblCetnost"
        Me.lblCetnost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCetnost.Size = New System.Drawing.Size(51, 15)
        Me.lblCetnost.TabIndex = 2
        Me.lblCetnost.Text = "Četnost:"
        Me.lblCetnost.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(14, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Úkon:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(14, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(64, 15)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Provedl(a):"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCetnost
        '
        Me.txtCetnost.AcceptsReturn = True
        Me.txtCetnost.BackColor = System.Drawing.SystemColors.Window
        Me.txtCetnost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCetnost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CETNOST", True))
        Me.txtCetnost.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCetnost.Location = New System.Drawing.Point(104, 35)
        Me.txtCetnost.Name = "txtCetnost"
        Me.txtCetnost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCetnost.Size = New System.Drawing.Size(297, 23)
        Me.txtCetnost.TabIndex = 3
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.UKONYR)
        '
        'txtUkon
        '
        Me.txtUkon.AcceptsReturn = True
        Me.txtUkon.BackColor = System.Drawing.SystemColors.Window
        Me.txtUkon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUkon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEVUKONU", True))
        Me.txtUkon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkon.Location = New System.Drawing.Point(104, 6)
        Me.txtUkon.Name = "txtUkon"
        Me.txtUkon.ReadOnly = True
        Me.txtUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUkon.Size = New System.Drawing.Size(297, 23)
        Me.txtUkon.TabIndex = 1
        '
        'txtPopis
        '
        Me.txtPopis.AcceptsReturn = True
        Me.txtPopis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPopis.BackColor = System.Drawing.SystemColors.Window
        Me.txtPopis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPopis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POPIS", True))
        Me.txtPopis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPopis.Location = New System.Drawing.Point(3, 3)
        Me.txtPopis.Multiline = True
        Me.txtPopis.Name = "txtPopis"
        Me.txtPopis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPopis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPopis.Size = New System.Drawing.Size(428, 135)
        Me.txtPopis.TabIndex = 0
        '
        'txtZpusobPodpory
        '
        Me.txtZpusobPodpory.AcceptsReturn = True
        Me.txtZpusobPodpory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZpusobPodpory.BackColor = System.Drawing.SystemColors.Window
        Me.txtZpusobPodpory.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZpusobPodpory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZPUSOBPODPORY", True))
        Me.txtZpusobPodpory.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZpusobPodpory.Location = New System.Drawing.Point(3, 3)
        Me.txtZpusobPodpory.Multiline = True
        Me.txtZpusobPodpory.Name = "txtZpusobPodpory"
        Me.txtZpusobPodpory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZpusobPodpory.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtZpusobPodpory.Size = New System.Drawing.Size(428, 135)
        Me.txtZpusobPodpory.TabIndex = 0
        '
        'txtPomuckyUpravaProstredi
        '
        Me.txtPomuckyUpravaProstredi.AcceptsReturn = True
        Me.txtPomuckyUpravaProstredi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPomuckyUpravaProstredi.BackColor = System.Drawing.SystemColors.Window
        Me.txtPomuckyUpravaProstredi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPomuckyUpravaProstredi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POMUCKY_UPRAVA_PROSTREDI", True))
        Me.txtPomuckyUpravaProstredi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPomuckyUpravaProstredi.Location = New System.Drawing.Point(3, 3)
        Me.txtPomuckyUpravaProstredi.Multiline = True
        Me.txtPomuckyUpravaProstredi.Name = "txtPomuckyUpravaProstredi"
        Me.txtPomuckyUpravaProstredi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPomuckyUpravaProstredi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPomuckyUpravaProstredi.Size = New System.Drawing.Size(428, 135)
        Me.txtPomuckyUpravaProstredi.TabIndex = 0
        '
        'txtRizika
        '
        Me.txtRizika.AcceptsReturn = True
        Me.txtRizika.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRizika.BackColor = System.Drawing.SystemColors.Window
        Me.txtRizika.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRizika.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "RIZIKA", True))
        Me.txtRizika.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRizika.Location = New System.Drawing.Point(3, 3)
        Me.txtRizika.Multiline = True
        Me.txtRizika.Name = "txtRizika"
        Me.txtRizika.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRizika.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRizika.Size = New System.Drawing.Size(428, 135)
        Me.txtRizika.TabIndex = 0
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(442, 184)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lnkPrevzitZaklUdaje)
        Me.TabPage1.Controls.Add(Me.cmbPracovnik)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lblCetnost)
        Me.TabPage1.Controls.Add(Me.txtUkon)
        Me.TabPage1.Controls.Add(Me.txtCetnost)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(434, 156)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Zákl. údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lnkPrevzit)
        Me.TabPage2.Controls.Add(Me.txtPopis)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(434, 156)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Popis"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lnkPrevzit
        '
        Me.lnkPrevzit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzit.AutoSize = True
        Me.lnkPrevzit.Location = New System.Drawing.Point(3, 141)
        Me.lnkPrevzit.Name = "lnkPrevzit"
        Me.lnkPrevzit.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzit.TabIndex = 1
        Me.lnkPrevzit.TabStop = True
        Me.lnkPrevzit.Text = "Převzít z předchozí revize"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lnkPrevzitPodpora)
        Me.TabPage3.Controls.Add(Me.txtZpusobPodpory)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(434, 156)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Způsob podpory"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lnkPrevzitPodpora
        '
        Me.lnkPrevzitPodpora.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitPodpora.AutoSize = True
        Me.lnkPrevzitPodpora.Location = New System.Drawing.Point(3, 141)
        Me.lnkPrevzitPodpora.Name = "lnkPrevzitPodpora"
        Me.lnkPrevzitPodpora.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitPodpora.TabIndex = 1
        Me.lnkPrevzitPodpora.TabStop = True
        Me.lnkPrevzitPodpora.Text = "Převzít z předchozí revize"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lnkPrevzitPomucky)
        Me.TabPage4.Controls.Add(Me.txtPomuckyUpravaProstredi)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(434, 156)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Pomůcky, úprava prostředí"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'lnkPrevzitPomucky
        '
        Me.lnkPrevzitPomucky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitPomucky.AutoSize = True
        Me.lnkPrevzitPomucky.Location = New System.Drawing.Point(3, 141)
        Me.lnkPrevzitPomucky.Name = "lnkPrevzitPomucky"
        Me.lnkPrevzitPomucky.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitPomucky.TabIndex = 1
        Me.lnkPrevzitPomucky.TabStop = True
        Me.lnkPrevzitPomucky.Text = "Převzít z předchozí revize"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.lnkPrevzitRizika)
        Me.TabPage5.Controls.Add(Me.txtRizika)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(434, 156)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Rizika"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'lnkPrevzitRizika
        '
        Me.lnkPrevzitRizika.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitRizika.AutoSize = True
        Me.lnkPrevzitRizika.Location = New System.Drawing.Point(3, 141)
        Me.lnkPrevzitRizika.Name = "lnkPrevzitRizika"
        Me.lnkPrevzitRizika.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitRizika.TabIndex = 1
        Me.lnkPrevzitRizika.TabStop = True
        Me.lnkPrevzitRizika.Text = "Převzít z předchozí revize"
        '
        'lnkPrevzitZaklUdaje
        '
        Me.lnkPrevzitZaklUdaje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitZaklUdaje.AutoSize = True
        Me.lnkPrevzitZaklUdaje.Location = New System.Drawing.Point(3, 141)
        Me.lnkPrevzitZaklUdaje.Name = "lnkPrevzitZaklUdaje"
        Me.lnkPrevzitZaklUdaje.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitZaklUdaje.TabIndex = 6
        Me.lnkPrevzitZaklUdaje.TabStop = True
        Me.lnkPrevzitZaklUdaje.Text = "Převzít z předchozí revize"
        '
        'frmUkonyR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(466, 245)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = Global.PELVALIX.My.Resources.Resources.setreni_ikona
        Me.Location = New System.Drawing.Point(137, 156)
        Me.Name = "frmUkonyR"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Úkony na IPP"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.cmbPracovnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents txtZpusobPodpory As TextBox
    Public WithEvents txtPomuckyUpravaProstredi As TextBox
    Public WithEvents txtRizika As TextBox
    Friend WithEvents cmbPracovnik As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents eprError As ErrorProvider
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents lnkPrevzit As LinkLabel
    Friend WithEvents lnkPrevzitPodpora As LinkLabel
    Friend WithEvents lnkPrevzitPomucky As LinkLabel
    Friend WithEvents lnkPrevzitRizika As LinkLabel
    Friend WithEvents lnkPrevzitZaklUdaje As LinkLabel
End Class
