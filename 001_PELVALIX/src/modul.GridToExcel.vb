' Exports the rows and columns of a WinForms DataGridView to a spreadsheet in three ways, and
' shows release notes once per program version. GridToExcel2 drives a live Excel instance through
' late-bound COM, cell by cell. GridToExcel writes an XML spreadsheet file itself and then opens
' it. GridToCalc fills a new Calc document through the UNO service manager. None of the export
' routines share state, so they can be called in any order. HandleNovinky compares the stored
' version with the running one before offering the news.
Imports System.Management
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.IO.Path
Imports System.Drawing.Printing

Imports System.ServiceProcess
Imports System.Data.SqlClient
Imports DevExpress.XtraLayout
Imports System.Text.Json
Imports Newtonsoft.Json


Partial Public Module modul


#Region "teckyvExcelu"
    'autofitne full.
    Public Sub GridToExcel2(ByVal myGrid As System.Windows.Forms.DataGridView)
        'Vytvorime Excel a export

        Dim objExcel As Object 'Application
        Dim objWkb As Object 'Workbook
        Dim objSheet As Object 'Worksheet
        Dim iRows As Integer 'Pro cyklus, který zapisuje řádky
        Dim iCols As Integer 'Pro cyklus, který zapisuje sloupce

        Dim ColCount As Integer

        ColCount = myGrid.Columns.Count

        ' Stops with an error message before any COM object is created when Excel is not detected.
        If Not IsExcel() Then
            ChyboveHlaseni("Vypadá to, že na tomto počítači není Microsft Excel nainstalován. Nemohu pokračovat v exportu.")
            Exit Sub
        End If

        objExcel = CreateObject("Excel.Application")

        objExcel.Visible = True

        objWkb = objExcel.Workbooks.Add
        objSheet = objWkb.ActiveSheet() 'Nastavení aktivního listu

        For iCols = 0 To myGrid.Columns.Count - 1
            objSheet.Cells(1, iCols + 1).Value = myGrid.Columns(iCols).HeaderText
            objSheet.Cells(1, iCols + 1).font.bold = True
        Next

        objSheet.Rows(2).select()

        For iRows = 0 To myGrid.Rows.Count - 1
            For iCols = 0 To myGrid.Columns.Count - 1
                ' Empty cells are written as empty text so that the cell keeps its position in the
                ' sheet.
                If myGrid.Item(iCols, iRows).value Is Nothing Then
                    objSheet.Cells(iRows + 2, iCols + 1).value = ""
                Else
                    Select Case myGrid.Item(iCols, iRows).value.GetType.Name
                        Case "Int32"
                            objSheet.Cells(iRows + 2, iCols + 1).value = myGrid.Item(iCols, iRows).value.ToString
                        Case "String"
                            objSheet.Cells(iRows + 2, iCols + 1).value = myGrid.Item(iCols, iRows).value
                        Case "Decimal"
                            objSheet.Cells(iRows + 2, iCols + 1).value = myGrid.Item(iCols, iRows).value
                        Case "DateTime"
                            Dim D As Date
                            Date.TryParse(myGrid.Item(iCols, iRows).value, D)
                            ' A value at exactly midnight is treated as a date only and written in
                            ' the short date form. Any other time keeps hours, minutes and
                            ' seconds.
                            If D = D.Date Then
                                objSheet.Cells(iRows + 2, iCols + 1).value = D.ToShortDateString
                            Else
                                objSheet.Cells(iRows + 2, iCols + 1).value = D.ToString("d.M.yyyy HH:mm:ss")
                            End If
                        Case Else
                            objSheet.Cells(iRows + 2, iCols + 1).value = myGrid.Item(iCols, iRows).value.ToString
                    End Select
                End If
            Next
        Next
        ' After the loop, iRows equals the row count. With 3 grid rows, the range covers sheet
        ' rows 1 to 4, which is the header plus the 3 data rows.
        objSheet.Range(objSheet.Cells(1, 1), objSheet.Cells(iRows + 1, ColCount)).Select()
        objExcel.Selection.EntireColumn.AutoFit()

        For iCols = 0 To myGrid.Columns.Count - 1
            ' Runs after AutoFit so that the autofit does not widen the hidden columns again.
            If Not myGrid.Columns(iCols).Visible Then objSheet.Columns(iCols + 1).columnWidth = 0
        Next

        ' Reselects only the header row to give it a fill colour.
        objSheet.Range(objSheet.Cells(1, 1), objSheet.Cells(1, ColCount)).Select()
        objExcel.Selection.Interior.ColorIndex = 24

        objExcel.Visible = True
        ' Hands the workbook to the user, so Excel stays open after the sub returns.
        objExcel.UserControl = True

    End Sub


    ''' <summary>
    ''' Writes the grid as an XML spreadsheet file to fileName, overwriting any existing file, and
    ''' then opens the file. Only visible columns are exported, in their on-screen order. Style 1 is
    ''' used for headers and style 2 for data cells.
    ''' </summary>
    Public Sub GridToExcel(ByVal grdView As System.Windows.Forms.DataGridView, ByVal fileName As String)
        Dim value As String
        Dim cellType As String

        Dim writer As System.IO.StreamWriter = New System.IO.StreamWriter(fileName, False)
        Try
        'write out some header definitions
        writer.WriteLine("<?xml version=""1.0""?>")
        writer.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        writer.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        writer.WriteLine("  <ss:Styles>")
        'Header style
        writer.WriteLine("    <ss:Style ss:ID=""1"">")
        writer.WriteLine("      <ss:Font ss:Bold=""1""/>")
        writer.WriteLine("      <ss:Alignment ss:Horizontal=""Center"" ss:Vertical=""Center"" ss:WrapText=""1""/>")
        writer.WriteLine("      <ss:Interior ss:Color=""#C0C0C0"" ss:Pattern=""Solid""/>") 'silver
        writer.WriteLine("    </ss:Style>")
        'Default style
        writer.WriteLine("    <ss:Style ss:ID=""2"">")
        writer.WriteLine("      <ss:Alignment ss:Vertical=""Center"" ss:WrapText=""1""/>")
        writer.WriteLine("    </ss:Style>")
        writer.WriteLine("  </ss:Styles>")

        writer.WriteLine("<ss:Worksheet ss:Name=""Sheet1"">")
        writer.WriteLine("  <ss:Table>")
        ' The query is enumerated again by each For Each below, so the widths, headers and cells
        ' all use the same visible-column order by DisplayIndex.
        Dim visibleCols As Object = From col As System.Windows.Forms.DataGridViewColumn In grdView.Columns Where col.Visible Order By col.DisplayIndex Select col
        'write column widths
        For Each col As System.Windows.Forms.DataGridViewColumn In visibleCols
            writer.WriteLine(String.Format("    <ss:Column ss:Width=""{0}""/>", col.Width))
        Next
        'write header row
        writer.WriteLine("    <ss:Row>")
        For Each col As System.Windows.Forms.DataGridViewColumn In visibleCols
            ' SecurityElement.Escape turns characters such as < and & into XML entities so that
            ' header text cannot break the markup.
            writer.WriteLine(String.Format("      <ss:Cell ss:StyleID=""1""><ss:Data ss:Type=""String"">{0}</ss:Data></ss:Cell>", System.Security.SecurityElement.Escape(col.HeaderText)))
        Next
        writer.WriteLine("    </ss:Row>")

        cellType = ""
        Dim NumRowReduce As Integer
        ' The loop runs to RowCount minus this value. When the grid has the user's new-row
        ' placeholder, that row is skipped. For example, a RowCount of 5 with the placeholder
        ' exports rows 0 to 3, and a RowCount of 4 without it also exports rows 0 to 3.
        If grdView.AllowUserToAddRows Then
            NumRowReduce = 2
        Else
            NumRowReduce = 1
        End If
        For row = 0 To grdView.RowCount - NumRowReduce Step 1
            writer.WriteLine(String.Format("    <ss:Row ss:Height=""{0}"">", grdView.Rows(row).Height))
            For Each col As System.Windows.Forms.DataGridViewColumn In visibleCols
                'check if combobox
                If TypeOf col.CellTemplate Is DataGridViewComboBoxCell Then
                    ' Combo box cells export their displayed text instead of their stored value.
                    value = grdView(col.Index, row).FormattedValue
                    cellType = "String"
                Else
                    value = If(IsDBNull(grdView(col.Index, row).Value), "", grdView(col.Index, row).Value)
                    'figure out type
                    If TypeOf (grdView(col.Index, row).Value) Is Int32 Then
                        cellType = "Number"
                    Else
                        If TypeOf (grdView(col.Index, row).Value) Is String Then
                            cellType = "String"
                        Else
                            If TypeOf (grdView(col.Index, row).Value) Is Boolean Then
                                cellType = "String"
                                ' Booleans are written as the Czech words Ano and Ne, not True and
                                ' False.
                                If grdView(col.Index, row).Value = True Then
                                    value = "Ano"
                                Else
                                    value = "Ne"
                                End If
                            Else
                                If TypeOf (grdView(col.Index, row).Value) Is Date Then
                                    cellType = "String"
                                Else
                                    If TypeOf (grdView(col.Index, row).Value) Is DateTime Then
                                        cellType = "String"
                                    Else
                                        cellType = "String"
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                ' A value of Nothing becomes empty text so that the ToString call below does not
                ' fail.
                If value = Nothing Then value = ""
                writer.WriteLine(String.Format("      <ss:Cell ss:StyleID=""2""><ss:Data ss:Type=""" + cellType + """>{0}</ss:Data></ss:Cell>", System.Security.SecurityElement.Escape(value.ToString())))
            Next
            writer.WriteLine("    </ss:Row>")
        Next

        writer.WriteLine("  </ss:Table>")
        writer.WriteLine("</ss:Worksheet>")
        writer.WriteLine("</ss:Workbook>")
        Finally
            ' The writer is closed even if writing throws. In that case the exception skips
            ' Process.Start, so the file is not opened.
            writer.Close()
        End Try
        ' Opens the file with whatever program the system associates with its extension.
        Process.Start(fileName)
    End Sub


#End Region


#Region "open office calc"
    ''' <summary>
    ''' Copies the visible grid columns into the first sheet of a new Calc document. Each column
    ''' keeps its grid index as its sheet column, so hidden columns leave empty sheet columns. Row 0
    ''' holds the headers, and grid row r goes to sheet row r+1.
    ''' </summary>
    Public Sub GridToCalc(grid As System.Windows.Forms.DataGridView)
        ' This is an empty argument array for loadComponentFromURL, so the new document is opened
        ' without extra load properties.
        Dim args(-1) As Object

        If Not IsOOOInstalled() Then
            ChyboveHlaseni("Program zjistil, že nemáte na počítači nainstalován kancelářský balík LibreOffice. Ten je třeba pro generování Smluv a karet klienta. LibreOffice najdete na instalačním CD k programu nebo jej můžete stáhnout z internetu na stránkách http://cs.libreoffice.org")
            Exit Sub
        End If

        Dim document As Object
        'create a new office calc
        Dim oServiceManager As Object = CreateObject("com.sun.star.ServiceManager")
        document = oServiceManager.createInstance("com.sun.star.frame.Desktop")
        ' The private:factory/scalc URL creates a new blank spreadsheet, and _blank opens it in a
        ' new frame. The document variable is then reused to hold the first sheet.
        document = document.loadComponentFromURL("private:factory/scalc", "_blank", 0, args)
        document = document.Sheets.getByIndex(0)

        'loop through the grid adding the cells to the new spreadsheet 
        For i As Integer = 0 To grid.Columns.Count - 1 Step 1
            If grid.Columns(i).Visible Then    'skrytí nevyp. os. používá sloupec Visible
                document.getCellByPosition(i, 0).string = grid.Columns.Item(i).HeaderText
            End If
        Next

        'and now the data 
        For row = 0 To grid.Rows.Count - 1 Step 1
            For col = 0 To grid.Columns.Count - 1 Step 1
                If grid.Columns(col).Visible Then 'skrytí nevyp. os. používá sloupec Visible
                    Dim valuu As Object = grid(col, row).Value

                    ' For combo box columns the displayed text is written, so the sheet shows
                    ' labels rather than the stored keys.
                    If TypeOf (grid.Columns(col)) Is DataGridViewComboBoxColumn Then
                        document.getCellByPosition(col, row + 1).string = grid(col, row).FormattedValue
                    Else
                        If TypeOf (valuu) Is Integer Then
                            document.getCellByPosition(col, row + 1).value = valuu
                        Else
                            If TypeOf (valuu) Is DateTime Then
                                ' The number format is set before the value, so the date is stored
                                ' as a number and displayed with format 30.
                                document.getCellByPosition(col, row + 1).setpropertyvalue("NumberFormat", 30)
                                document.getCellByPosition(col, row + 1).value = valuu
                            Else
                                If TypeOf (valuu) Is Decimal Then
                                    document.getCellByPosition(col, row + 1).value = valuu
                                Else
                                    ' Any value that is not an Integer, DateTime or Decimal is
                                    ' written as text through the string property.
                                    document.getCellByPosition(col, row + 1).string = valuu
                                End If
                            End If
                        End If
                    End If
                End If

            Next
        Next
    End Sub

#End Region


    ''' <summary>
    ''' Offers the release notes when the version saved in the user settings differs from the
    ''' running Major.Minor. The new version is then saved whatever the answer, so the question
    ''' appears once per version.
    ''' </summary>
    Public Sub HandleNovinky(ByVal myuserSettings As clsKonfiguraceUser)
        Dim lastVersion As String = myuserSettings.verze4
        ' Build and revision are left out, so only a change in Major or Minor triggers the prompt.
        ' For example, a move from 4.1 to 4.2 triggers it.
        Dim currentVersion As String = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        If lastVersion <> currentVersion Then
            Message = DotazovaciHlaseni("Poprvé spouštíte verzi " & currentVersion & " programu Pečovatelská služba. Chcete vědět, co je v této verzi nového?" & vbCrLf & vbCrLf & "(Novinky můžete zobrazit kdykoli volbou Nápověda/Novinky v této verzi).")
            If Message = MsgBoxResult.Yes Then
                ' An error while showing the notes is ignored, so the version below is still
                ' saved.
                Try
                    UkazNovinky()
                Catch ex As Exception
                End Try
            End If
            myuserSettings.verze4 = currentVersion
            myuserSettings.Save()
        End If
    End Sub

End Module
