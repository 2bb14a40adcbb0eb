<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDialogOdpracKopieViceDnuPracovnik
    Inherits PELVALIX.frmDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.cklPracovnici = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cklPracovnici, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panTlacitka
        '
        Me.panTlacitka.Location = New System.Drawing.Point(0, 266)
        Me.panTlacitka.Size = New System.Drawing.Size(461, 49)
        Me.panTlacitka.TabIndex = 2
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(349, 7)
        Me.btn2.Text = "Storno"
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(243, 7)
        Me.btn1.Text = "Vytvořit"
        '
        'txtText
        '
        Me.txtText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtText.Size = New System.Drawing.Size(373, 32)
        Me.txtText.Text = "Zvolte ze seznamu pracovníky, kterým se nakopírují označené směny."
        '
        'cklPracovnici
        '
        Me.cklPracovnici.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cklPracovnici.CheckOnClick = True
        Me.cklPracovnici.Location = New System.Drawing.Point(53, 47)
        Me.cklPracovnici.Name = "cklPracovnici"
        Me.cklPracovnici.Size = New System.Drawing.Size(370, 213)
        Me.cklPracovnici.TabIndex = 1
        '
        'frmDialogOdpracKopieViceDnuPracovnik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(461, 315)
        Me.Controls.Add(Me.cklPracovnici)
        Me.Name = "frmDialogOdpracKopieViceDnuPracovnik"
        Me.Text = "Kopírovat směny pracovníkům"
        Me.Controls.SetChildIndex(Me.panTlacitka, 0)
        Me.Controls.SetChildIndex(Me.picObrazek, 0)
        Me.Controls.SetChildIndex(Me.txtText, 0)
        Me.Controls.SetChildIndex(Me.cklPracovnici, 0)
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cklPracovnici, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cklPracovnici As DevExpress.XtraEditors.CheckedListBoxControl
End Class
