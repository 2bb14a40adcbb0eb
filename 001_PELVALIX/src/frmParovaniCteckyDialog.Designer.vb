<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParovaniCteckyDialog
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
        Me.cmbParovani = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPopis = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbPracovnik2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPracovnik2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbParovani
        '
        Me.cmbParovani.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParovani.FormattingEnabled = True
        Me.cmbParovani.Items.AddRange(New Object() {"--Zvolte jednu možnost--", "Přiřadit pracovníkovi na dobu neurčitou", "Přiřadit pracovníka řídícím čárovým kódem"})
        Me.cmbParovani.Location = New System.Drawing.Point(12, 33)
        Me.cmbParovani.Name = "cmbParovani"
        Me.cmbParovani.Size = New System.Drawing.Size(260, 23)
        Me.cmbParovani.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Jak chcete párovat tuto čtečku?"
        '
        'lblPopis
        '
        Me.lblPopis.Location = New System.Drawing.Point(12, 69)
        Me.lblPopis.Name = "lblPopis"
        Me.lblPopis.Size = New System.Drawing.Size(260, 131)
        Me.lblPopis.TabIndex = 2
        Me.lblPopis.Text = "."
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Location = New System.Drawing.Point(12, 243)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(260, 30)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'cmbPracovnik2
        '
        Me.cmbPracovnik2.EditValue = ""
        Me.cmbPracovnik2.Location = New System.Drawing.Point(12, 217)
        Me.cmbPracovnik2.Name = "cmbPracovnik2"
        Me.cmbPracovnik2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPracovnik2.Properties.NullText = ""
        Me.cmbPracovnik2.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbPracovnik2.Size = New System.Drawing.Size(260, 20)
        Me.cmbPracovnik2.TabIndex = 3
        '
        'frmParovaniCteckyDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(284, 285)
        Me.Controls.Add(Me.cmbPracovnik2)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblPopis)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbParovani)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.moznosti_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmParovaniCteckyDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Párování čtečky"
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPracovnik2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbParovani As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPopis As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbPracovnik2 As DevExpress.XtraEditors.SearchLookUpEdit
End Class
