' Exports one database table to a tab-delimited text file and returns an HTML status message for
' display. GenerateCSVFile reads the whole table through ConnectSQLTable over the shared
' mod9.myConnection. It then hands the columns and rows to WriteInExportedFile, which writes a
' header of column names and one line per row. Each value is turned into text by its type, and key
' columns, as reported by IsPrimaryOrForeignKey, get a narrower mapping. The key list is read from
' the database schema on the first call and reused for the life of the process.
Imports PELVALIX.mod9

Module modExportCSV
    ' Export data from given table to csv file
    Function GenerateCSVFile(ByVal strExportTable As String, ByVal ExportFile As String) As String

        Dim ds As DataSet
        ds = New DataSet

        ds = ConnectSQLTable(strExportTable) 'retrieve data
        ' ConnectSQLTable yields Nothing when the query fails, so this test catches both a missing
        ' table and a failed connection. The message uses <br>, like the success message, because
        ' callers show it as HTML.
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then
            Return "Error reading table " & strExportTable & "<br>" & "Error exporting. Please try again"
        End If

        'The columns names....
        Dim FileColumn As DataColumnCollection = ds.Tables(0).Columns

        'The records of the selected table 
        Dim FileRows As DataRowCollection = ds.Tables(0).Rows

        Return WriteInExportedFile(strExportTable, ExportFile, FileColumn, FileRows)

    End Function

    ' Connect to a specified table and return its data 
    Function ConnectSQLTable(ByVal filetable As String) As DataSet
        Dim ds As DataSet
        ds = New DataSet
        Try
            ' Any ] in the name is doubled so the whole name stays one bracketed identifier, e.g.
            ' a]b becomes [a]]b].
            Dim Query = "Select * from [" & Replace(filetable, "]", "]]") & "]"
            Dim cmd As New SqlClient.SqlDataAdapter(Query, mod9.myConnection)
            cmd.Fill(ds)
        Catch ex As Exception
            ' Exit Function here returns Nothing rather than the empty DataSet, and that is what
            ' GenerateCSVFile tests for.
            Exit Function
        End Try
        Return ds
    End Function

    ' Function write into a file content of the table
    Private Function WriteInExportedFile(ByVal tableName As String, ByVal strPath As String, ByVal tableColumns As DataColumnCollection, ByVal tableRows As DataRowCollection) As String
        Dim strMessage As String = ""
        Dim strRowValues As String
        ' The file is opened before the Try, so a bad path throws to the caller, and an existing
        ' file at the path is overwritten.
        Dim writer As New System.IO.StreamWriter(strPath)

        Dim Counter As Integer = 0
        Dim strRow As String = ""

        Try

            Dim i As Integer = 0
            ' The header line holds the column names joined by tabs, with no tab after the last
            ' one; columns Id and Name give "Id<TAB>Name".
            For Each lnk As DataColumn In tableColumns
                If i < tableColumns.Count - 1 Then
                    strRow = strRow & lnk.ColumnName.ToString & vbTab 'Delimiter for seperating fields
                Else
                    strRow = strRow & lnk.ColumnName.ToString
                End If
                i = i + 1
            Next

            writer.WriteLine(strRow) ' print the line "strLine" to the file

            For Each myrow As DataRow In tableRows
                strRow = ""
                strRowValues = ""

                Dim myValues() As Object = myrow.ItemArray
                Dim j As Integer = 0

                For Each lnk As DataColumn In tableColumns
                    Dim vals As String
                    ' Key columns keep only the integer and null handling; every other type in
                    ' them falls back to ToString.
                    If IsPrimaryOrForeignKey(tableName, tableColumns(j).ToString) = True Then
                        If TypeOf myValues(j) Is Int32 Then
                            vals = (myValues(j) + 0).ToString
                        ElseIf TypeOf myValues(j) Is Byte Then
                            vals = myValues(j).ToString
                        ElseIf TypeOf myValues(j) Is DBNull Then
                            vals = ""
                        Else
                            vals = myValues(j).ToString
                        End If

                    Else
                        If TypeOf myValues(j) Is Int32 Then
                            vals = myValues(j).ToString
                        ElseIf TypeOf myValues(j) Is Int16 Then
                            vals = myValues(j).ToString
                        ElseIf TypeOf myValues(j) Is Byte Then
                            vals = myValues(j).ToString
                        ElseIf TypeOf myValues(j) Is String Then
                            vals = myValues(j)
                        ElseIf TypeOf myValues(j) Is DateTime Then
                            ' Only the date part is written; the time of day is dropped.
                            vals = Format(myValues(j), "yyyy-MM-dd")
                        ElseIf TypeOf myValues(j) Is DBNull Then
                            vals = ""
                        ElseIf TypeOf myValues(j) Is Decimal Then
                            ' Decimal ToString uses the current culture, so a comma decimal
                            ' separator is turned into a dot, e.g. 12,5 becomes 12.5.
                            vals = myValues(j).ToString.Replace(",", ".")
                        ElseIf TypeOf myValues(j) Is Boolean Then
                            If myValues(j) = True Then
                                vals = "1"
                            Else
                                vals = "0"
                            End If
                        Else
                            vals = myValues(j).ToString
                        End If
                    End If

                    If j < tableColumns.Count - 1 Then
                        ' Doubled single quotes are collapsed to one, so a stored O''Neil is
                        ' written as O'Neil.
                        strRowValues = strRowValues & vals.Replace("''", "'") & vbTab 'Delimiter for seperating fields
                    Else
                        strRowValues = strRowValues & vals.Replace("''", "'")
                    End If
                    j = j + 1
                Next

                strRow = strRow & strRowValues
                writer.WriteLine(strRow) 'Write Record
                Counter = Counter + 1
                ' DoEvents lets the window process its messages between rows during a long export.
                Application.DoEvents()

            Next

            strMessage = "Records Exported Successfully!" & "<br>"
            ' Counter counts the rows written so far, so on error it also tells how many rows went
            ' out before the failure.
            strMessage = strMessage + Convert.ToString(Counter)
            strMessage = strMessage & " rows created in CSV file "
            strMessage = strMessage & "<a target=_blank href='" & strPath & "'>" & strPath & "</a>"

            writer.Close()

        Catch ex As SqlClient.SqlException

            strMessage = "Error at Record Number: "
            strMessage = strMessage + Convert.ToString(Counter)

            strMessage = strMessage & "<br>" + "Message: " & ex.Message.ToString & "<br>"
            strMessage = strMessage & "Error importing. Please try again"
        Finally
            writer.Close()
        End Try

        Return strMessage

    End Function

    Function IsPrimaryOrForeignKey(ByVal TableName As String, ByVal ColumnName As String) As Boolean
        ' Static keeps the list across calls and it is filled on the first call only, so key
        ' changes made later in the database are not seen while the process runs.
        Static lst As List(Of String) = Nothing
        Dim ctx = GetContext(False)
        If lst Is Nothing Then
            ' Each entry is "table|column" in lower case, e.g. Klient.Id is stored as klient|id,
            ' which matches the lookup key built below.
            lst = ctx.ExecuteQuery(Of String)("SELECT DISTINCT LOWER(Table_Name)+'|'+LOWER(Column_Name) FROM INFORMATION_SCHEMA.KEY_COLUMN_USAGE").ToList
        End If

        If lst.Contains(TableName.ToLower & "|" & ColumnName.ToLower) = True Then
            Return True
        Else
            Return False
        End If
    End Function
End Module
