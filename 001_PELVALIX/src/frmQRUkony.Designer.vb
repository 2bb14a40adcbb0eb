<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQRUkony
    Inherits frmBasicEdit

    'Component overrides dispose to clean up the component list.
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

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bsTabulka = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.lblPocetRadku = New System.Windows.Forms.Label()
        Me.lblPocetNadpis = New System.Windows.Forms.Label()
        Me.btnDolu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNahoru = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.Location = New System.Drawing.Point(14, 42)
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(593, 450)
        Me.grdTabulka.TabIndex = 2
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdTabulkaView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdTabulkaView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaView.OptionsCustomization.AllowSort = False
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        '
        'bsTabulka
        '
        Me.bsTabulka.DataSource = GetType(FnQrMultiResult)
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(QR)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.Location = New System.Drawing.Point(88, 13)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(248, 23)
        Me.txtNazev.TabIndex = 1
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.BackColor = System.Drawing.Color.Transparent
        Me.lblNazev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNazev.Location = New System.Drawing.Point(12, 16)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNazev.Size = New System.Drawing.Size(45, 15)
        Me.lblNazev.TabIndex = 0
        Me.lblNazev.Text = "Název:"
        Me.lblNazev.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPocetRadku
        '
        Me.lblPocetRadku.AutoSize = True
        Me.lblPocetRadku.Location = New System.Drawing.Point(155, 495)
        Me.lblPocetRadku.Name = "lblPocetRadku"
        Me.lblPocetRadku.Size = New System.Drawing.Size(16, 15)
        Me.lblPocetRadku.TabIndex = 6
        Me.lblPocetRadku.Text = "..."
        '
        'lblPocetNadpis
        '
        Me.lblPocetNadpis.AutoSize = True
        Me.lblPocetNadpis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPocetNadpis.Location = New System.Drawing.Point(12, 495)
        Me.lblPocetNadpis.Name = "lblPocetNadpis"
        Me.lblPocetNadpis.Size = New System.Drawing.Size(145, 15)
        Me.lblPocetNadpis.TabIndex = 5
        Me.lblPocetNadpis.Text = "Počet označených řádků:"
        '
        'btnDolu
        '
        Me.btnDolu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDolu.Appearance.Options.UseTextOptions = True
        Me.btnDolu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnDolu.Image = Global.PELVALIX.My.Resources.Resources.dolu16x16
        Me.btnDolu.Location = New System.Drawing.Point(613, 81)
        Me.btnDolu.Name = "btnDolu"
        Me.btnDolu.Size = New System.Drawing.Size(112, 32)
        Me.btnDolu.TabIndex = 4
        Me.btnDolu.Text = "Dolu"
        Me.btnDolu.ToolTip = "Posune záložku níže"
        '
        'btnNahoru
        '
        Me.btnNahoru.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNahoru.Appearance.Options.UseTextOptions = True
        Me.btnNahoru.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnNahoru.Image = Global.PELVALIX.My.Resources.Resources.nahoru16x16
        Me.btnNahoru.Location = New System.Drawing.Point(613, 42)
        Me.btnNahoru.Name = "btnNahoru"
        Me.btnNahoru.Size = New System.Drawing.Size(112, 32)
        Me.btnNahoru.TabIndex = 3
        Me.btnNahoru.Text = "Nahoru"
        Me.btnNahoru.ToolTip = "Posune záložku výše"
        '
        'frmQRUkony
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 554)
        Me.Controls.Add(Me.btnDolu)
        Me.Controls.Add(Me.btnNahoru)
        Me.Controls.Add(Me.lblPocetRadku)
        Me.Controls.Add(Me.lblPocetNadpis)
        Me.Controls.Add(Me.lblNazev)
        Me.Controls.Add(Me.txtNazev)
        Me.Controls.Add(Me.grdTabulka)
        Me.Name = "frmQRUkony"
        Me.Text = "Multi-QR"
        Me.Controls.SetChildIndex(Me.grdTabulka, 0)
        Me.Controls.SetChildIndex(Me.txtNazev, 0)
        Me.Controls.SetChildIndex(Me.lblNazev, 0)
        Me.Controls.SetChildIndex(Me.lblPocetNadpis, 0)
        Me.Controls.SetChildIndex(Me.lblPocetRadku, 0)
        Me.Controls.SetChildIndex(Me.btnNahoru, 0)
        Me.Controls.SetChildIndex(Me.btnDolu, 0)
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Private WithEvents lblNazev As System.Windows.Forms.Label
    Friend WithEvents bsTabulka As System.Windows.Forms.BindingSource
    Friend WithEvents lblPocetRadku As Label
    Friend WithEvents lblPocetNadpis As Label
    Friend WithEvents btnDolu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNahoru As DevExpress.XtraEditors.SimpleButton
End Class
