<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PopupForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerNonUserCode()>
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
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.Location = New System.Drawing.Point(0, 2)
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(807, 325)
        Me.grdTabulka.TabIndex = 2
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.OptionsView.ShowIndicator = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(0, 335)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(807, 33)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "Ok"
        '
        'PopupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 370)
        Me.Controls.Add(Me.grdTabulka)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PopupForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Výběr"
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
End Class
