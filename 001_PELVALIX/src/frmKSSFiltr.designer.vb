<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKSSFiltr
    Inherits PELVALIX.FiltrForm

    'Prepsa metodu formy Dispose pro vycisteni seznamu komponent.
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

    'Vyžadováno Návrhářem formulářů systému Windows
    Private components As System.ComponentModel.IContainer

    'POZNÁMKA: následující procedura je vyžadována Návrhářem formulářů systému Windows
    'Může být upravena pomocí Návrháře formulářů systému Windows.  
    'Neupravujte ji pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmbKlienti = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiltrDatumPanel1 = New PELVALIX.FiltrDatumPanel()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(117, 70)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(156, 23)
        Me.cmbStatus.TabIndex = 2
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(9, 73)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(37, 15)
        Me.lblStatus.TabIndex = 1
        Me.lblStatus.Text = "Karty:"
        '
        'cmbKlienti
        '
        Me.cmbKlienti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKlienti.FormattingEnabled = True
        Me.cmbKlienti.Location = New System.Drawing.Point(117, 99)
        Me.cmbKlienti.Name = "cmbKlienti"
        Me.cmbKlienti.Size = New System.Drawing.Size(156, 23)
        Me.cmbKlienti.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Klienti:"
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.KSSFiltr)
        '
        'FiltrDatumPanel1
        '
        Me.FiltrDatumPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FiltrDatumPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FiltrDatumPanel1.Name = "FiltrDatumPanel1"
        Me.FiltrDatumPanel1.Size = New System.Drawing.Size(465, 52)
        Me.FiltrDatumPanel1.TabIndex = 5
        '
        'frmKSSFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(532, 178)
        Me.Controls.Add(Me.FiltrDatumPanel1)
        Me.Controls.Add(Me.cmbKlienti)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.lblStatus)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.tree_ikona
        Me.Name = "frmKSSFiltr"
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbKlienti, 0)
        Me.Controls.SetChildIndex(Me.FiltrDatumPanel1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cmbKlienti As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FiltrDatumPanel1 As FiltrDatumPanel
End Class
