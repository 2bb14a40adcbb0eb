' Builds day-by-day columns at run time on an rptPlachta section report for the month of a given
' date, and hands out a shared LINQ to SQL data context. VyrobPlachtu and VyrobPlachtuQR each add,
' for every day, a header label to PageHeader, a bound textbox to Detail and a group subtotal
' textbox to grpCelkem, then one more column bound to CELKEM. The report must already have those
' sections before either method is called, and for the address layout also the controls Label1,
' Label7 and txtPRIJMENI. Each column width is a fixed span divided by the day count from
' modul.PocetDnu, so the grid covers the same width whatever the month length. GetContext keeps
' one data context in the module field aaa and reuses it until a new one is requested.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports SignLib
Imports Newtonsoft.Json
Imports System
Imports System.Data.Linq
Imports GrapeCity.ActiveReports.Drawing
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports Microsoft.VisualBasic.CallType
Imports System.Text.RegularExpressions
Imports DevExpress.XtraCharts

Partial Module mod9

    ''' <summary>
    ''' The layout branch depends on whether SelectedReportName contains "adresa", while binding and
    ''' summaries depend on exact name matches. A report name other than the three exact ones
    ''' therefore gets detail and subtotal cells with no DataField and no summary function.
    ''' </summary>
    Public Sub VyrobPlachtu(report As rptPlachta, datum As Date, SelectedReportName As String)
        Dim d As Integer
        Dim PocetDnu As Integer
        ' This value is both the loop bound and the divisor for column width, so the day columns
        ' always fill the whole span.
        PocetDnu = modul.PocetDnu(Month(datum), Year(datum))
        For d = 1 To PocetDnu
            Dim lblDen As New Label With {.Name = "lblDen" & d}
            With lblDen
                .VerticalAlignment = VerticalTextAlignment.Middle
                .Border.RightStyle = BorderLineStyle.Solid
                .Alignment = TextAlignment.Center
                .Text = d
                ' Address layouts start the grid at 2.2 and share 7.8 among the days, and the
                ' others start at 1.575 and share 8.2688. For example, in a 30-day month without
                ' addresses each column is about 0.2756 wide. Day 1 sits at 1.575 and day 30 at
                ' about 9.568, so the grid ends at about 9.844.
                If SelectedReportName.Contains("adresa") Then
                    .Height = 0.1965
                    .Width = 7.8 / PocetDnu
                    .Top = 0.2951
                    .Left = 2.2 + (d - 1) * 7.8 / PocetDnu
                Else
                    .Height = 0.1965
                    .Width = 8.2688 / PocetDnu
                    .Top = 0.2951
                    .Left = 1.575 + (d - 1) * 8.2688 / PocetDnu
                End If
                ' Days for which JeSoNeSv returns True are shaded yellow in the header and detail
                ' rows of this method, but not in the subtotal row.
                If JeSoNeSv(DateSerial(Year(datum), Month(datum), d)) Then
                    .BackColor = System.Drawing.Color.Yellow
                End If
            End With
            report.Sections("PageHeader").Controls.Add(lblDen)
            ' Widens the name column and its matching labels to 2.2, the same value where the
            ' address grid starts. The values are fixed, so running this once per day leaves the
            ' same result as a single pass.
            If SelectedReportName.Contains("adresa") Then
                CType(report.Sections("PageHeader").Controls("Label1"), Label).Width = 2.2
                CType(report.Sections("grpCelkem").Controls("Label7"), Label).Width = 2.2
                CType(report.Sections("Detail").Controls("txtPRIJMENI"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Width = 2.2
                CType(report.Sections("Detail").Controls("txtPRIJMENI"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Style = "font-size: 8pt; vertical-align: top; "
            End If
            ' Each day's header, detail and subtotal controls share the same Left and Width, so
            ' the three rows line up.
            Dim txtDen As New TextBox With {.Name = "txtDen" & d}
            With txtDen
                If SelectedReportName.Contains("adresa") Then
                    .Height = 0.1965
                    .Width = 7.8 / PocetDnu
                    .Top = 0
                    .Left = 2.2 + (d - 1) * 7.8 / PocetDnu
                Else
                    .Height = 0.1965
                    .Width = 8.2688 / PocetDnu
                    .Top = 0
                    .Left = 1.575 + (d - 1) * 8.2688 / PocetDnu
                End If
                .VerticalAlignment = VerticalTextAlignment.Middle
                .Border.RightStyle = BorderLineStyle.Solid
                .Border.BottomStyle = BorderLineStyle.Solid
                .Alignment = TextAlignment.Center
                If JeSoNeSv(DateSerial(Year(datum), Month(datum), d)) Then
                    .BackColor = System.Drawing.Color.Yellow
                End If
                ' "Plachta s adresami" also passes the Contains("adresa") check above, so it gets
                ' the address layout together with numeric binding. The DataField is the day
                ' number converted to text, so the data source must expose columns named "1" up to
                ' the last day of the month.
                If SelectedReportName = "Plachta" Or SelectedReportName = "Plachta s adresami" Then
                    .DataField = d
                    .OutputFormat = "0"
                ElseIf SelectedReportName = "Plachta s typy obědů" Then
                    .DataField = d
                    .OutputFormat = ""
                    .Alignment = TextAlignment.Right
                End If
            End With
            report.Sections("Detail").Controls.Add(txtDen)

            txtDen = New TextBox With {.Name = "txtDenSum" & d}
            With txtDen
                If SelectedReportName.Contains("adresa") Then
                    .Height = 0.1965
                    .Width = 7.8 / PocetDnu
                    .Top = 0
                    .Left = 2.2 + (d - 1) * 7.8 / PocetDnu
                Else
                    .Height = 0.1965
                    .Width = 8.2688 / PocetDnu
                    .Top = 0
                    .Left = 1.575 + (d - 1) * 8.2688 / PocetDnu
                End If
                .VerticalAlignment = VerticalTextAlignment.Middle
                .Border.RightStyle = BorderLineStyle.Solid
                .Border.BottomStyle = BorderLineStyle.Solid
                .Alignment = TextAlignment.Center
                ' SubTotal with Group running restarts the sum at each break of the group named
                ' GroupHeader, and the result is placed in the grpCelkem section.
                If SelectedReportName = "Plachta" Or SelectedReportName = "Plachta s adresami" Then
                    .DataField = d
                    .SummaryFunc = SummaryFunc.Sum
                    .SummaryGroup = "GroupHeader"
                    .SummaryRunning = SummaryRunning.Group
                    .SummaryType = SummaryType.SubTotal
                ElseIf SelectedReportName = "Plachta s typy obědů" Then
                    .DataField = d
                    ' For this report the day subtotal counts the values in the column rather than
                    ' adding them.
                    .SummaryFunc = SummaryFunc.Count
                    .SummaryGroup = "GroupHeader"
                    .SummaryRunning = SummaryRunning.Group
                    .SummaryType = SummaryType.SubTotal
                End If
            End With
            report.Sections("grpCelkem").Controls.Add(txtDen)
        Next

        ' The total column starts exactly where the grid ends, because PocetDnu * span / PocetDnu
        ' equals the span. Without addresses, Left is 1.575 + 8.2688 = 9.8438 and Width is 10.4333
        ' − 9.8438 = 0.5895. With addresses, Left is 10.0 and Width is 0.4333, so the right edge
        ' is always 10.4333.
        Dim lblCelkem As New Label With {.Name = "lblCelkem"}
        With lblCelkem
            If SelectedReportName.Contains("adresa") Then
                .Height = 0.1965
                .Left = 2.2 + PocetDnu * 7.8 / PocetDnu
                .Width = 10.4333 - .Left
                .Top = 0.2951
            Else
                .Height = 0.1965
                .Left = 1.575 + PocetDnu * 8.2688 / PocetDnu
                .Width = 10.4333 - .Left
                .Top = 0.2951
            End If
            .VerticalAlignment = VerticalTextAlignment.Middle
            .Border.RightStyle = BorderLineStyle.Solid
            .Alignment = TextAlignment.Center
            .Text = "Celkem"
        End With
        report.Sections("PageHeader").Controls.Add(lblCelkem)

        ' After the For loop, d holds PocetDnu + 1. In a 30-day month this control is therefore
        ' named "txtDen31", a name no day column uses.
        Dim txtDenCelkem As New TextBox With {.Name = "txtDen" & d}
        With txtDenCelkem
            If SelectedReportName.Contains("adresa") Then
                .Height = 0.1965
                .Left = 2.2 + PocetDnu * 7.8 / PocetDnu
                .Width = 10.4333 - .Left
                .Top = 0
            Else
                .Height = 0.1965
                .Left = 1.575 + PocetDnu * 8.2688 / PocetDnu
                .Width = 10.4333 - .Left
                .Top = 0
            End If
            .VerticalAlignment = VerticalTextAlignment.Middle
            .Border.RightStyle = BorderLineStyle.Solid
            .Border.BottomStyle = BorderLineStyle.Solid
            .Alignment = TextAlignment.Center
            ' DataField is set only for the three known report names, but the "0" output format
            ' below applies to every report.
            If SelectedReportName = "Plachta" Or SelectedReportName = "Plachta s typy obědů" Or SelectedReportName = "Plachta s adresami" Then
                .DataField = "CELKEM"
            End If
            .OutputFormat = "0"
        End With
        report.Sections("Detail").Controls.Add(txtDenCelkem)

        txtDenCelkem = New TextBox With {.Name = "txtDenSum" & d}
        With txtDenCelkem
            If SelectedReportName.Contains("adresa") Then
                .Height = 0.1965
                .Top = 0
                .Left = 2.2 + PocetDnu * 7.8 / PocetDnu
                .Width = 10.4333 - .Left
            Else
                .Height = 0.1965
                .Top = 0
                .Left = 1.575 + PocetDnu * 8.2688 / PocetDnu
                .Width = 10.4333 - .Left
            End If
            .VerticalAlignment = VerticalTextAlignment.Middle
            .Border.RightStyle = BorderLineStyle.Solid
            .Border.BottomStyle = BorderLineStyle.Solid
            .Alignment = TextAlignment.Center
            ' Both branches are the same, so for the "typy obědů" report the CELKEM total is
            ' summed even though its day subtotals are counted.
            If SelectedReportName = "Plachta" Or SelectedReportName = "Plachta s adresami" Then
                .DataField = "CELKEM"
                .SummaryFunc = SummaryFunc.Sum
                .SummaryGroup = "GroupHeader"
                .SummaryRunning = SummaryRunning.Group
                .SummaryType = SummaryType.SubTotal
                .OutputFormat = "0"
            ElseIf SelectedReportName = "Plachta s typy obědů" Then
                .DataField = "CELKEM"
                .SummaryFunc = SummaryFunc.Sum
                .SummaryGroup = "GroupHeader"
                .SummaryRunning = SummaryRunning.Group
                .SummaryType = SummaryType.SubTotal
                .OutputFormat = "0"
            End If

        End With
        report.Sections("grpCelkem").Controls.Add(txtDenCelkem)
    End Sub
    ''' <summary>
    ''' Builds the same grid as the non-address layout of VyrobPlachtu, but with bold, right-aligned
    ''' day headers and blue shading. Day cells are always bound to the day number, and every
    ''' subtotal, including CELKEM, is a Sum.
    ''' </summary>
    Public Sub VyrobPlachtuQR(report As rptPlachta, datum As Date, SelectedReportName As String)
        Dim d As Integer
        Dim PocetDnu As Integer
        PocetDnu = modul.PocetDnu(Month(datum), Year(datum))
        For d = 1 To PocetDnu
            Dim lblDen As New Label With {.Name = "lblDen" & d}
            With lblDen
                .Style = "font-weight: bold"
                .VerticalAlignment = VerticalTextAlignment.Middle
                .Border.RightStyle = BorderLineStyle.Solid
                .Alignment = TextAlignment.Right
                .Text = d
                .Height = 0.1965
                .Width = 8.2688 / PocetDnu
                .Top = 0.2951
                .Left = 1.575 + (d - 1) * 8.2688 / PocetDnu
                ' For highlighted days, the header and subtotal cells use one shade and the detail
                ' cells use a lighter one.
                If JeSoNeSv(DateSerial(Year(datum), Month(datum), d)) Then
                    .BackColor = System.Drawing.Color.FromArgb(128, 163, 213)
                End If
            End With
            report.Sections("PageHeader").Controls.Add(lblDen)

            Dim txtDen As New TextBox With {.Name = "txtDen" & d}
            With txtDen
                .Height = 0.1965
                .Width = 8.2688 / PocetDnu
                .Top = 0
                .Left = 1.575 + (d - 1) * 8.2688 / PocetDnu
                .VerticalAlignment = VerticalTextAlignment.Middle
                .Border.RightStyle = BorderLineStyle.Solid
                .Border.BottomStyle = BorderLineStyle.Solid
                .Alignment = TextAlignment.Center
                If JeSoNeSv(DateSerial(Year(datum), Month(datum), d)) Then
                    .BackColor = System.Drawing.Color.FromArgb(191, 209, 234)
                End If
                .DataField = d
                .OutputFormat = "0"
            End With
            report.Sections("Detail").Controls.Add(txtDen)

            txtDen = New TextBox With {.Name = "txtDenSum" & d}
            With txtDen
                .Height = 0.1965
                .Width = 8.2688 / PocetDnu
                .Top = 0
                .Left = 1.575 + (d - 1) * 8.2688 / PocetDnu
                .VerticalAlignment = VerticalTextAlignment.Middle
                .Border.RightStyle = BorderLineStyle.Solid
                .Border.BottomStyle = BorderLineStyle.Solid
                .Alignment = TextAlignment.Center
                .DataField = d
                .SummaryFunc = SummaryFunc.Sum
                .SummaryGroup = "GroupHeader"
                .SummaryRunning = SummaryRunning.Group
                .SummaryType = SummaryType.SubTotal

                If JeSoNeSv(DateSerial(Year(datum), Month(datum), d)) Then
                    .BackColor = System.Drawing.Color.FromArgb(128, 163, 213)
                End If
            End With
            report.Sections("grpCelkem").Controls.Add(txtDen)
        Next

        Dim lblCelkem As New Label With {.Name = "lblCelkem"}
        With lblCelkem
            .Style = "font-weight: bold"
            .Height = 0.1965
            .Left = 1.575 + PocetDnu * 8.2688 / PocetDnu
            .Width = 10.4333 - .Left
            .Top = 0.2951
            .VerticalAlignment = VerticalTextAlignment.Middle
            .Border.RightStyle = BorderLineStyle.Solid
            .Alignment = TextAlignment.Center
            .Text = "Celkem"
        End With
        report.Sections("PageHeader").Controls.Add(lblCelkem)

        ' The day counter now holds PocetDnu + 1, which keeps the names of the total controls
        ' distinct from those of the day columns.
        Dim txtDenCelkem As New TextBox With {.Name = "txtDen" & d}
        With txtDenCelkem
            .Height = 0.1965
            .Left = 1.575 + PocetDnu * 8.2688 / PocetDnu
            .Width = 10.4333 - .Left
            .Top = 0
            .VerticalAlignment = VerticalTextAlignment.Middle
            .Border.RightStyle = BorderLineStyle.Solid
            .Border.BottomStyle = BorderLineStyle.Solid
            .Alignment = TextAlignment.Center
            .DataField = "CELKEM"
            .OutputFormat = "0"
        End With
        report.Sections("Detail").Controls.Add(txtDenCelkem)

        txtDenCelkem = New TextBox With {.Name = "txtDenSum" & d}
        With txtDenCelkem
            .Height = 0.1965
            .Top = 0
            .Left = 1.575 + PocetDnu * 8.2688 / PocetDnu
            .Width = 10.4333 - .Left
            .VerticalAlignment = VerticalTextAlignment.Middle
            .Border.RightStyle = BorderLineStyle.Solid
            .Border.BottomStyle = BorderLineStyle.Solid
            .Alignment = TextAlignment.Center
            .DataField = "CELKEM"
            .SummaryFunc = SummaryFunc.Sum
            .SummaryGroup = "GroupHeader"
            .SummaryRunning = SummaryRunning.Group
            .SummaryType = SummaryType.SubTotal
            .OutputFormat = "0"
        End With
        report.Sections("grpCelkem").Controls.Add(txtDenCelkem)

        ' Overwrites the captions of the existing Label1 and Label4 for this variant.
        If TypeOf report Is rptPlachta Then
            Dim r2 As rptPlachta = report
            r2.Label1.Text = "Pracovník"
            r2.Label4.Text = "Počet nasnímaných kódů dle pečovatelky"
        End If

    End Sub

    ''' <summary>
    ''' Returns the cached context, or creates one when none exists yet or when AlwaysNew is True. A
    ''' new context replaces the cached one, so later calls without the flag receive it too. Callers
    ''' must handle a Nothing result.
    ''' </summary>
    Public Function GetContext(Optional AlwaysNew As Boolean = False) As DDataContext
        If aaa Is Nothing Or AlwaysNew Then
            Try
                aaa = New DDataContext(myConnection.ConnectionString)
                ' LINQ to SQL measures CommandTimeout in seconds, so each query may run for up to
                ' four minutes.
                aaa.CommandTimeout = 240
                Return aaa
            Catch ex As Exception
                ' If the constructor throws, the assignment to aaa does not happen and the error
                ' is shown to the user. After a failed AlwaysNew call, aaa still holds any earlier
                ' context, and later calls without the flag return it.
                modul.ChyboveHlaseni($"Nepodařilo se připojit k databázi. Server vrátil chybu '{ex.Message}'")
                Return Nothing
            End Try
        Else
            Return aaa
        End If
    End Function


End Module
