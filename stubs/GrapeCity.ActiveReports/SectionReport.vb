' Stand-in for GrapeCity ActiveReports (section reports): a plain replacement of SectionReport with only the members the programs call. Run() raises the report's event cycle over its data source, fills bound fields, computes summaries and lays the sections out on simple pages (see ReportEngine.vb).
Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Public Enum BorderLineStyle
        None = 0
        Solid = 1
        ThickSolid = 7
        ExtraThickSolid = 12
        Medium = 13
        Thin = 14
    End Enum

    ''' <summary>Inner spacing of a text control, in points.</summary>
    Public Structure PaddingEx
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
    End Structure

    ''' <summary>A section report: sections, fields, data source, page settings and the document that Run() produces.</summary>
    Partial Public Class SectionReport
        Inherits Component
        Implements ISupportInitialize

        Public Delegate Sub FetchEventHandler(sender As Object, eArgs As FetchEventArgs)

        ''' <summary>Raised for each record; EOF tells whether the data has ended.</summary>
        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean
        End Class

        Public Event ReportStart As EventHandler
        Public Event DataInitialize As EventHandler
        Public Event FetchData As FetchEventHandler
        Public Event NoData As EventHandler
        Public Event ReportEnd As EventHandler

        Public ReadOnly Property Sections As SectionCollection
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New StyleSheet
        Public ReadOnly Property Fields As FieldCollection
        Public ReadOnly Property CalculatedFields As FieldCollection
        ''' <summary>The report's data. Assigning it fills the bound Fields with its columns at once (the programs read them before Run); Run reads the data again.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Try
                    OpenData()
                Catch ex As Exception
                    ' a source that can't be read yet (its query unset or failing) is read, and fails, at Run
                End Try
            End Set
        End Property
        Private _dataSource As Object
        Public Property DataMember As String = ""
        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single = 6.5!
        Public Property ScriptLanguage As String = "VB.NET"
        Public Property Script As String = ""
        Public Property ShowParameterUI As Boolean = True
        Public Property Name As String = ""
        Public Property Document As New SectionDocument

        Public Sub New()
            Sections = New SectionCollection(Me)
            Fields = New FieldCollection(Me)
            CalculatedFields = New FieldCollection(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Layouts saved as .rpx files are not read by this stand-in.</summary>
        Public Sub LoadLayout(fileName As String)
            Throw New NotSupportedException("This ActiveReports stand-in does not read .rpx layouts: " & fileName)
        End Sub

        Protected Overridable Sub OnReportStart()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseReportStart()
            OnReportStart()
        End Sub

        Friend Sub RaiseDataInitialize()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseFetchData(e As FetchEventArgs)
            RaiseEvent FetchData(Me, e)
        End Sub

        Friend Sub RaiseNoData()
            RaiseEvent NoData(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseReportEnd()
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The sections of a report in print order, by position and by name.</summary>
    Public Class SectionCollection
        Inherits CollectionBase

        Private ReadOnly _report As SectionReport

        Friend Sub New(report As SectionReport)
            _report = report
        End Sub

        Public Sub Add(section As SectionReportModel.Section)
            section.Report = _report
            List.Add(section)
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As SectionReportModel.Section
            Get
                Return DirectCast(List(index), SectionReportModel.Section)
            End Get
        End Property

        ''' <summary>The section of that name, or Nothing.</summary>
        Default Public ReadOnly Property Item(name As String) As SectionReportModel.Section
            Get
                For Each s As SectionReportModel.Section In List
                    If String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

    ''' <summary>Paper and margins, in inches.</summary>
    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins
        Public Property PaperKind As Printing.PaperKind = Printing.PaperKind.A4
        Public Property PaperWidth As Single = 8.27!
        Public Property PaperHeight As Single = 11.69!
        Public Property PaperName As String = ""
        Public Property Orientation As PageOrientation = PageOrientation.Default
        Public Property DefaultPaperSize As Boolean = True
    End Class

    ''' <summary>Named style rules (CSS text) that controls pick through ClassName.</summary>
    Public Class StyleSheet
        Private ReadOnly _rules As New List(Of DDCssLib.StyleSheetRule)

        Public Sub Add(rule As DDCssLib.StyleSheetRule)
            Dim old = Item(rule.Name)
            If old IsNot Nothing Then _rules.Remove(old)
            _rules.Add(rule)
        End Sub

        ''' <summary>The rule of that name, or Nothing.</summary>
        Default Friend ReadOnly Property Item(name As String) As DDCssLib.StyleSheetRule
            Get
                Return _rules.FirstOrDefault(Function(r) String.Equals(r.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>The report's fields by name: bound ones read the current record, others hold what is put in them.</summary>
    Public Class FieldCollection
        Inherits CollectionBase

        Private ReadOnly _report As SectionReport

        Friend Sub New(report As SectionReport)
            _report = report
        End Sub

        Public Sub Add(field As Field)
            field.Report = _report
            List.Add(field)
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Field
            Get
                Return DirectCast(List(index), Field)
            End Get
        End Property

        ''' <summary>The field of that name (bound, calculated or added), or Nothing.</summary>
        Default Public ReadOnly Property Item(name As String) As Field
            Get
                For Each f As Field In List
                    If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
                If _report IsNot Nothing AndAlso Me IsNot _report.CalculatedFields Then Return _report.CalculatedFields(name)
                Return Nothing
            End Get
        End Property

        Friend Sub RemoveBound()
            For i = List.Count - 1 To 0 Step -1
                If DirectCast(List(i), Field).IsBound Then List.RemoveAt(i)
            Next
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.BarCodes
    Public Enum QRCodeModel
        Model1 = 0
        Model2 = 1
    End Enum
End Namespace

Namespace GrapeCity.ActiveReports.Drawing
    ''' <summary>Colours the reports name through GrapeCity.ActiveReports.Drawing; they are System.Drawing colours.</summary>
    Public NotInheritable Class Color
        Private Sub New()
        End Sub
        Public Shared ReadOnly Property Gainsboro As System.Drawing.Color = System.Drawing.Color.Gainsboro
        Public Shared ReadOnly Property White As System.Drawing.Color = System.Drawing.Color.White
        Public Shared ReadOnly Property LightCoral As System.Drawing.Color = System.Drawing.Color.LightCoral
        Public Shared ReadOnly Property ForestGreen As System.Drawing.Color = System.Drawing.Color.ForestGreen
        Public Shared ReadOnly Property LimeGreen As System.Drawing.Color = System.Drawing.Color.LimeGreen
        Public Shared ReadOnly Property Orange As System.Drawing.Color = System.Drawing.Color.Orange
        Public Shared ReadOnly Property Red As System.Drawing.Color = System.Drawing.Color.Red
    End Class
End Namespace

Namespace DDCssLib
    ''' <summary>A named style rule: CSS declarations such as "font-size: 9pt; font-weight: bold", optionally inheriting another rule.</summary>
    Public Class StyleSheetRule
        Public Property CssText As String
        Public Property Name As String
        Public Property Parent As String

        Public Sub New(cssText As String, name As String, Optional parent As String = Nothing)
            Me.CssText = If(cssText, "")
            Me.Name = name
            Me.Parent = parent
        End Sub
    End Class
End Namespace
