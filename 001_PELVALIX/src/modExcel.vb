' Exports query results and in-memory lists into a new, visible Excel instance through late-bound
' COM automation. The exports are a two-column chart, a pivot table built over a data sheet, one
' print-ready sheet per client for a month, and a caretaker cross table. Each routine starts its
' own Excel, copies the data into a 2D object array with column names in row 0, and assigns that
' array to a worksheet range in a single call. The pivot routines write the data to sheet zdroj,
' give it the workbook name tabulka, and build the pivot on sheet pivot. They pick either a cache
' version or a workbook-connection path from the Excel version string, and ConvertToDataTable
' supplies the DataTable for the list-based pivot. Queries run on myConnection or on a
' DDataContext connection.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask
Imports System.Reflection
Imports DevExpress.XtraScheduler
Module modExcel

    ''' <summary>
    ''' Summary functions for the pivot data field. The values are passed unchanged to AddDataField,
    ''' while the connection path passes the same numbers as literals to getMeasure, so the two must
    ''' stay in step.
    ''' </summary>
    Enum ExcelSummaryTypeEnum
        xlSum = -4157
        xlCount = -4112
    End Enum

    ''' <summary>
    ''' Writes the first two columns of every row returned by SQL, as text, into columns A and B,
    ''' then builds a chart over them titled nadpis. ExecuteReader needs myConnection to be open,
    ''' and a result with fewer than two columns throws on GetValue(1).
    ''' </summary>
    Public Sub Kolac2Sloupce(ByVal SQL As String, ByVal nadpis As String)
        Dim objExcel = CreateObject("Excel.Application")
        With objExcel
            .Workbooks.Add()
            .Visible = True
            .ActiveWorkBook.Worksheets.Add()
            Dim objWorkSheet
            objWorkSheet = .ActiveWorkBook.ActiveSheet
            Dim myCommand As New SqlCommand
            With myCommand
                .CommandText = SQL
                .Connection = myConnection
            End With
            Dim pocitadlo As Int32 = 0
            ' Cells are written one at a time, so pocitadlo ends equal to the row count; three
            ' rows fill A1:B3.
            Using dtrV As SqlDataReader = myCommand.ExecuteReader
            Do While dtrV.Read
                pocitadlo = pocitadlo + 1
                objWorkSheet.Range("A" & CStr(pocitadlo)).Value = dtrV.GetValue(0).ToString
                objWorkSheet.Range("B" & CStr(pocitadlo)).Value = dtrV.GetValue(1).ToString

            Loop
            ' With no rows the user is told the report is empty and the method returns, leaving
            ' the visible Excel with its blank sheet; the Using block still disposes the reader.
            If pocitadlo = 0 Then
                dtrV.Close()
                objExcel = Nothing
                InformacniHlaseni("Sestava neobsahuje žádná data.")
                Exit Sub
            End If
            End Using
            Dim oCharts As Object
            ' The chart gets a fixed position and size in points, and its source range covers
            ' exactly the rows written above.
            oCharts = objWorkSheet.ChartObjects.Add(150, 290, 400, 250).Chart
            Dim oRange = objWorkSheet.Range("A1", "B" & CStr(pocitadlo))
            oCharts.ChartType = -4102
            oCharts.SetSourceData(oRange)
            oCharts.ApplyDataLabels(5)
            oCharts.HasLegend = False
            oCharts.HasTitle = True
            oCharts.ChartTitle.Text = nadpis
            oCharts.ChartTitle.Font.Bold = True
            oCharts.Location(Where:=1)

            oCharts = Nothing
        End With
    End Sub

    ''' <summary>
    ''' Runs SQL, copies its first table onto sheet zdroj, and builds pivot table "Kontingenční
    ''' tabulka 1" on sheet pivot. radky become row fields, sloupce become column fields, and krize
    ''' is summarised by TypKrize. Every name passed in must exactly match a column name of the
    ''' query result, because each is looked up as a pivot or cube field.
    ''' </summary>
    Public Sub PivotUniv(ByVal SQL As String, ByVal radky() As String, ByVal sloupce() As String,
            ByVal krize As String, ByVal TypKrize As ExcelSummaryTypeEnum)

        'Nahodime Excel
        Dim EXLAPP = CreateObject("Excel.Application")
        Dim EXLSHEET
        'otestujme verzi excelu. pokud je starší (starší než 2007), tak nemá cenu se zlobit
        Dim session = CStr(EXLAPP.version)
        Dim pom As Integer = 0
        If session.Contains("16") Then
            pom = -1 'v excel 2016 vždy vzdy xlpivot
        ElseIf session.Contains("15") Then
            pom = 5 'excel 2013 xlPivot
        ElseIf session.Contains("14") Then
            pom = 4 'excel 2010 xlExternal
        ElseIf session.Contains("13") Then
            pom = 3 'excel 2007
        ElseIf session.Contains("12") Then
            pom = 3 'excel 2007
        ElseIf session.Contains("11") Then
            pom = 2 'XL2003
        ElseIf session.Contains("10") Then
            pom = 1 'xl2003
        Else
            MsgBox("Pivotní tabulky fungují pouze s vyšší verzí excelu. Pořiďte si například Excel 2010 a zkuste to znovu.")
            Exit Sub
        End If
        With EXLAPP
            'zalozime novy
            .Workbooks.Add()
            'nema cenu to skryvat, uzivatel si to stejne zapne, jenom zde, naopak dal
            .Visible = True
            .ActiveWorkBook.Worksheets.Add()
            EXLSHEET = .ActiveWorkBook.ActiveSheet
            EXLSHEET.name = "zdroj"


            Dim oData As New System.Data.DataSet
            Dim oResult As System.Data.DataTable
            ' Only Tables(0) is used; any further result sets from SQL are filled but not read.
            Dim adapter = New SqlDataAdapter(SQL, myConnection)
            adapter.Fill(oData)

            oResult = oData.Tables(0)

            ' The array has one more row than the table: row 0 holds the column names and rows
            ' 1..n hold the values. For 3 rows and 2 columns it is 4 by 2.
            Dim myArray(oResult.Rows.Count, oResult.Columns.Count - 1) As Object
            Dim rows, cols As Integer

            For cols = 0 To oResult.Columns.Count - 1
                myArray(0, cols) = oResult.Columns(cols).ColumnName
            Next

            ' After these loops rows equals Rows.Count and cols equals Columns.Count, and the
            ' range and name below rely on that. With zero rows, rows stays 0 and only the header
            ' row is written.
            For rows = 0 To oResult.Rows.Count - 1
                For cols = 0 To oResult.Columns.Count - 1
                    myArray(rows + 1, cols) = oResult.Rows(rows).Item(cols)
                Next
            Next

            ' The whole array goes to the sheet in one COM call; for 3 rows and 2 columns the
            ' target is A1:B4.
            EXLSHEET.range(EXLSHEET.Cells(1, 1), EXLSHEET.Cells(rows + 1, cols)) = myArray

            ' Adding the second sheet makes it active, and the later .ActiveSheet.PivotTables
            ' calls depend on that.
            .ActiveWorkBook.Worksheets.Add()
            EXLSHEET = .ActiveWorkBook.ActiveSheet
            EXLSHEET.name = "pivot"

            ' The name spans the header plus the data, for example =zdroj!R1C1:R4C2. It is the
            ' pivot source here, and the cube field paths [tabulka].[...] use the same name.
            .ActiveWorkBook.names. _
             add(Name:="tabulka", _
                 RefersToR1C1:="=zdroj!R1C1:R" & CStr(rows + 1) & "C" & cols)

            ' Any pom other than -1 builds a classic pivot cache from the named range with Version
            ' pom; -1 goes through a workbook connection instead.
            If pom <> -1 Then
                .ActiveWorkBook.PivotCaches.Create(SourceType:=1, _
                    SourceData:="tabulka", Version:=pom).CreatePivotTable(TableDestination:="pivot!R3C1", _
                        TableName:="Kontingenční tabulka 1")

                ''pridam radkova pole
                For x As Integer = 1 To radky.Length
                    ' This row-field loop looks up each field by name and sets orientation 1.
                    ' Position x keeps the order given in radky, so radky(0) comes first.
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(radky(x - 1)).Orientation = _
                        1
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(radky(x - 1)).Position = _
                        x
                Next
                ''pridam sloupcova pole
                For x As Integer = 1 To sloupce.Length
                    ' Column fields use orientation 2 and are ordered by their index in sloupce.
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(sloupce(x - 1)).Orientation = _
                        2
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(sloupce(x - 1)).Position = _
                        x
                Next
                ' The data field caption is Počet or Součet depending on TypKrize; any other value
                ' adds no data field.
                If TypKrize = ExcelSummaryTypeEnum.xlCount Then
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").AddDataField( _
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(krize), _
                    "Počet", TypKrize)
                ElseIf TypKrize = ExcelSummaryTypeEnum.xlSum Then
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").AddDataField( _
                        .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(krize), _
                        "Součet", TypKrize)
                End If
            Else 'jinak se hur, chceme pouzivat OLAP, ktery to ale od excel 2007 vyzaduje na MD, 
                'takže ho tam vyrobime, starší verze excelu už na cílovém stroji neřešíme
                'nejdriv si pripojeni vyrobime - connectstring

                .ActiveWorkBook.Connections. _
                    add2("james_connection", "", _
                        "WORKSHEET;" + .ActiveWorkBook.name, _
                        .ActiveWorkBook.name + "!tabulka", 7, True, False)
                ' The connection added just above reads the workbook's own tabulka range. The
                ' cache is then created from that connection name with Version 6, so the
                ' connection must exist first and its name must match SourceData.
                .ActiveWorkBook.PivotCaches.Create _
               (SourceType:=2, SourceData:="james_connection", Version:=6) _
            .CreatePivotTable(TableDestination:="pivot!R3C1", _
            TableName:="Kontingenční tabulka 1", DefaultVersion:=6)

                ''pridam radkova pole
                For x As Integer = 1 To radky.Length
                    ' In this path fields are cube fields addressed as [tabulka].[column]; for
                    ' example, radky {"Obec"} makes [tabulka].[Obec] the first row field.
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[tabulka].[" & radky(x - 1) & "]").Orientation = _
                        1
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[tabulka].[" & radky(x - 1) & "]").Position = _
                        x
                Next
                ''pridam sloupcova pole
                For x As Integer = 1 To sloupce.Length
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[tabulka].[" & sloupce(x - 1) & "]").Orientation = _
                        2
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[tabulka].[" & sloupce(x - 1) & "]").Position = _
                        x
                Next
                If TypKrize = ExcelSummaryTypeEnum.xlCount Then
                    ' getMeasure creates a measure named "Počet " & krize, and the next statement
                    ' fetches it as [Measures].[Počet krize], so both strings must change
                    ' together. For krize "Castka" that is [Measures].[Počet Castka].
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields. _
                        getMeasure("[tabulka].[" & krize & "]", -4112, "Počet " & krize)

                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").AddDataField( _
                  .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[Measures].[Počet " & krize & "]"), _
                    "Počet " & krize)
                ElseIf TypKrize = ExcelSummaryTypeEnum.xlSum Then
                    ' Sums follow the same pattern: the caption built here must equal the one read
                    ' back from [Measures].
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields. _
                       getMeasure("[tabulka].[" & krize & "]", -4157, "Součet " & krize)
                    ' polozky zobrazit jako
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").AddDataField( _
                       .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[Measures].[Součet " & krize & "]"), _
                         "Součet " & krize)


                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds the same pivot as PivotUniv, but the data comes from ConvertToDataTable(DataSource)
    ''' instead of a query. Field names in radky, sloupce and krize must therefore use the converted
    ''' column names, where underscores in property names have become spaces.
    ''' </summary>
    Public Sub PivotUnivIList(ByVal DataSource As IList, ByVal radky() As String, ByVal sloupce() As String,
            ByVal krize As String, ByVal TypKrize As ExcelSummaryTypeEnum)

        'Nahodime Excel
        Dim EXLAPP = CreateObject("Excel.Application")
        Dim EXLSHEET
        'otestujme verzi excelu. pokud je starší (starší než 2007), tak nemá cenu se zlobit
        Dim session = CStr(EXLAPP.version)
        Dim pom As Integer = 0
        If session.Contains("16") Then
            pom = -1 'v excel 2016 vždy vzdy xlpivot
        ElseIf session.Contains("15") Then
            pom = 5 'excel 2013 xlPivot
        ElseIf session.Contains("14") Then
            pom = 4 'excel 2010 xlExternal
        ElseIf session.Contains("13") Then
            pom = 3 'excel 2007
        ElseIf session.Contains("12") Then
            pom = 3 'excel 2007
        ElseIf session.Contains("11") Then
            pom = 2 'XL2003
        ElseIf session.Contains("10") Then
            pom = 1 'xl2003
        Else
            MsgBox("Pivotní tabulky fungují pouze s vyšší verzí excelu. Pořiďte si například Excel 2010 a zkuste to znovu.")
            Exit Sub
        End If
        With EXLAPP
            'zalozime novy
            .Workbooks.Add()
            'nema cenu to skryvat, uzivatel si to stejne zapne, jenom zde, naopak dal
            .Visible = True
            .ActiveWorkBook.Worksheets.Add()
            EXLSHEET = .ActiveWorkBook.ActiveSheet
            EXLSHEET.name = "zdroj"

            ' DataSource must be a generic list type; the properties of its type argument become
            ' the columns.
            Dim oResult As DataTable = ConvertToDataTable(DataSource)

            ' Header row plus one row per item; for example, 5 items with 3 properties give a 6 by
            ' 3 array.
            Dim myArray(oResult.Rows.Count, oResult.Columns.Count - 1) As Object
            Dim rows, cols As Integer

            For cols = 0 To oResult.Columns.Count - 1
                myArray(0, cols) = oResult.Columns(cols).ColumnName
            Next

            For rows = 0 To oResult.Rows.Count - 1
                For cols = 0 To oResult.Columns.Count - 1
                    myArray(rows + 1, cols) = oResult.Rows(rows).Item(cols)
                Next
            Next

            ' At this point rows and cols hold the item and property counts, so the range runs
            ' from A1 to the last item's last property.
            EXLSHEET.range(EXLSHEET.Cells(1, 1), EXLSHEET.Cells(rows + 1, cols)) = myArray

            .ActiveWorkBook.Worksheets.Add()
            EXLSHEET = .ActiveWorkBook.ActiveSheet
            EXLSHEET.name = "pivot"

            ' The whole copied block is named here, and both the pivot cache and the connection
            ' below refer to it by this name.
            .ActiveWorkBook.names. _
             add(Name:="tabulka", _
                 RefersToR1C1:="=zdroj!R1C1:R" & CStr(rows + 1) & "C" & cols)

            ' pom -1 again selects the connection and cube-field path; any other pom builds a
            ' range-based cache.
            If pom <> -1 Then
                .ActiveWorkBook.PivotCaches.Create(SourceType:=1, _
                    SourceData:="tabulka", Version:=pom).CreatePivotTable(TableDestination:="pivot!R3C1", _
                        TableName:="Kontingenční tabulka 1")

                ''pridam radkova pole
                For x As Integer = 1 To radky.Length
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(radky(x - 1)).Orientation = _
                        1
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(radky(x - 1)).Position = _
                        x
                Next
                ''pridam sloupcova pole
                For x As Integer = 1 To sloupce.Length
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(sloupce(x - 1)).Orientation = _
                        2
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(sloupce(x - 1)).Position = _
                        x
                Next
                ' TypKrize is passed directly as the summary function of the added data field.
                If TypKrize = ExcelSummaryTypeEnum.xlCount Then
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").AddDataField( _
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(krize), _
                    "Počet", TypKrize)
                ElseIf TypKrize = ExcelSummaryTypeEnum.xlSum Then
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").AddDataField( _
                        .ActiveSheet.PivotTables("Kontingenční tabulka 1").PivotFields(krize), _
                        "Součet", TypKrize)
                End If
            Else ' jinak se hur, chceme pouzivat OLAP, ktery to ale od excel 2007 vyzaduje na MD, takže ho tam vyrobime, starší verze excelu už na cílovém stroji neřešíme
                'nejdriv si pripojeni vyrobime - connectstring

                .ActiveWorkBook.Connections. _
                    add2("james_connection", "", _
                        "WORKSHEET;" + .ActiveWorkBook.name, _
                        .ActiveWorkBook.name + "!tabulka", 7, True, False)
                ' The cache depends on the connection created just above through the shared name
                ' james_connection.
                .ActiveWorkBook.PivotCaches.Create _
               (SourceType:=2, SourceData:="james_connection", Version:=6) _
            .CreatePivotTable(TableDestination:="pivot!R3C1", _
            TableName:="Kontingenční tabulka 1", DefaultVersion:=6)

                ''pridam radkova pole
                For x As Integer = 1 To radky.Length
                    ' As in PivotUniv, cube fields are addressed as [tabulka].[column], using the
                    ' converted column names.
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[tabulka].[" & radky(x - 1) & "]").Orientation = _
                        1
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[tabulka].[" & radky(x - 1) & "]").Position = _
                        x
                Next
                ''pridam sloupcova pole
                For x As Integer = 1 To sloupce.Length
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[tabulka].[" & sloupce(x - 1) & "]").Orientation = _
                        2
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[tabulka].[" & sloupce(x - 1) & "]").Position = _
                        x
                Next
                ' The measure name given to getMeasure must equal the [Measures] name read back in
                ' the next statement.
                If TypKrize = ExcelSummaryTypeEnum.xlCount Then
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields. _
                        getMeasure("[tabulka].[" & krize & "]", -4112, "Počet " & krize)

                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").AddDataField( _
                  .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[Measures].[Počet " & krize & "]"), _
                    "Počet " & krize)
                ElseIf TypKrize = ExcelSummaryTypeEnum.xlSum Then
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields. _
                       getMeasure("[tabulka].[" & krize & "]", -4157, "Součet " & krize)
                    ' polozky zobrazit jako
                    .ActiveSheet.PivotTables("Kontingenční tabulka 1").AddDataField( _
                       .ActiveSheet.PivotTables("Kontingenční tabulka 1").CubeFields("[Measures].[Součet " & krize & "]"), _
                         "Součet " & krize)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds a DataTable by reflection, with one column per public property of the list's first
    ''' generic type argument and one row per item. The type is read from the list object, not from
    ''' its items, so a non-generic IList has no generic argument and the (0) index throws.
    ''' </summary>
    Public Function ConvertToDataTable(ByVal list As IList) As DataTable
        Dim table As New DataTable()
        Dim fields() As PropertyInfo = list.GetType().GetGenericArguments()(0).GetProperties()
        Dim pomstring As String
        For Each field In fields
            ' Underscores become spaces; for example, property Datum_Od becomes column "Datum Od",
            ' and that is the name pivot fields must use.
            pomstring = Replace(field.Name, "_", " ")
            ' Nullable(Of T) properties are stored as columns of type T, because DataColumn does
            ' not accept Nullable types; other properties keep their own type.
            table.Columns.Add(pomstring, If(Nullable.GetUnderlyingType(field.PropertyType), field.PropertyType))
        Next
        For Each item In list
            Dim row As DataRow = table.NewRow()
            For Each field In fields
                pomstring = Replace(field.Name, "_", " ")
                ' A Nothing property value is stored as DBNull.Value.
                row(pomstring) = If(field.GetValue(item, Nothing), DBNull.Value)
            Next
            table.Rows.Add(row)
        Next
        Return table
    End Function

    ''' <summary>
    ''' Builds one worksheet per client in SeznamLidi from spCarky2 for the month of Datum, shading
    ''' certain days and preparing each sheet to print on a single page with a header and a
    ''' signature footer.
    ''' </summary>
    Public Sub VykazUkonuExcel(ByVal SeznamLidi As List(Of Integer), ByVal Datum As Date, myContext As DDataContext)
        Dim objExcel
        objExcel = CreateObject("Excel.Application")
        With objExcel
            .Workbooks.Add()
            .Visible = True
        End With

        'musim si vyrobit datumy, ktere nemam zalozene, necham to na celý měsíc, je to to nejmenší
        ExecuteActionCommand(GetContext(False), "TRUNCATE TABLE DATUMY", False)
        Dim dny As Object = Month(Datum)
        Dim roky As Object = Year(Datum)
        Dim pocetDnuVMesici = PocetDnu(dny, roky)
        Dim den As Object
        Dim posdatum As Date
        For dnes = 1 To pocetDnuVMesici
            posdatum = DateSerial(roky, dny, dnes)
            ' "ddd" yields the abbreviated day name in the current culture, so the text stored in
            ' DENVTYDNU depends on the machine's locale.
            den = posdatum.ToString("ddd")
            ExecuteActionCommand(GetContext(False), "INSERT INTO DATUMY (DATUM, DENVTYDNU) VALUES (" & SQLDate(posdatum) & ", '" & den & "');", False)
        Next

        For Each cislo As Integer In SeznamLidi
            With objExcel
                .ActiveWorkBook.Worksheets.Add()
                Dim objWorkSheet As Object
                objWorkSheet = .ActiveWorkBook.ActiveSheet

                'nejdříve si najedeme záhlaví
                Dim pecovane As KLIENT = FindKlient(cislo, myContext)
                ' The sheet name is PRAJM followed directly by OSCIS. Excel rejects duplicate
                ' sheet names, so two clients with the same pair cannot both get a sheet here.
                objWorkSheet.Name = pecovane.PRAJM & pecovane.OSCIS
                ' The client number and the SQLDate text are placed directly into the procedure
                ' call string.
                Dim cmd = String.Format("spCarky2 {0}, {1}", cislo, SQLDate(Datum))
                Dim Myselect As New DataSet
                Dim Adapter = New SqlDataAdapter(cmd, myContext.Connection)
                Adapter.Fill(Myselect)
                Dim myDT As DataTable = Myselect.Tables(0)
                ' Header row plus one row per result row, laid out the same way as in the pivot
                ' routines.
                Dim myArray(myDT.Rows.Count, myDT.Columns.Count - 1) As Object
                Dim cols, rows As Integer
                For cols = 0 To myDT.Columns.Count - 1
                    myArray(0, cols) = myDT.Columns(cols).ColumnName
                Next

                For rows = 0 To myDT.Rows.Count - 1
                    For cols = 0 To myDT.Columns.Count - 1
                        myArray(rows + 1, cols) = myDT.Rows(rows).Item(cols)
                    Next
                Next
                ' After the loops rows and cols equal the row and column counts, so the range ends
                ' at the last data cell.
                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)) = myArray

                ' The header cells are rotated, wrapped and given a 150-point row height so long
                ' column names fit vertically.
                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(1, cols)).oRientation = 90

                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(1, cols)).WrapText = True
                objWorkSheet.Rows("1:1").RowHeight = 150
                ' Borders 7 to 12 all get LineStyle 1 across the whole block, header included.
                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(7).LineStyle = 1
                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(8).LineStyle = 1
                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(9).LineStyle = 1
                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(10).LineStyle = 1
                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(11).LineStyle = 1
                objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(12).LineStyle = 1
                Dim dt As DataRow
                ' Column 0 of every row must hold a date. Rows for which JeSoNeSv returns True are
                ' shaded at sheet row x + 2, because row 1 is the header and x starts at 0, so
                ' data row 0 is sheet row 2.
                For x As Integer = 0 To myDT.Rows.Count - 1
                    dt = myDT.Rows(x)
                    Dim DatumPom As Date = dt(0)
                    Dim JeSoNe As Boolean = JeSoNeSv(DatumPom)
                    dt(0) = DatumPom
                    If JeSoNe Then
                        objWorkSheet.range(objWorkSheet.Cells(x + 2, 1), objWorkSheet.Cells(x + 2, cols)).Interior.ColorIndex = 24
                    End If
                Next

                With objWorkSheet.Pagesetup
                    .LeftHeader = "Výkaz úkonů"
                    .CenterHeader = String.Format("{0}, {1}; Os. č.: {2}", pecovane.PRAJM, pecovane.ULICE, pecovane.OSCIS)
                    .RightHeader = String.Format("{0:MMMM yyyy}", Datum)
                    ' Both footers sit in one Try: if either FindPracovnik lookup throws, neither
                    ' footer is set, but the sheet is still produced.
                    Try
                        .LeftFooter = String.Format("Výchozí pečovatelka: {0}", FindPracovnik(pecovane.PECOVATELKA, myContext).PRAJM) & vbNewLine & String.Format("Klíčový pracovník: {0}", FindPracovnik(pecovane.Klicovy, myContext).PRAJM)
                        .RightFooter = "____________________" & vbNewLine & "Podpis klienta"
                    Catch ex As Exception

                    End Try

                    ' Zoom must be False for FitToPagesWide and FitToPagesTall to take effect;
                    ' together they scale the sheet onto one printed page.
                    .Orientation = 2
                    .zoom = False
                    .FitToPagesWide = 1
                    .FitToPagesTall = 1

                End With
            End With
        Next
    End Sub

    ''' <summary>
    ''' Fills one sheet with the cross table returned by spExcelKrizovyRozborPecovatelek for DatumOd
    ''' to DatumDo. Its first column is dropped, day columns beyond the end day are removed, headers
    ''' are rotated, borders are drawn and column widths are auto-fitted.
    ''' </summary>
    Public Sub PrehledPecovatelekExcel(ByVal DatumOd As Date, ByVal DatumDo As Date, Mycontext As DDataContext)
        Dim objExcel
        objExcel = CreateObject("Excel.Application")
        With objExcel
            .Workbooks.Add()
            .Visible = True
        End With

        With objExcel
            .ActiveWorkBook.Worksheets.Add()
            Dim objWorkSheet As Object
            objWorkSheet = .ActiveWorkBook.ActiveSheet

            'nejdříve si najedeme záhlaví
            Dim cmd = String.Format("spExcelKrizovyRozborPecovatelek {0}, {1}", SQLDate(DatumOd), SQLDate(DatumDo))
            Dim Myselect As New DataSet
            Dim Adapter = New SqlDataAdapter(cmd, Mycontext.Connection)
            Adapter.Fill(Myselect)
            Dim myDT As DataTable = Myselect.Tables(0)
            ' The first result column is removed here and never reaches the sheet.
            myDT.Columns.RemoveAt(0)
            ' Day columns are named "29", "30" and "31", and those past DatumDo.Day are removed;
            ' for example, an end day of 29 removes "31" and "30". Any other end day, including 31
            ' or mid-month, removes nothing. Columns.Remove throws if a named column is absent, so
            ' the result must contain all three.
            If DatumDo.Day = 30 Then
                myDT.Columns.Remove("31")
            ElseIf DatumDo.Day = 29 Then
                myDT.Columns.Remove("31")
                myDT.Columns.Remove("30")
            ElseIf DatumDo.Day = 28 Then
                myDT.Columns.Remove("31")
                myDT.Columns.Remove("30")
                myDT.Columns.Remove("29")
            End If

            ' Header row plus one row per result row, built after the column removals so only the
            ' kept columns are copied.
            Dim myArray(myDT.Rows.Count, myDT.Columns.Count - 1) As Object
            Dim cols, rows As Integer
            For cols = 0 To myDT.Columns.Count - 1
                myArray(0, cols) = myDT.Columns(cols).ColumnName
            Next

            For rows = 0 To myDT.Rows.Count - 1
                For cols = 0 To myDT.Columns.Count - 1
                    myArray(rows + 1, cols) = myDT.Rows(rows).Item(cols)
                Next
            Next
            ' rows and cols equal the row and column counts here, so the range ends at the last
            ' data cell.
            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)) = myArray

            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(1, cols)).oRientation = 90

            ' Borders 7 to 12 get LineStyle 1 over the full block, as in VykazUkonuExcel.
            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(7).LineStyle = 1
            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(8).LineStyle = 1
            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(9).LineStyle = 1
            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(10).LineStyle = 1
            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(11).LineStyle = 1
            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).Borders(12).LineStyle = 1
            ' The block is selected so that Selection.EntireColumn.AutoFit resizes every column of
            ' the table to its content.
            objWorkSheet.range(objWorkSheet.Cells(1, 1), objWorkSheet.Cells(rows + 1, cols)).select()
            objExcel.Selection.EntireColumn.AutoFit()

        End With
    End Sub


End Module
