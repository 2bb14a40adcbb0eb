Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Primitive
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Win.Base
Imports DevExpress.XtraGauges.Win.Gauges.Circular

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmServis
    Inherits System.Windows.Forms.Form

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
        Dim ScaleLabel1 As DevExpress.XtraGauges.Core.Model.ScaleLabel = New DevExpress.XtraGauges.Core.Model.ScaleLabel()
        Dim ArcScaleRange1 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange2 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange3 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange4 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Me.ArcScaleBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent()
        Me.ArcScaleComponent = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleNeedleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.CircularGauge1 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ArcScaleSpindleCapComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent()
        Me.pingControl = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.lblPing = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCheckDebug = New System.Windows.Forms.Button()
        Me.chkDebug = New System.Windows.Forms.CheckBox()
        Me.lnkSqlRunner = New System.Windows.Forms.LinkLabel()
        Me.lnkmanualBackup = New System.Windows.Forms.LinkLabel()
        Me.btnValidaceAdres = New System.Windows.Forms.Button()
        Me.btnSkoleni = New System.Windows.Forms.Button()
        Me.btnSablonyZaloha = New System.Windows.Forms.Button()
        Me.btnSablonyObnova = New System.Windows.Forms.Button()
        CType(Me.ArcScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CircularGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleSpindleCapComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ArcScaleBackgroundLayerComponent1
        '
        Me.ArcScaleBackgroundLayerComponent1.ArcScale = Me.ArcScaleComponent
        Me.ArcScaleBackgroundLayerComponent1.Name = "bg"
        Me.ArcScaleBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType.ArcScale_CircularFull4
        Me.ArcScaleBackgroundLayerComponent1.ZOrder = 1000
        '
        'ArcScaleComponent
        '
        Me.ArcScaleComponent.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.ArcScaleComponent.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent.EndAngle = 60.0!
        ScaleLabel1.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Black")
        ScaleLabel1.FormatString = "{1:F0} {0}"
        ScaleLabel1.Name = "Label"
        ScaleLabel1.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 200.0!)
        ScaleLabel1.Text = "ms"
        Me.ArcScaleComponent.Labels.AddRange(New DevExpress.XtraGauges.Core.Model.ILabel() {ScaleLabel1})
        Me.ArcScaleComponent.MajorTickCount = 17
        Me.ArcScaleComponent.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.CircularRectangular4
        Me.ArcScaleComponent.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.Oriented
        Me.ArcScaleComponent.MaxValue = 400.0!
        Me.ArcScaleComponent.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.CircularSquare4
        Me.ArcScaleComponent.Name = "scale1"
        ArcScaleRange1.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#9EC968")
        ArcScaleRange1.EndThickness = 14.0!
        ArcScaleRange1.EndValue = 50.0!
        ArcScaleRange1.Name = "Range0"
        ArcScaleRange1.ShapeOffset = 0.0!
        ArcScaleRange1.StartThickness = 14.0!
        ArcScaleRange2.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#FED96D")
        ArcScaleRange2.EndThickness = 14.0!
        ArcScaleRange2.EndValue = 100.0!
        ArcScaleRange2.Name = "Range1"
        ArcScaleRange2.ShapeOffset = 0.0!
        ArcScaleRange2.StartThickness = 14.0!
        ArcScaleRange2.StartValue = 51.0!
        ArcScaleRange3.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#EF8C75")
        ArcScaleRange3.EndThickness = 14.0!
        ArcScaleRange3.EndValue = 300.0!
        ArcScaleRange3.Name = "Range2"
        ArcScaleRange3.ShapeOffset = 0.0!
        ArcScaleRange3.StartThickness = 14.0!
        ArcScaleRange3.StartValue = 101.0!
        ArcScaleRange4.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#C00000")
        ArcScaleRange4.EndThickness = 14.0!
        ArcScaleRange4.EndValue = 400.0!
        ArcScaleRange4.Name = "Range3"
        ArcScaleRange4.ShapeOffset = 0.0!
        ArcScaleRange4.StartThickness = 14.0!
        ArcScaleRange4.StartValue = 301.0!
        Me.ArcScaleComponent.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {ArcScaleRange1, ArcScaleRange2, ArcScaleRange3, ArcScaleRange4})
        Me.ArcScaleComponent.StartAngle = -240.0!
        '
        'ArcScaleNeedleComponent1
        '
        Me.ArcScaleNeedleComponent1.ArcScale = Me.ArcScaleComponent
        Me.ArcScaleNeedleComponent1.EndOffset = 5.0!
        Me.ArcScaleNeedleComponent1.Name = "needle"
        Me.ArcScaleNeedleComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.NeedleShapeType.CircularFull4
        Me.ArcScaleNeedleComponent1.ZOrder = -50
        '
        'CircularGauge1
        '
        Me.CircularGauge1.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent() {Me.ArcScaleBackgroundLayerComponent1})
        Me.CircularGauge1.Bounds = New System.Drawing.Rectangle(6, 6, 272, 272)
        Me.CircularGauge1.Name = "CircularGauge1"
        Me.CircularGauge1.Needles.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent() {Me.ArcScaleNeedleComponent1})
        Me.CircularGauge1.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent})
        Me.CircularGauge1.SpindleCaps.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent() {Me.ArcScaleSpindleCapComponent1})
        '
        'ArcScaleSpindleCapComponent1
        '
        Me.ArcScaleSpindleCapComponent1.ArcScale = Me.ArcScaleComponent
        Me.ArcScaleSpindleCapComponent1.Name = "cGauge1_SpindleCap1"
        Me.ArcScaleSpindleCapComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.SpindleCapShapeType.Style4
        Me.ArcScaleSpindleCapComponent1.Size = New System.Drawing.SizeF(25.0!, 25.0!)
        Me.ArcScaleSpindleCapComponent1.ZOrder = -100
        '
        'pingControl
        '
        Me.pingControl.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge1})
        Me.pingControl.Location = New System.Drawing.Point(13, 54)
        Me.pingControl.Name = "pingControl"
        Me.pingControl.Size = New System.Drawing.Size(284, 284)
        Me.pingControl.TabIndex = 3
        '
        'lblPing
        '
        Me.lblPing.AutoSize = True
        Me.lblPing.Location = New System.Drawing.Point(10, 38)
        Me.lblPing.Name = "lblPing"
        Me.lblPing.Size = New System.Drawing.Size(125, 15)
        Me.lblPing.TabIndex = 2
        Me.lblPing.Text = "Latence k SQL serveru:"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(13, 429)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(284, 30)
        Me.btnOk.TabIndex = 10
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCheckDebug
        '
        Me.btnCheckDebug.Location = New System.Drawing.Point(154, 4)
        Me.btnCheckDebug.Name = "btnCheckDebug"
        Me.btnCheckDebug.Size = New System.Drawing.Size(143, 30)
        Me.btnCheckDebug.TabIndex = 1
        Me.btnCheckDebug.Text = "Vyzkoušet debug režim"
        Me.btnCheckDebug.UseVisualStyleBackColor = True
        '
        'chkDebug
        '
        Me.chkDebug.AutoSize = True
        Me.chkDebug.Location = New System.Drawing.Point(13, 12)
        Me.chkDebug.Name = "chkDebug"
        Me.chkDebug.Size = New System.Drawing.Size(140, 19)
        Me.chkDebug.TabIndex = 0
        Me.chkDebug.Text = "Zapnout debug režim"
        Me.chkDebug.UseVisualStyleBackColor = True
        '
        'lnkSqlRunner
        '
        Me.lnkSqlRunner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkSqlRunner.AutoSize = True
        Me.lnkSqlRunner.Location = New System.Drawing.Point(226, 413)
        Me.lnkSqlRunner.Name = "lnkSqlRunner"
        Me.lnkSqlRunner.Size = New System.Drawing.Size(77, 15)
        Me.lnkSqlRunner.TabIndex = 9
        Me.lnkSqlRunner.TabStop = True
        Me.lnkSqlRunner.Text = "T-SQL runner"
        '
        'lnkmanualBackup
        '
        Me.lnkmanualBackup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkmanualBackup.AutoSize = True
        Me.lnkmanualBackup.Location = New System.Drawing.Point(12, 413)
        Me.lnkmanualBackup.Name = "lnkmanualBackup"
        Me.lnkmanualBackup.Size = New System.Drawing.Size(115, 15)
        Me.lnkmanualBackup.TabIndex = 8
        Me.lnkmanualBackup.TabStop = True
        Me.lnkmanualBackup.Tag = "zipit"
        Me.lnkmanualBackup.Text = "Pohotovostní záloha"
        '
        'btnValidaceAdres
        '
        Me.btnValidaceAdres.Location = New System.Drawing.Point(154, 344)
        Me.btnValidaceAdres.Name = "btnValidaceAdres"
        Me.btnValidaceAdres.Size = New System.Drawing.Size(143, 30)
        Me.btnValidaceAdres.TabIndex = 5
        Me.btnValidaceAdres.Text = "Validace adres"
        Me.btnValidaceAdres.UseVisualStyleBackColor = True
        '
        'btnSkoleni
        '
        Me.btnSkoleni.Location = New System.Drawing.Point(12, 344)
        Me.btnSkoleni.Name = "btnSkoleni"
        Me.btnSkoleni.Size = New System.Drawing.Size(136, 30)
        Me.btnSkoleni.TabIndex = 4
        Me.btnSkoleni.Text = "Školení..."
        Me.btnSkoleni.UseVisualStyleBackColor = True
        '
        'btnSablonyZaloha
        '
        Me.btnSablonyZaloha.Location = New System.Drawing.Point(12, 380)
        Me.btnSablonyZaloha.Name = "btnSablonyZaloha"
        Me.btnSablonyZaloha.Size = New System.Drawing.Size(136, 30)
        Me.btnSablonyZaloha.TabIndex = 6
        Me.btnSablonyZaloha.Text = "Záloha šablon"
        Me.btnSablonyZaloha.UseVisualStyleBackColor = True
        '
        'btnSablonyObnova
        '
        Me.btnSablonyObnova.Location = New System.Drawing.Point(154, 380)
        Me.btnSablonyObnova.Name = "btnSablonyObnova"
        Me.btnSablonyObnova.Size = New System.Drawing.Size(143, 30)
        Me.btnSablonyObnova.TabIndex = 7
        Me.btnSablonyObnova.Text = "Obnova šablon"
        Me.btnSablonyObnova.UseVisualStyleBackColor = True
        '
        'frmServis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(310, 472)
        Me.Controls.Add(Me.btnSablonyObnova)
        Me.Controls.Add(Me.btnSablonyZaloha)
        Me.Controls.Add(Me.btnSkoleni)
        Me.Controls.Add(Me.btnValidaceAdres)
        Me.Controls.Add(Me.lnkmanualBackup)
        Me.Controls.Add(Me.lnkSqlRunner)
        Me.Controls.Add(Me.pingControl)
        Me.Controls.Add(Me.lblPing)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCheckDebug)
        Me.Controls.Add(Me.chkDebug)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.moznosti_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmServis"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servisní modul"
        CType(Me.ArcScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CircularGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleSpindleCapComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents ArcScaleBackgroundLayerComponent1 As ArcScaleBackgroundLayerComponent
    Private WithEvents ArcScaleComponent As ArcScaleComponent
    Private WithEvents ArcScaleNeedleComponent1 As ArcScaleNeedleComponent
    Friend WithEvents CircularGauge1 As CircularGauge
    Private WithEvents ArcScaleSpindleCapComponent1 As ArcScaleSpindleCapComponent
    Friend WithEvents pingControl As GaugeControl
    Friend WithEvents lblPing As Label
    Friend WithEvents btnOk As Button
    Friend WithEvents btnCheckDebug As Button
    Friend WithEvents chkDebug As CheckBox
    Friend WithEvents lnkSqlRunner As LinkLabel
    Friend WithEvents lnkmanualBackup As LinkLabel
    Friend WithEvents btnValidaceAdres As Button
    Friend WithEvents btnSkoleni As Button
    Friend WithEvents btnSablonyZaloha As Button
    Friend WithEvents btnSablonyObnova As Button
End Class
