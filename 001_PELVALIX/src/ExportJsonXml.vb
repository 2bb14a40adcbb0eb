Imports System.Data
Imports System.IO
Imports System.Text
Imports System.Text.Json

''' <summary>
''' Exports the rows of a DevExpress grid view to a temporary XML, JSON or CSV file and then opens
''' that file. Each public export first checks Cloud.IsCloud and otherwise only shows the no-cloud
''' dialog. It then asks GetDataTable for the table (all rows, or only the selected ones when
''' jenVybrane is set) and passes it to the matching private writer. Any exception from building,
''' writing or opening the file is reported through ChyboveHlaseni rather than propagated.
''' </summary>
Module ExportJsonXml

    ''' <summary>
    ''' Exportuje obsah GridView do XML souboru a zobrazí ho.
    ''' </summary>
    Public Sub ExportGridViewToXML(gridView As DevExpress.XtraGrid.Views.Grid.GridView, jenVybrane As Boolean)
        If Not Cloud.IsCloud Then
            Cloud.ZobrazDialogNemasCloud("")
            Exit Sub
        End If

        Try
            ' GetTempFileName yields a unique path, and the added extension lets Process.Start
            ' open the file with the program registered for XML.
            Dim tempFileName As String = Path.GetTempFileName() & ".xml"
            ExportDataTableToXML(GetDataTable(gridView, jenVybrane), tempFileName)
            Process.Start(tempFileName)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub ExportDataTableToXML(dt As DataTable, fileName As String)
        Using writer As StreamWriter = New StreamWriter(fileName)
            ' WriteSchema embeds the table schema in the file, so column types can be read back by
            ' ReadXml; False means only this table is written, without related tables.
            dt.WriteXml(writer, XmlWriteMode.WriteSchema, False)
            writer.Close()
        End Using
    End Sub


    ''' <summary>
    ''' Exportuje obsah GridView do JSON souboru a zobrazí ho.
    ''' </summary>
    Public Sub ExportGridViewToJSON(gridView As DevExpress.XtraGrid.Views.Grid.GridView, jenVybrane As Boolean)
        If Not Cloud.IsCloud Then
            Cloud.ZobrazDialogNemasCloud("")
            Exit Sub
        End If

        Try
            Dim tempFileName As String = Path.GetTempFileName() & ".json"
            ExportDataTableToJSON(GetDataTable(gridView, jenVybrane), tempFileName)
            Process.Start(tempFileName)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub ExportDataTableToJSON(dt As DataTable, fileName As String)
        ' Each row becomes a dictionary keyed by column name, so the serializer writes one JSON
        ' object per row, inside one array, with keys in column order. DataTable column names are
        ' unique, so Add cannot hit a duplicate key.
        Dim rows As New List(Of Dictionary(Of String, Object))

        For Each dr As DataRow In dt.Rows
            Dim row As New Dictionary(Of String, Object)
            For Each col As DataColumn In dt.Columns
                row.Add(col.ColumnName, dr(col))
            Next
            rows.Add(row)
        Next

        Dim options As New JsonSerializerOptions With {
            .WriteIndented = True
        }
        ' The bytes are written straight to disk as UTF-8, and WriteIndented puts each property on
        ' its own line.
        Dim jsonUtf8Bytes() As Byte = JsonSerializer.SerializeToUtf8Bytes(rows, options)
        File.WriteAllBytes(fileName, jsonUtf8Bytes)
    End Sub


    ''' <summary>
    ''' Exportuje obsah GridView do CSV a zobrazí ho.
    ''' </summary>
    Public Sub ExportGridViewToCSV(gridView As DevExpress.XtraGrid.Views.Grid.GridView, jenVybrane As Boolean)
        If Not Cloud.IsCloud Then
            Cloud.ZobrazDialogNemasCloud("")
            Exit Sub
        End If

        Try
            Dim tempFileName As String = Path.GetTempFileName() & ".csv"
            ExportDataTableToCSV(GetDataTable(gridView, jenVybrane), tempFileName)
            Process.Start(tempFileName)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds semicolon-separated text with a header row of the bare column names. Each field is
    ''' formatted by its runtime type so that values read the same whatever the current culture is.
    ''' </summary>
    Private Sub ExportDataTableToCSV(dt As DataTable, fileName As String)
        Dim writer As New StringBuilder

        'Vložíme hlavičky sloupců
        Dim columnNames = dt.Columns.Cast(Of DataColumn).Select(Function(f) f.ColumnName).ToList
        writer.AppendLine(String.Join(";", columnNames))

        'Vložíme data
        Dim fields(columnNames.Count - 1) As String
        Dim colIndex As Integer
        Dim rtype As Type
        For Each dr As DataRow In dt.Rows
            colIndex = 0
            For Each fld In dr.ItemArray
                rtype = fld.GetType()
                If rtype Is GetType(String) Then
                    ' Strings are quoted and inner quotes are doubled, so a"b becomes "a""b", and
                    ' a semicolon inside the text stays part of the field.
                    fields(colIndex) = $"""{Replace(fld, """", """""")}"""
                ElseIf rtype Is GetType(Date) Then
                    fields(colIndex) = CType(fld, Date).ToString("yyyy-MM-dd HH:mm:ss")
                ElseIf rtype Is GetType(Decimal) Then
                    ' The en-US culture forces a dot decimal separator, so 1234,5 in a Czech
                    ' culture is written as 1234.5 and cannot be confused with the separator.
                    fields(colIndex) = CType(fld, Decimal).ToString(New Globalization.CultureInfo("en-US"))
                ElseIf rtype Is GetType(Single) Then
                    fields(colIndex) = CType(fld, Single).ToString(New Globalization.CultureInfo("en-US"))
                ElseIf rtype Is GetType(Double) Then
                    fields(colIndex) = CType(fld, Double).ToString(New Globalization.CultureInfo("en-US"))
                ElseIf rtype Is GetType(Boolean) Then
                    fields(colIndex) = If(fld, "1", "0")
                Else
                    ' Any other type, including DBNull, uses ToString; a null cell therefore ends
                    ' up as an empty field.
                    fields(colIndex) = fld.ToString()
                End If
                colIndex += 1
            Next
            writer.AppendLine(Join(fields, ";"))
        Next

        File.WriteAllText(fileName, writer.ToString)

    End Sub

End Module
