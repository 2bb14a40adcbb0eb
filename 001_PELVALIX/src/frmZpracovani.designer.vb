<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZpracovani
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
        Me.bsZacatek = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsKonec = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblZacatek = New System.Windows.Forms.Label()
        Me.lblKonec = New System.Windows.Forms.Label()
        Me.btnPrerusit = New System.Windows.Forms.Button()
        Me.btnSaveAndNext = New System.Windows.Forms.Button()
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.panSirotek = New System.Windows.Forms.Panel()
        Me.lblMinut = New System.Windows.Forms.Label()
        Me.txtMinutSirotek = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPocetSirotek = New System.Windows.Forms.TextBox()
        Me.lblPocet = New System.Windows.Forms.Label()
        Me.btnIgnoreAndNext = New System.Windows.Forms.Button()
        Me.btnIgnoreAndClose = New System.Windows.Forms.Button()
        Me.lblJednotka = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.panNecas = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPocetUkonu = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.bsZacatek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKonec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panSirotek.SuspendLayout()
        Me.panNecas.SuspendLayout()
        Me.SuspendLayout()
        '
        'bsZacatek
        '
        Me.bsZacatek.DataSource = GetType(PELVALIX.CTECKADATA)
        '
        'bsKonec
        '
        Me.bsKonec.DataSource = GetType(PELVALIX.CTECKADATA)
        '
        'lblZacatek
        '
        Me.lblZacatek.AutoSize = True
        Me.lblZacatek.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsZacatek, "POPIS", True))
        Me.lblZacatek.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZacatek.Location = New System.Drawing.Point(137, 9)
        Me.lblZacatek.Name = "lblZacatek"
        Me.lblZacatek.Size = New System.Drawing.Size(10, 13)
        Me.lblZacatek.TabIndex = 1
        Me.lblZacatek.Text = "."
        '
        'lblKonec
        '
        Me.lblKonec.AutoSize = True
        Me.lblKonec.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKonec, "POPIS", True))
        Me.lblKonec.Location = New System.Drawing.Point(137, 26)
        Me.lblKonec.Name = "lblKonec"
        Me.lblKonec.Size = New System.Drawing.Size(10, 15)
        Me.lblKonec.TabIndex = 3
        Me.lblKonec.Text = "."
        '
        'btnPrerusit
        '
        Me.btnPrerusit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrerusit.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnPrerusit.Location = New System.Drawing.Point(610, 242)
        Me.btnPrerusit.Name = "btnPrerusit"
        Me.btnPrerusit.Size = New System.Drawing.Size(162, 28)
        Me.btnPrerusit.TabIndex = 12
        Me.btnPrerusit.Text = "Přerušit ukládání"
        Me.btnPrerusit.UseVisualStyleBackColor = True
        '
        'btnSaveAndNext
        '
        Me.btnSaveAndNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveAndNext.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnSaveAndNext.Location = New System.Drawing.Point(16, 208)
        Me.btnSaveAndNext.Name = "btnSaveAndNext"
        Me.btnSaveAndNext.Size = New System.Drawing.Size(164, 28)
        Me.btnSaveAndNext.TabIndex = 8
        Me.btnSaveAndNext.Text = "&Uložit a pokračovat"
        Me.btnSaveAndNext.UseVisualStyleBackColor = True
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveAndClose.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnSaveAndClose.Location = New System.Drawing.Point(16, 242)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(164, 28)
        Me.btnSaveAndClose.TabIndex = 10
        Me.btnSaveAndClose.Text = "Uložit a u&končit zpracování"
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'panSirotek
        '
        Me.panSirotek.Controls.Add(Me.lblMinut)
        Me.panSirotek.Controls.Add(Me.txtMinutSirotek)
        Me.panSirotek.Controls.Add(Me.Label3)
        Me.panSirotek.Controls.Add(Me.txtPocetSirotek)
        Me.panSirotek.Controls.Add(Me.lblPocet)
        Me.panSirotek.Location = New System.Drawing.Point(16, 56)
        Me.panSirotek.Name = "panSirotek"
        Me.panSirotek.Size = New System.Drawing.Size(756, 104)
        Me.panSirotek.TabIndex = 5
        Me.panSirotek.Visible = False
        '
        'lblMinut
        '
        Me.lblMinut.AutoSize = True
        Me.lblMinut.Location = New System.Drawing.Point(651, 83)
        Me.lblMinut.Name = "lblMinut"
        Me.lblMinut.Size = New System.Drawing.Size(42, 15)
        Me.lblMinut.TabIndex = 3
        Me.lblMinut.Text = "Minut:"
        '
        'txtMinutSirotek
        '
        Me.txtMinutSirotek.Location = New System.Drawing.Point(695, 80)
        Me.txtMinutSirotek.Name = "txtMinutSirotek"
        Me.txtMinutSirotek.Size = New System.Drawing.Size(45, 23)
        Me.txtMinutSirotek.TabIndex = 4
        Me.txtMinutSirotek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(17, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(723, 37)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Tento zázanam je osiřelý. To znamená, že kód je sejmut pouze jednou, není tedy k " & _
    "dispozici časové rozmezí, z něhož by bylo možné dopočítat počet. Zadejte proto p" & _
    "očet ručně."
        '
        'txtPocetSirotek
        '
        Me.txtPocetSirotek.Location = New System.Drawing.Point(695, 53)
        Me.txtPocetSirotek.Name = "txtPocetSirotek"
        Me.txtPocetSirotek.Size = New System.Drawing.Size(45, 23)
        Me.txtPocetSirotek.TabIndex = 2
        Me.txtPocetSirotek.Text = "1"
        Me.txtPocetSirotek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPocet
        '
        Me.lblPocet.AutoSize = True
        Me.lblPocet.Location = New System.Drawing.Point(651, 56)
        Me.lblPocet.Name = "lblPocet"
        Me.lblPocet.Size = New System.Drawing.Size(40, 15)
        Me.lblPocet.TabIndex = 1
        Me.lblPocet.Text = "Počet:"
        '
        'btnIgnoreAndNext
        '
        Me.btnIgnoreAndNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIgnoreAndNext.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnIgnoreAndNext.Location = New System.Drawing.Point(186, 208)
        Me.btnIgnoreAndNext.Name = "btnIgnoreAndNext"
        Me.btnIgnoreAndNext.Size = New System.Drawing.Size(164, 28)
        Me.btnIgnoreAndNext.TabIndex = 9
        Me.btnIgnoreAndNext.Text = "&Ignorovat a pokračovat"
        Me.btnIgnoreAndNext.UseVisualStyleBackColor = True
        '
        'btnIgnoreAndClose
        '
        Me.btnIgnoreAndClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIgnoreAndClose.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnIgnoreAndClose.Location = New System.Drawing.Point(186, 242)
        Me.btnIgnoreAndClose.Name = "btnIgnoreAndClose"
        Me.btnIgnoreAndClose.Size = New System.Drawing.Size(164, 28)
        Me.btnIgnoreAndClose.TabIndex = 11
        Me.btnIgnoreAndClose.Text = "I&gnorovat a ukončit zpracování"
        Me.btnIgnoreAndClose.UseVisualStyleBackColor = True
        '
        'lblJednotka
        '
        Me.lblJednotka.AutoSize = True
        Me.lblJednotka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsZacatek, "JEDNOTKAUKONU", True))
        Me.lblJednotka.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblJednotka.Location = New System.Drawing.Point(106, 179)
        Me.lblJednotka.Name = "lblJednotka"
        Me.lblJednotka.Size = New System.Drawing.Size(10, 13)
        Me.lblJednotka.TabIndex = 7
        Me.lblJednotka.Text = "."
        Me.lblJednotka.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 179)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Jednotka úkonu:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Tento čárový kód:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Následující čárový kód:"
        '
        'panNecas
        '
        Me.panNecas.Controls.Add(Me.Label6)
        Me.panNecas.Controls.Add(Me.txtPocetUkonu)
        Me.panNecas.Controls.Add(Me.Label7)
        Me.panNecas.Location = New System.Drawing.Point(16, 56)
        Me.panNecas.Name = "panNecas"
        Me.panNecas.Size = New System.Drawing.Size(756, 104)
        Me.panNecas.TabIndex = 4
        Me.panNecas.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(17, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(723, 37)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Tento úkon není účtován v hodinách. Z časového rozmezí proto nelze vyčíst počet. Z" & _
    "adejte, prosím, počet ručně"
        '
        'txtPocetUkonu
        '
        Me.txtPocetUkonu.Location = New System.Drawing.Point(695, 68)
        Me.txtPocetUkonu.Name = "txtPocetUkonu"
        Me.txtPocetUkonu.Size = New System.Drawing.Size(45, 23)
        Me.txtPocetUkonu.TabIndex = 2
        Me.txtPocetUkonu.Text = "1"
        Me.txtPocetUkonu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(651, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Počet:"
        '
        'frmZpracovani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(784, 275)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblJednotka)
        Me.Controls.Add(Me.btnIgnoreAndClose)
        Me.Controls.Add(Me.btnIgnoreAndNext)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnSaveAndNext)
        Me.Controls.Add(Me.btnPrerusit)
        Me.Controls.Add(Me.lblKonec)
        Me.Controls.Add(Me.lblZacatek)
        Me.Controls.Add(Me.panSirotek)
        Me.Controls.Add(Me.panNecas)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.Resources.barcode
        Me.Name = "frmZpracovani"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zpracování dat ze čteček"
        CType(Me.bsZacatek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKonec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSirotek.ResumeLayout(False)
        Me.panSirotek.PerformLayout()
        Me.panNecas.ResumeLayout(False)
        Me.panNecas.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsZacatek As System.Windows.Forms.BindingSource
    Friend WithEvents bsKonec As System.Windows.Forms.BindingSource
    Friend WithEvents lblZacatek As System.Windows.Forms.Label
    Friend WithEvents lblKonec As System.Windows.Forms.Label
    Friend WithEvents btnPrerusit As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndNext As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents panSirotek As System.Windows.Forms.Panel
    Friend WithEvents txtPocetSirotek As System.Windows.Forms.TextBox
    Friend WithEvents lblPocet As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnIgnoreAndNext As System.Windows.Forms.Button
    Friend WithEvents btnIgnoreAndClose As System.Windows.Forms.Button
    Friend WithEvents lblJednotka As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents panNecas As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPocetUkonu As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMinut As System.Windows.Forms.Label
    Friend WithEvents txtMinutSirotek As System.Windows.Forms.TextBox

End Class
