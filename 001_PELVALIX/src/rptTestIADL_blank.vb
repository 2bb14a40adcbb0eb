''' <summary>
''' Blank form for the IADL test. There are eight activities, each with three checkboxes worth 10, 5
''' and 0 points, so totals run from 0 to 80 in steps of 5. This matches the footer legend bands
''' 0-40, 45-75 and 80.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptTestIADL_blank
    Inherits clsWelberioReport

    ''' <summary>
    ''' Each activity block in Detail is 0.6 high and holds three 0.2 checkbox rows. Blocks start at
    ''' 0.2 below the header row, so the eighth ends at 5.0 and the total line sits at 5.12 inside
    ''' the 5.4375 section.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Label3, Label4 and Label21 form the header row at Top 0. Their extra-thick borders set it
    ''' apart from the thin-bordered activity blocks below.
    ''' </summary>
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The 10- and 5-point rows carry only left and right borders. Each block's 0-point row adds
    ''' the bottom line, and the top line of a block comes from the row above it: the header or the
    ''' previous block's 0-point row.
    ''' </summary>
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' Activity name cell, 0.6 high at Top 0.2, so it spans all three checkbox rows of the phone
    ''' block. The other name labels repeat this at 0.6 steps.
    ''' </summary>
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' Label20 is a caption only, 1.66 wide and without a border. No control in this layout sums
    ''' the checkboxes.
    ''' </summary>
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The column widths 0.99 + 4.65 + 1.45 add up to 7.0875, which is both PrintWidth and the A4
    ''' width 8.268 less two 0.59 margins. Widening one column means narrowing another.
    ''' </summary>
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' Checkbox numbers do not follow scoring order. Each box's Top places it in its block;
    ''' CheckBox3, the 0-point phone row, sits at 0.6.
    ''' </summary>
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Going by Top, CheckBox 3k-2, 3k-1 and 3k are the 10, 5 and 0 rows of activity k. They sit at
    ''' 0.2 + 0.6(k-1), plus 0, 0.2 and 0.4 respectively. For example, CheckBox14 has k = 5 and is
    ''' the 5-point row, at 0.2 + 2.4 + 0.2 = 2.8. Only the declaration order is shuffled.
    ''' </summary>
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox24 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' Empty bordered notes cells, one per activity, each 0.6 high and aligned with its block.
    ''' </summary>
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' ReportHeader is 1.45 high and holds the title, three captions spaced 0.2625 apart (0.377,
    ''' 0.639, 0.902) and the test-name line at 1.164.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label32, Label1 and Label34 are captions with no value fields beside them, so the rest of
    ''' each line stays blank.
    ''' </summary>
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' ReportFooter holds the scoring legend. It is added to Sections last, after PageFooter1, and
    ''' prints once after the Detail.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' PageHeader1 has height 0, so it takes no space on any page.
    ''' </summary>
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' PageFooter1 splits its 0.157-high line into three cells: lblZapati at 0, ReportInfo2 at
    ''' 2.362 and ReportInfo1 at 4.721. Their widths total 7.083, just inside PrintWidth 7.0875.
    ''' </summary>
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Page numbers and the run date are filled in by the report engine at print time.
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The d.M.yyyy H:mm pattern prints day, month and hour without leading zeros.
    ''' </summary>
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' The constructor only runs InitializeComponent, which builds every section and control and
    ''' registers the sections in order: report header, page header, detail, page footer, report
    ''' footer. The Detail holds static text only, and nothing is bound to the data source.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only the base report's disposal runs. This class adds nothing of its own to release.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptTestIADL_blank))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox24 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.CheckBox1, Me.Label5, Me.CheckBox2, Me.Label20, Me.Label21, Me.Label4, Me.Label6, Me.CheckBox4, Me.CheckBox5, Me.CheckBox3, Me.Label7, Me.CheckBox7, Me.CheckBox8, Me.Label8, Me.Label9, Me.CheckBox6, Me.CheckBox10, Me.CheckBox11, Me.CheckBox9, Me.CheckBox13, Me.CheckBox14, Me.CheckBox12, Me.Label10, Me.CheckBox16, Me.CheckBox17, Me.CheckBox15, Me.Label11, Me.Label12, Me.CheckBox19, Me.CheckBox20, Me.CheckBox18, Me.CheckBox22, Me.CheckBox23, Me.CheckBox24, Me.CheckBox21, Me.Label13, Me.Label14, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27})
        Me.Detail.Height = 5.4375!
        Me.Detail.Name = "Detail"
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Činnost"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 0.9897639!
        '
        'CheckBox1
        '
        Me.CheckBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 0.9897632!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Tag = "C"
        Me.CheckBox1.Text = "Vyhledá samostatně číslo, vytočí je (10 bodů)"
        Me.CheckBox1.Top = 0.2!
        Me.CheckBox1.Width = 4.646063!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.6000001!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = ""
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Telefonování"
        Me.Label5.Top = 0.2!
        Me.Label5.Width = 0.9897639!
        '
        'CheckBox2
        '
        Me.CheckBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox2.Height = 0.2!
        Me.CheckBox2.Left = 0.9897639!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Tag = "C"
        Me.CheckBox2.Text = "Zná několik čísel, odpovídá na zavolání (5 bodů)"
        Me.CheckBox2.Top = 0.4000001!
        Me.CheckBox2.Width = 4.646063!
        '
        'Label20
        '
        Me.Label20.Height = 0.2!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.Label20.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label20.Tag = "C"
        Me.Label20.Text = "CELKEM BODŮ:"
        Me.Label20.Top = 5.122835!
        Me.Label20.Width = 1.656299!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label21.Height = 0.2!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.635827!
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.Label21.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label21.Tag = "C"
        Me.Label21.Text = "Poznámka"
        Me.Label21.Top = 0.0!
        Me.Label21.Width = 1.451575!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.9897639!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.Label4.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Provedení činnosti"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 4.646063!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.6000001!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label6.Style = ""
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Transport"
        Me.Label6.Top = 0.8!
        Me.Label6.Width = 0.9897639!
        '
        'CheckBox4
        '
        Me.CheckBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox4.Height = 0.2!
        Me.CheckBox4.Left = 0.9897639!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Tag = "C"
        Me.CheckBox4.Text = "Cestuje samostatně dopravním prostředkem (10 bodů)"
        Me.CheckBox4.Top = 0.8!
        Me.CheckBox4.Width = 4.646063!
        '
        'CheckBox5
        '
        Me.CheckBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox5.Height = 0.2!
        Me.CheckBox5.Left = 0.9897639!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Tag = "C"
        Me.CheckBox5.Text = "Cestuje, je-li doprovázen (5 bodů)"
        Me.CheckBox5.Top = 1.0!
        Me.CheckBox5.Width = 4.646063!
        '
        'CheckBox3
        '
        Me.CheckBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox3.Height = 0.2!
        Me.CheckBox3.Left = 0.9897632!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Tag = "C"
        Me.CheckBox3.Text = "Nedokáže použít telefon (0 bodů)"
        Me.CheckBox3.Top = 0.6000001!
        Me.CheckBox3.Width = 4.646063!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.6000001!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = ""
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Nakupování"
        Me.Label7.Top = 1.4!
        Me.Label7.Width = 0.9897639!
        '
        'CheckBox7
        '
        Me.CheckBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox7.Height = 0.2!
        Me.CheckBox7.Left = 0.9897639!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Tag = "C"
        Me.CheckBox7.Text = "Dojde samostatně nakoupit (10 bodů)"
        Me.CheckBox7.Top = 1.4!
        Me.CheckBox7.Width = 4.646063!
        '
        'CheckBox8
        '
        Me.CheckBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox8.Height = 0.2!
        Me.CheckBox8.Left = 0.9897639!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Tag = "C"
        Me.CheckBox8.Text = "Nakoupí s doprovodem a radou další osoby (5 bodů)"
        Me.CheckBox8.Top = 1.6!
        Me.CheckBox8.Width = 4.646063!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.6000001!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label8.Style = ""
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Vaření"
        Me.Label8.Top = 2.0!
        Me.Label8.Width = 0.9897639!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.6000001!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label9.Style = ""
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Domácí péče"
        Me.Label9.Top = 2.6!
        Me.Label9.Width = 0.9897639!
        '
        'CheckBox6
        '
        Me.CheckBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox6.Height = 0.2!
        Me.CheckBox6.Left = 0.9897639!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Tag = "C"
        Me.CheckBox6.Text = "Vyžaduje pomoc druhé osoby, spec.upravený vůz apod. (0 bodů)"
        Me.CheckBox6.Top = 1.2!
        Me.CheckBox6.Width = 4.646063!
        '
        'CheckBox10
        '
        Me.CheckBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox10.Height = 0.2!
        Me.CheckBox10.Left = 0.9897639!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Tag = "C"
        Me.CheckBox10.Text = "Uvaří samostatně celé jídlo (10 bodů)"
        Me.CheckBox10.Top = 2.0!
        Me.CheckBox10.Width = 4.646063!
        '
        'CheckBox11
        '
        Me.CheckBox11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox11.Height = 0.2!
        Me.CheckBox11.Left = 0.9897639!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Tag = "C"
        Me.CheckBox11.Text = "Jídlo si ohřeje (5 bodů)"
        Me.CheckBox11.Top = 2.2!
        Me.CheckBox11.Width = 4.646063!
        '
        'CheckBox9
        '
        Me.CheckBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox9.Height = 0.2!
        Me.CheckBox9.Left = 0.9897639!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Tag = "C"
        Me.CheckBox9.Text = "Neschopen bez podstatné pomoci (0 bodů)"
        Me.CheckBox9.Top = 1.8!
        Me.CheckBox9.Width = 4.646063!
        '
        'CheckBox13
        '
        Me.CheckBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox13.Height = 0.2!
        Me.CheckBox13.Left = 0.9897639!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Tag = "C"
        Me.CheckBox13.Text = "Udržuje domácnost s výjimkou těžkých prací (10 bodů)"
        Me.CheckBox13.Top = 2.6!
        Me.CheckBox13.Width = 4.646063!
        '
        'CheckBox14
        '
        Me.CheckBox14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox14.Height = 0.2!
        Me.CheckBox14.Left = 0.9897639!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Tag = "C"
        Me.CheckBox14.Text = "Provede pouze lehčí práce, nebo neudrží přiměřenou čistotu (5 bodů)"
        Me.CheckBox14.Top = 2.8!
        Me.CheckBox14.Width = 4.646063!
        '
        'CheckBox12
        '
        Me.CheckBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox12.Height = 0.2!
        Me.CheckBox12.Left = 0.9897639!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Tag = "C"
        Me.CheckBox12.Text = "Jídlo musí být připraveno druhou osobou (0 bodů)"
        Me.CheckBox12.Top = 2.4!
        Me.CheckBox12.Width = 4.646063!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.6000001!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label10.Style = ""
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Práce kolem domu"
        Me.Label10.Top = 3.2!
        Me.Label10.Width = 0.9897639!
        '
        'CheckBox16
        '
        Me.CheckBox16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox16.Height = 0.2!
        Me.CheckBox16.Left = 0.9897639!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Tag = "C"
        Me.CheckBox16.Text = "Provádí samostatně a pravidelně (10 bodů)"
        Me.CheckBox16.Top = 3.2!
        Me.CheckBox16.Width = 4.646063!
        '
        'CheckBox17
        '
        Me.CheckBox17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox17.Height = 0.2!
        Me.CheckBox17.Left = 0.9897639!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Tag = "C"
        Me.CheckBox17.Text = "Provede pod dohledem (5 bodů)"
        Me.CheckBox17.Top = 3.4!
        Me.CheckBox17.Width = 4.646063!
        '
        'CheckBox15
        '
        Me.CheckBox15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox15.Height = 0.2!
        Me.CheckBox15.Left = 0.9897639!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Tag = "C"
        Me.CheckBox15.Text = "Potřebuje pomoc ve většině prací nebo se neúčastní (0 bodů)"
        Me.CheckBox15.Top = 3.0!
        Me.CheckBox15.Width = 4.646063!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.6000001!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label11.Style = ""
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Užívání léků"
        Me.Label11.Top = 3.8!
        Me.Label11.Width = 0.9897639!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.6000001!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label12.Style = ""
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Finance"
        Me.Label12.Top = 4.4!
        Me.Label12.Width = 0.9897639!
        '
        'CheckBox19
        '
        Me.CheckBox19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox19.Height = 0.2!
        Me.CheckBox19.Left = 0.9897639!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Tag = "C"
        Me.CheckBox19.Text = "Samostatně v určenou dobu správnou dávku, zná názvy léků (10 bodů)"
        Me.CheckBox19.Top = 3.8!
        Me.CheckBox19.Width = 4.646063!
        '
        'CheckBox20
        '
        Me.CheckBox20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox20.Height = 0.2!
        Me.CheckBox20.Left = 0.9897639!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Tag = "C"
        Me.CheckBox20.Text = "Užívá, jsou li připraveny a připomenuty (5 bodů)"
        Me.CheckBox20.Top = 4.0!
        Me.CheckBox20.Width = 4.646063!
        '
        'CheckBox18
        '
        Me.CheckBox18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox18.Height = 0.2!
        Me.CheckBox18.Left = 0.9897639!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Tag = "C"
        Me.CheckBox18.Text = "Vyžaduje pomoc, neprovede (0 bodů)"
        Me.CheckBox18.Top = 3.6!
        Me.CheckBox18.Width = 4.646063!
        '
        'CheckBox22
        '
        Me.CheckBox22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox22.Height = 0.2!
        Me.CheckBox22.Left = 0.9897639!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Tag = "C"
        Me.CheckBox22.Text = "Spravuje samostatně, platí účty, zná příjmy a výdaje (10 bodů)"
        Me.CheckBox22.Top = 4.4!
        Me.CheckBox22.Width = 4.646063!
        '
        'CheckBox23
        '
        Me.CheckBox23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox23.Height = 0.2!
        Me.CheckBox23.Left = 0.9897639!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Tag = "C"
        Me.CheckBox23.Text = "Zvládne drobné výdaje, potřebuje pomoc se složitějšími op. (5 bodů)"
        Me.CheckBox23.Top = 4.6!
        Me.CheckBox23.Width = 4.646063!
        '
        'CheckBox24
        '
        Me.CheckBox24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox24.Height = 0.2!
        Me.CheckBox24.Left = 0.9897639!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox24.Style = ""
        Me.CheckBox24.Tag = "C"
        Me.CheckBox24.Text = "Neschopen bez pomoci zacházet s penězi (0 bodů)"
        Me.CheckBox24.Top = 4.8!
        Me.CheckBox24.Width = 4.646063!
        '
        'CheckBox21
        '
        Me.CheckBox21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox21.Height = 0.2!
        Me.CheckBox21.Left = 0.9897639!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Tag = "C"
        Me.CheckBox21.Text = "Léky musí být podány druhou osobou (0 bodů)"
        Me.CheckBox21.Top = 4.2!
        Me.CheckBox21.Width = 4.646063!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.6000001!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.635827!
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label13.Style = ""
        Me.Label13.Text = ""
        Me.Label13.Top = 0.2!
        Me.Label13.Width = 1.451575!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.6000001!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.635827!
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label14.Style = ""
        Me.Label14.Text = ""
        Me.Label14.Top = 0.8!
        Me.Label14.Width = 1.451576!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.6000001!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.635827!
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label22.Style = ""
        Me.Label22.Text = ""
        Me.Label22.Top = 1.4!
        Me.Label22.Width = 1.451576!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.6000001!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 5.635827!
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label23.Style = ""
        Me.Label23.Text = ""
        Me.Label23.Top = 2.0!
        Me.Label23.Width = 1.451576!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.6000001!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.635827!
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label24.Style = ""
        Me.Label24.Text = ""
        Me.Label24.Top = 2.6!
        Me.Label24.Width = 1.451576!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.6000001!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 5.635827!
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label25.Style = ""
        Me.Label25.Text = ""
        Me.Label25.Top = 3.2!
        Me.Label25.Width = 1.451576!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.6000001!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 5.635827!
        Me.Label26.Name = "Label26"
        Me.Label26.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label26.Style = ""
        Me.Label26.Text = ""
        Me.Label26.Top = 3.8!
        Me.Label26.Width = 1.451576!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.6000001!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.635827!
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label27.Style = ""
        Me.Label27.Text = ""
        Me.Label27.Top = 4.4!
        Me.Label27.Width = 1.451576!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label32, Me.Label1, Me.Label34, Me.Label19})
        Me.ReportHeader.Height = 1.447605!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading1"
        Me.Label2.Height = 0.2951389!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = ""
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Hodnocení soběstačnosti"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 5.291733!
        '
        'Label32
        '
        Me.Label32.Height = 0.2!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label32.Tag = "C"
        Me.Label32.Text = "Klient:"
        Me.Label32.Top = 0.3767717!
        Me.Label32.Width = 1.229528!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Datum:"
        Me.Label1.Top = 0.6392717!
        Me.Label1.Width = 1.229528!
        '
        'Label34
        '
        Me.Label34.Height = 0.2!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.0!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label34.Tag = "C"
        Me.Label34.Text = "Sepsal(-a):"
        Me.Label34.Top = 0.9017715!
        Me.Label34.Width = 1.229528!
        '
        'Label19
        '
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label19.Tag = "C"
        Me.Label19.Text = "Test instrumentálních všedních činností (IADL) - podle Lawsova a Lodyho"
        Me.Label19.Top = 1.164272!
        Me.Label19.Width = 5.291733!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label16, Me.Label15, Me.Label17, Me.Label18})
        Me.ReportFooter.Height = 0.8604167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label16
        '
        Me.Label16.Height = 0.2!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label16.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label16.Tag = "C"
        Me.Label16.Text = "Hodnocení stupně závislosti: "
        Me.Label16.Top = 0.0!
        Me.Label16.Width = 4.051969!
        '
        'Label15
        '
        Me.Label15.Height = 0.2!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label15.Style = "font-size: 9.75pt; font-weight: normal"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "0 - 40 bodů: zcela závislý na pomoci druhé osoby"
        Me.Label15.Top = 0.2!
        Me.Label15.Width = 4.05197!
        '
        'Label17
        '
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label17.Style = "font-size: 9.75pt; font-weight: normal"
        Me.Label17.Tag = "C"
        Me.Label17.Text = "45 - 75 bodů: částečně závislý"
        Me.Label17.Top = 0.4!
        Me.Label17.Width = 4.05197!
        '
        'Label18
        '
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label18.Style = "font-size: 9.75pt; font-weight: normal"
        Me.Label18.Tag = "C"
        Me.Label18.Text = "80 bodů: nezávislý"
        Me.Label18.Top = 0.6000001!
        Me.Label18.Width = 4.05197!
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
        Me.PageFooter1.Height = 0.1574803!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 4.72126!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.362205!
        '
        'lblZapati
        '
        Me.lblZapati.Height = 0.1574803!
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0.0!
        Me.lblZapati.Name = "lblZapati"
        Me.lblZapati.Style = "font-size: 8.25pt"
        Me.lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
        Me.lblZapati.Top = 0.0!
        Me.lblZapati.Width = 2.362205!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 2.362205!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.359055!
        '
        'rptTestIADL_blank
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0875!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ""Arial""; ddo-char-set: 238", "Heading1", "Normal"))
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
