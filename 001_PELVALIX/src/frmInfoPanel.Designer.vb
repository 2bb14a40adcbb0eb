<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInfoPanel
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
        Me.cklPanely = New System.Windows.Forms.CheckedListBox()
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panTlacitka
        '
        Me.panTlacitka.Location = New System.Drawing.Point(0, 266)
        Me.panTlacitka.Size = New System.Drawing.Size(386, 49)
        Me.panTlacitka.TabIndex = 2
        '
        'btn2
        '
        Me.btn2.Text = "Storno"
        '
        'btn1
        '
        Me.btn1.Text = "Uložit"
        '
        'txtText
        '
        Me.txtText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtText.Size = New System.Drawing.Size(324, 32)
        Me.txtText.Text = "Zvolte údaje, které se zobrazí v informačním panelu agendy."
        '
        'cklPanely
        '
        Me.cklPanely.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cklPanely.CheckOnClick = True
        Me.cklPanely.Location = New System.Drawing.Point(50, 47)
        Me.cklPanely.Name = "cklPanely"
        Me.cklPanely.Size = New System.Drawing.Size(324, 213)
        Me.cklPanely.TabIndex = 1
        '
        'frmInfoPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(386, 315)
        Me.Controls.Add(Me.cklPanely)
        Me.Name = "frmInfoPanel"
        Me.Text = "Informační panel"
        Me.Controls.SetChildIndex(Me.panTlacitka, 0)
        Me.Controls.SetChildIndex(Me.picObrazek, 0)
        Me.Controls.SetChildIndex(Me.txtText, 0)
        Me.Controls.SetChildIndex(Me.cklPanely, 0)
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cklPanely As System.Windows.Forms.CheckedListBox
End Class
