<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmVizualizaceAppointment
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.lblUkon = New System.Windows.Forms.Label()
        Me.txtUkon = New System.Windows.Forms.TextBox()
        Me.lblKlient = New System.Windows.Forms.Label()
        Me.txtKlient = New System.Windows.Forms.TextBox()
        Me.lblPecovatelka = New System.Windows.Forms.Label()
        Me.txtPecovatelka = New System.Windows.Forms.TextBox()
        Me.lblSkupina = New System.Windows.Forms.Label()
        Me.txtSkupina = New System.Windows.Forms.TextBox()
        Me.lblCas = New System.Windows.Forms.Label()
        Me.txtCas = New System.Windows.Forms.TextBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblUkon
        '
        Me.lblUkon.AutoSize = True
        Me.lblUkon.Location = New System.Drawing.Point(12, 15)
        Me.lblUkon.Name = "lblUkon"
        Me.lblUkon.TabIndex = 0
        Me.lblUkon.Text = "Úkon:"
        '
        'txtUkon
        '
        Me.txtUkon.Location = New System.Drawing.Point(100, 12)
        Me.txtUkon.Name = "txtUkon"
        Me.txtUkon.ReadOnly = True
        Me.txtUkon.Size = New System.Drawing.Size(300, 20)
        Me.txtUkon.TabIndex = 1
        '
        'lblKlient
        '
        Me.lblKlient.AutoSize = True
        Me.lblKlient.Location = New System.Drawing.Point(12, 43)
        Me.lblKlient.Name = "lblKlient"
        Me.lblKlient.TabIndex = 2
        Me.lblKlient.Text = "Klient:"
        '
        'txtKlient
        '
        Me.txtKlient.Location = New System.Drawing.Point(100, 40)
        Me.txtKlient.Name = "txtKlient"
        Me.txtKlient.ReadOnly = True
        Me.txtKlient.Size = New System.Drawing.Size(300, 20)
        Me.txtKlient.TabIndex = 3
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.AutoSize = True
        Me.lblPecovatelka.Location = New System.Drawing.Point(12, 71)
        Me.lblPecovatelka.Name = "lblPecovatelka"
        Me.lblPecovatelka.TabIndex = 4
        Me.lblPecovatelka.Text = "Pečovatelka:"
        '
        'txtPecovatelka
        '
        Me.txtPecovatelka.Location = New System.Drawing.Point(100, 68)
        Me.txtPecovatelka.Name = "txtPecovatelka"
        Me.txtPecovatelka.ReadOnly = True
        Me.txtPecovatelka.Size = New System.Drawing.Size(300, 20)
        Me.txtPecovatelka.TabIndex = 5
        '
        'lblSkupina
        '
        Me.lblSkupina.AutoSize = True
        Me.lblSkupina.Location = New System.Drawing.Point(12, 99)
        Me.lblSkupina.Name = "lblSkupina"
        Me.lblSkupina.TabIndex = 6
        Me.lblSkupina.Text = "Skupiny:"
        '
        'txtSkupina
        '
        Me.txtSkupina.Location = New System.Drawing.Point(100, 96)
        Me.txtSkupina.Name = "txtSkupina"
        Me.txtSkupina.ReadOnly = True
        Me.txtSkupina.Size = New System.Drawing.Size(300, 20)
        Me.txtSkupina.TabIndex = 7
        '
        'lblCas
        '
        Me.lblCas.AutoSize = True
        Me.lblCas.Location = New System.Drawing.Point(12, 127)
        Me.lblCas.Name = "lblCas"
        Me.lblCas.TabIndex = 8
        Me.lblCas.Text = "Čas:"
        '
        'txtCas
        '
        Me.txtCas.Location = New System.Drawing.Point(100, 124)
        Me.txtCas.Name = "txtCas"
        Me.txtCas.ReadOnly = True
        Me.txtCas.Size = New System.Drawing.Size(300, 20)
        Me.txtCas.TabIndex = 9
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Location = New System.Drawing.Point(325, 156)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 27)
        Me.btnOk.TabIndex = 10
        Me.btnOk.Text = "OK"
        '
        'frmVizualizaceAppointment
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOk
        Me.ClientSize = New System.Drawing.Size(414, 196)
        Me.Controls.Add(Me.lblUkon)
        Me.Controls.Add(Me.txtUkon)
        Me.Controls.Add(Me.lblKlient)
        Me.Controls.Add(Me.txtKlient)
        Me.Controls.Add(Me.lblPecovatelka)
        Me.Controls.Add(Me.txtPecovatelka)
        Me.Controls.Add(Me.lblSkupina)
        Me.Controls.Add(Me.txtSkupina)
        Me.Controls.Add(Me.lblCas)
        Me.Controls.Add(Me.txtCas)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVizualizaceAppointment"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Návštěva"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblUkon As System.Windows.Forms.Label
    Friend WithEvents txtUkon As System.Windows.Forms.TextBox
    Friend WithEvents lblKlient As System.Windows.Forms.Label
    Friend WithEvents txtKlient As System.Windows.Forms.TextBox
    Friend WithEvents lblPecovatelka As System.Windows.Forms.Label
    Friend WithEvents txtPecovatelka As System.Windows.Forms.TextBox
    Friend WithEvents lblSkupina As System.Windows.Forms.Label
    Friend WithEvents txtSkupina As System.Windows.Forms.TextBox
    Friend WithEvents lblCas As System.Windows.Forms.Label
    Friend WithEvents txtCas As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
