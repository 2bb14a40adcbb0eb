<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZolik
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
        Me.components = New System.ComponentModel.Container()
        Me.lblPred2 = New System.Windows.Forms.Label()
        Me.bsPredchazejici2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bsPredchazejici1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.bsTento = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.bsNasledujici1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bsNasledujici2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbUkon = New System.Windows.Forms.ComboBox()
        Me.cmbKlient = New System.Windows.Forms.ComboBox()
        Me.optPriradit = New System.Windows.Forms.RadioButton()
        Me.optIgnorovat = New System.Windows.Forms.RadioButton()
        Me.btnPrerusit = New System.Windows.Forms.Button()
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.btnSaveAndNext = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.bsPredchazejici2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPredchazejici1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsNasledujici1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsNasledujici2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPred2
        '
        Me.lblPred2.BackColor = System.Drawing.Color.Transparent
        Me.lblPred2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPredchazejici2, "POPIS", True))
        Me.lblPred2.Location = New System.Drawing.Point(12, 9)
        Me.lblPred2.Name = "lblPred2"
        Me.lblPred2.Size = New System.Drawing.Size(810, 16)
        Me.lblPred2.TabIndex = 0
        Me.lblPred2.Text = "Předcházenící kód 2"
        '
        'bsPredchazejici2
        '
        Me.bsPredchazejici2.DataSource = GetType(Global.PELVALIX.CTECKADATA)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPredchazejici1, "POPIS", True))
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(810, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Předcházenící kód 1"
        '
        'bsPredchazejici1
        '
        Me.bsPredchazejici1.DataSource = GetType(Global.PELVALIX.CTECKADATA)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTento, "POPIS", True))
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(810, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tento kód"
        '
        'bsTento
        '
        Me.bsTento.DataSource = GetType(Global.PELVALIX.CTECKADATA)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsNasledujici1, "POPIS", True))
        Me.Label3.Location = New System.Drawing.Point(13, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(810, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Následující kód 1"
        '
        'bsNasledujici1
        '
        Me.bsNasledujici1.DataSource = GetType(Global.PELVALIX.CTECKADATA)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsNasledujici2, "POPIS", True))
        Me.Label4.Location = New System.Drawing.Point(13, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(810, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Následující kód 2"
        '
        'bsNasledujici2
        '
        Me.bsNasledujici2.DataSource = GetType(Global.PELVALIX.CTECKADATA)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbUkon)
        Me.GroupBox1.Controls.Add(Me.cmbKlient)
        Me.GroupBox1.Controls.Add(Me.optPriradit)
        Me.GroupBox1.Controls.Add(Me.optIgnorovat)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(478, 140)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Co chcete s kódem ""klientský žolík"" udělat?"
        '
        'cmbUkon
        '
        Me.cmbUkon.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUkon.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUkon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkon.FormattingEnabled = True
        Me.cmbUkon.Location = New System.Drawing.Point(18, 94)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.Size = New System.Drawing.Size(436, 23)
        Me.cmbUkon.TabIndex = 3
        Me.cmbUkon.Visible = False
        '
        'cmbKlient
        '
        Me.cmbKlient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbKlient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbKlient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKlient.FormattingEnabled = True
        Me.cmbKlient.Location = New System.Drawing.Point(18, 67)
        Me.cmbKlient.Name = "cmbKlient"
        Me.cmbKlient.Size = New System.Drawing.Size(436, 23)
        Me.cmbKlient.TabIndex = 2
        Me.cmbKlient.Visible = False
        '
        'optPriradit
        '
        Me.optPriradit.Location = New System.Drawing.Point(18, 43)
        Me.optPriradit.Name = "optPriradit"
        Me.optPriradit.Size = New System.Drawing.Size(436, 17)
        Me.optPriradit.TabIndex = 1
        Me.optPriradit.TabStop = True
        Me.optPriradit.Text = "Přiřadit mu úkon"
        Me.optPriradit.UseVisualStyleBackColor = True
        '
        'optIgnorovat
        '
        Me.optIgnorovat.Location = New System.Drawing.Point(18, 20)
        Me.optIgnorovat.Name = "optIgnorovat"
        Me.optIgnorovat.Size = New System.Drawing.Size(436, 26)
        Me.optIgnorovat.TabIndex = 0
        Me.optIgnorovat.TabStop = True
        Me.optIgnorovat.Text = "Ignorovat, vyřadit ze zpracování"
        Me.optIgnorovat.UseVisualStyleBackColor = True
        '
        'btnPrerusit
        '
        Me.btnPrerusit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrerusit.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnPrerusit.Location = New System.Drawing.Point(683, 257)
        Me.btnPrerusit.Name = "btnPrerusit"
        Me.btnPrerusit.Size = New System.Drawing.Size(139, 28)
        Me.btnPrerusit.TabIndex = 8
        Me.btnPrerusit.Text = "Přerušit ukládání"
        Me.btnPrerusit.UseVisualStyleBackColor = True
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveAndClose.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnSaveAndClose.Location = New System.Drawing.Point(161, 257)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(164, 28)
        Me.btnSaveAndClose.TabIndex = 7
        Me.btnSaveAndClose.Text = "Uložit a ukončit zpracování"
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnSaveAndNext
        '
        Me.btnSaveAndNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveAndNext.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnSaveAndNext.Location = New System.Drawing.Point(16, 257)
        Me.btnSaveAndNext.Name = "btnSaveAndNext"
        Me.btnSaveAndNext.Size = New System.Drawing.Size(139, 28)
        Me.btnSaveAndNext.TabIndex = 6
        Me.btnSaveAndNext.Text = "Uložit a pokračovat"
        Me.btnSaveAndNext.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PELVALIX.My.Resources.Resources.JokerCard
        Me.PictureBox1.Location = New System.Drawing.Point(683, 93)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(139, 153)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'frmZolik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(834, 297)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnSaveAndNext)
        Me.Controls.Add(Me.btnPrerusit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPred2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.barcode
        Me.Name = "frmZolik"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Klientský žolík"
        CType(Me.bsPredchazejici2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPredchazejici1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsNasledujici1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsNasledujici2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPred2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bsPredchazejici2 As System.Windows.Forms.BindingSource
    Friend WithEvents bsPredchazejici1 As System.Windows.Forms.BindingSource
    Friend WithEvents bsTento As System.Windows.Forms.BindingSource
    Friend WithEvents bsNasledujici1 As System.Windows.Forms.BindingSource
    Friend WithEvents bsNasledujici2 As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbUkon As System.Windows.Forms.ComboBox
    Friend WithEvents cmbKlient As System.Windows.Forms.ComboBox
    Friend WithEvents optPriradit As System.Windows.Forms.RadioButton
    Friend WithEvents optIgnorovat As System.Windows.Forms.RadioButton
    Friend WithEvents btnPrerusit As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndNext As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
