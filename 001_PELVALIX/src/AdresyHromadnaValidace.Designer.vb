<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdresyHromadnaValidace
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
        Me.ButtonValidace = New System.Windows.Forms.Button()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblRefGPS = New System.Windows.Forms.Label()
        Me.btnZapis = New System.Windows.Forms.Button()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRAJM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOSCIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colULICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMESTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPSC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADRESA_VALID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADRESA_CHECK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFIND_ULICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFIND_MESTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFIND_PSC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFIND_GPS = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonValidace
        '
        Me.ButtonValidace.Location = New System.Drawing.Point(12, 12)
        Me.ButtonValidace.Name = "ButtonValidace"
        Me.ButtonValidace.Size = New System.Drawing.Size(74, 22)
        Me.ButtonValidace.TabIndex = 2
        Me.ButtonValidace.Text = "Validace"
        Me.ButtonValidace.UseVisualStyleBackColor = True
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.DataSource = Me.bsData
        Me.grdTabulka.Location = New System.Drawing.Point(12, 40)
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(776, 398)
        Me.grdTabulka.TabIndex = 3
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.AdresyHromadnaValidaceRow)
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdTabulkaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPRAJM, Me.colOSCIS, Me.colULICE, Me.colMESTO, Me.colPSC, Me.colGPS, Me.colADRESA_VALID, Me.colADRESA_CHECK, Me.colFIND_ULICE, Me.colFIND_MESTO, Me.colFIND_PSC, Me.colFIND_GPS})
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.Editable = False
        Me.grdTabulkaView.OptionsBehavior.ReadOnly = True
        Me.grdTabulkaView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaView.OptionsSelection.MultiSelect = True
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.RowHeight = 22
        '
        'lblRefGPS
        '
        Me.lblRefGPS.AutoSize = True
        Me.lblRefGPS.Location = New System.Drawing.Point(91, 15)
        Me.lblRefGPS.Name = "lblRefGPS"
        Me.lblRefGPS.Size = New System.Drawing.Size(89, 13)
        Me.lblRefGPS.TabIndex = 0
        Me.lblRefGPS.Text = "Referenční GPS:"
        '
        'btnZapis
        '
        Me.btnZapis.Location = New System.Drawing.Point(714, 10)
        Me.btnZapis.Name = "btnZapis"
        Me.btnZapis.Size = New System.Drawing.Size(74, 22)
        Me.btnZapis.TabIndex = 1
        Me.btnZapis.Text = "Zapiš do DB"
        Me.btnZapis.UseVisualStyleBackColor = True
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        '
        'colPRAJM
        '
        Me.colPRAJM.FieldName = "PRAJM"
        Me.colPRAJM.Name = "colPRAJM"
        Me.colPRAJM.Visible = True
        Me.colPRAJM.VisibleIndex = 1
        '
        'colOSCIS
        '
        Me.colOSCIS.FieldName = "OSCIS"
        Me.colOSCIS.Name = "colOSCIS"
        Me.colOSCIS.Visible = True
        Me.colOSCIS.VisibleIndex = 2
        '
        'colULICE
        '
        Me.colULICE.FieldName = "ULICE"
        Me.colULICE.Name = "colULICE"
        Me.colULICE.Visible = True
        Me.colULICE.VisibleIndex = 3
        '
        'colMESTO
        '
        Me.colMESTO.FieldName = "MESTO"
        Me.colMESTO.Name = "colMESTO"
        Me.colMESTO.Visible = True
        Me.colMESTO.VisibleIndex = 4
        '
        'colPSC
        '
        Me.colPSC.FieldName = "PSC"
        Me.colPSC.Name = "colPSC"
        Me.colPSC.Visible = True
        Me.colPSC.VisibleIndex = 5
        '
        'colGPS
        '
        Me.colGPS.FieldName = "GPS"
        Me.colGPS.Name = "colGPS"
        Me.colGPS.Visible = True
        Me.colGPS.VisibleIndex = 6
        '
        'colADRESA_VALID
        '
        Me.colADRESA_VALID.FieldName = "ADRESA_VALID"
        Me.colADRESA_VALID.Name = "colADRESA_VALID"
        Me.colADRESA_VALID.Visible = True
        Me.colADRESA_VALID.VisibleIndex = 7
        '
        'colADRESA_CHECK
        '
        Me.colADRESA_CHECK.FieldName = "ADRESA_CHECK"
        Me.colADRESA_CHECK.Name = "colADRESA_CHECK"
        Me.colADRESA_CHECK.Visible = True
        Me.colADRESA_CHECK.VisibleIndex = 8
        '
        'colFIND_ULICE
        '
        Me.colFIND_ULICE.FieldName = "FIND_ULICE"
        Me.colFIND_ULICE.Name = "colFIND_ULICE"
        Me.colFIND_ULICE.Visible = True
        Me.colFIND_ULICE.VisibleIndex = 9
        '
        'colFIND_MESTO
        '
        Me.colFIND_MESTO.FieldName = "FIND_MESTO"
        Me.colFIND_MESTO.Name = "colFIND_MESTO"
        Me.colFIND_MESTO.Visible = True
        Me.colFIND_MESTO.VisibleIndex = 10
        '
        'colFIND_PSC
        '
        Me.colFIND_PSC.FieldName = "FIND_PSC"
        Me.colFIND_PSC.Name = "colFIND_PSC"
        Me.colFIND_PSC.Visible = True
        Me.colFIND_PSC.VisibleIndex = 11
        '
        'colFIND_GPS
        '
        Me.colFIND_GPS.FieldName = "FIND_GPS"
        Me.colFIND_GPS.Name = "colFIND_GPS"
        Me.colFIND_GPS.Visible = True
        Me.colFIND_GPS.VisibleIndex = 12
        '
        'AdresyHromadnaValidace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btnZapis)
        Me.Controls.Add(Me.lblRefGPS)
        Me.Controls.Add(Me.grdTabulka)
        Me.Controls.Add(Me.ButtonValidace)
        Me.Name = "AdresyHromadnaValidace"
        Me.Text = "Validace adres klientů"
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonValidace As System.Windows.Forms.Button
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents lblRefGPS As Label
    Friend WithEvents btnZapis As Button
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRAJM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOSCIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colULICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMESTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPSC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADRESA_VALID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADRESA_CHECK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFIND_ULICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFIND_MESTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFIND_PSC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFIND_GPS As DevExpress.XtraGrid.Columns.GridColumn
End Class
