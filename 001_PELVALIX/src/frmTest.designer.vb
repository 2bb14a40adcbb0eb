<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTest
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
        Me.TabulkaControl1 = New PELVALIX.TabulkaControl()
        Me.TabulkaGridView1 = New PELVALIX.TabulkaGridView()
        CType(Me.TabulkaControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabulkaGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabulkaControl1
        '
        Me.TabulkaControl1.Location = New System.Drawing.Point(30, 12)
        Me.TabulkaControl1.MainView = Me.TabulkaGridView1
        Me.TabulkaControl1.Name = "TabulkaControl1"
        Me.TabulkaControl1.Size = New System.Drawing.Size(666, 387)
        Me.TabulkaControl1.TabIndex = 0
        Me.TabulkaControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TabulkaGridView1})
        '
        'TabulkaGridView1
        '
        Me.TabulkaGridView1.GridControl = Me.TabulkaControl1
        Me.TabulkaGridView1.Name = "TabulkaGridView1"
        '
        'frmTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TabulkaControl1)
        Me.Name = "frmTest"
        Me.Text = "frmTest"
        CType(Me.TabulkaControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabulkaGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabulkaControl1 As TabulkaControl
    Friend WithEvents TabulkaGridView1 As TabulkaGridView
End Class
