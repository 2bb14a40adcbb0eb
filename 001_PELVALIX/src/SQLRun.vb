' Runs a queue of SQL batches one after another on a single SqlCommand over the supplied
' connection and turns every result set into both a read-only DataTable of strings and
' tab-separated text. Callers queue text with AddCommand or AddCommands, call RunCommands, then
' read ResultText, Data and the elapsed time. Errors do not stop the run: each failing batch
' raises VyhozeniChyby with the exception message and execution continues with the next queued
' batch.
Imports System.Data.SqlClient
Imports System.Text

Public Class SQLRun
    Dim SQLCmd As SqlCommand
    Dim commandList As List(Of String)
    Dim result As StringBuilder
    Public ReadOnly Property ResultText As String
        Get
            If result Is Nothing Then
                Return ""
            Else
                Return result.ToString
            End If
        End Get
    End Property
    Dim _Data As DataSet
    Public ReadOnly Property Data As DataSet
        Get
            Return _Data
        End Get
    End Property
    Dim stopky As Stopwatch

    ''' <summary>
    ''' Valid only after RunCommands has created the stopwatch; it covers all batches of the latest
    ''' run.
    ''' </summary>
    Public ReadOnly Property GetCelkovyCas As TimeSpan
        Get
            Return stopky.Elapsed
        End Get
    End Property

    Public Sub New(ByVal mySQLConnection As SqlConnection)
        SQLCmd = New SqlCommand
        SQLCmd.Connection = mySQLConnection
        ' 10 * 60 = 600 seconds, so each batch may run up to ten minutes.
        SQLCmd.CommandTimeout = 10 * 60

        commandList = New List(Of String)
    End Sub

    ''' <summary>
    ''' The stopwatch is left alone, so the elapsed time of the previous run stays readable.
    ''' </summary>
    Public Sub RemoveAllCommands()
        commandList.Clear()
        If Result IsNot Nothing Then
            result.Length = 0
        End If
        _Data = Nothing
    End Sub

    Public Sub AddCommand(ByVal command As String)
        ' Null and empty text is skipped, so RunCommands never executes an empty CommandText.
        If Not String.IsNullOrEmpty(command) Then
            commandList.Add(command)
        End If
    End Sub

    Public Sub AddCommands(ByVal commands As IEnumerable)
        ' Each element is cast to String, so a non-string element throws InvalidCastException.
        For Each command As String In commands
            If Not String.IsNullOrEmpty(command) Then
                commandList.Add(command)
            End If
        Next
    End Sub

    Public Sub RunCommands()
        ' A new builder per run means ResultText shows only the latest run.
        result = New StringBuilder

        ' This local shadows the Data property; _Data picks it up once a table exists.
        Dim Data As New DataSet
        stopky = Stopwatch.StartNew
        For Each Command As String In commandList
            Dim MyReader As SqlDataReader = Nothing
            SQLCmd.CommandText = Command
            Try

                MyReader = SQLCmd.ExecuteReader()
                
                ' FieldCount is 0 for a batch that returns no rows set, such as a plain UPDATE, so
                ' nothing is added for it.
                While MyReader.FieldCount > 0
                    Dim dtb As New DataTable
                    Dim radky As New List(Of String)
                    Dim dctb As DataColumn

                    For Sloupec As Int32 = 0 To MyReader.FieldCount - 1

                        dctb = New DataColumn
                        dctb.ColumnName = MyReader.GetName(Sloupec)
                        ' A repeated name, e.g. three id columns of a join, gets trailing spaces until unique.
                        Do While dtb.Columns.Contains(dctb.ColumnName)
                            dctb.ColumnName &= " "
                        Loop
                        dctb.ReadOnly = True
                        ' Every column is a string, so numbers, dates and DBNull values are stored
                        ' as their ToString text, DBNull as an empty string.
                        dctb.DataType = Type.GetType("System.String")
                        dtb.Columns.Add(dctb)

                        radky.Add(MyReader.GetName(Sloupec))
                    Next

                    ' The header uses the original names, without the padding added above.
                    result.AppendLine(String.Join(vbTab, radky.ToArray))
                    Dim row As DataRow
                    Dim radek As List(Of String) = New List(Of String)
                    While MyReader.Read() = True
                        row = dtb.NewRow

                        radek.Clear()
                        For Sloupec As Int32 = 0 To MyReader.FieldCount - 1
                            ' Values are set by index, so padded duplicate names do not matter
                            ' here.
                            row(Sloupec) = MyReader.GetValue(Sloupec).ToString()
                            radek.Add(MyReader.GetValue(Sloupec).ToString())
                        Next
                        dtb.Rows.Add(row)
                        result.AppendLine(String.Join(vbTab, radek.ToArray))
                    End While
                    Data.Tables.Add(dtb)

                    ' Assigned only once a table has been added; a run with no result set leaves Data
                    ' as it was.
                    _Data = Data

                    ' NextResult returning False ends this batch's result sets.
                    If Not MyReader.NextResult() Then Exit While
                End While
            Catch ex As Exception
                ' Tables read before the failure remain in Data.
                RaiseEvent VyhozeniChyby(ex.Message)
            Finally
                If MyReader IsNot Nothing Then
                    ' Closing the reader frees the connection for the next batch's ExecuteReader.
                    MyReader.Close()
                End If
            End Try
        Next
        stopky.Stop()
    End Sub

    Public Sub StopCommands()
        ' RunCommands blocks its caller, so this helps only when called from another thread.
        SQLCmd.Cancel()
    End Sub

    Public Event VyhozeniChyby(ByVal msg As String)
End Class
