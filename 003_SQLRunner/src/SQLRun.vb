' Runs a queue of T-SQL batches over one SqlConnection and collects every result set in two forms:
' as string-typed DataTables in one DataSet, and as tab-separated text. Callers add script text
' with AddQuery, which splits it through clsParser, and then call RunCommands. RemoveAllCommands
' empties the queue and clears the previous output. A failing batch raises VyhozeniChyby with the
' exception message, and the loop moves on to the next batch. One Stopwatch times the whole run
' for GetCelkovyCas.
Imports System.Data.SqlClient

Public Class SQLRun
    Private SQLCmd As SqlCommand
    Private commandList As List(Of String)
    Private Parser As clsParser
    Private result As System.Text.StringBuilder
    Private _Data As DataSet
    ''' <summary>
    ''' Holds the header and row lines of every result set from the last run, in order; before any
    ''' run it returns an empty string.
    ''' </summary>
    Public ReadOnly Property ResultText() As String
        Get
            If result Is Nothing Then
                Return ""
            Else
                Return result.ToString()
            End If
        End Get
    End Property
    Private stopky As Stopwatch
    Public ReadOnly Property Data As DataSet
        Get
            Return _Data
        End Get
    End Property
    ''' <summary>
    ''' Elapsed time of the most recent RunCommands, covering all batches including failed ones;
    ''' stopky is only created inside RunCommands.
    ''' </summary>
    Public ReadOnly Property GetCelkovyCas As TimeSpan
        Get
            Return stopky.Elapsed
        End Get
    End Property
    Public Sub New(ByVal mySQLConnection As SqlConnection)
        'nastaven0 céèko SQL serveru SqlCommand
        SQLCmd = New SqlCommand
        SQLCmd.Connection = mySQLConnection
        ' The timeout is in seconds, so each batch may run up to ten minutes before the reader
        ' call fails and the failure is reported through VyhozeniChyby.
        SQLCmd.CommandTimeout = 600

        commandList = New List(Of String)

        Parser = New clsParser
    End Sub

    ''' <summary>
    ''' Resets state between scripts; without it, AddQuery keeps appending and RunCommands runs the
    ''' earlier batches again.
    ''' </summary>
    Public Sub RemoveAllCommands()
        commandList.Clear()
        If Not result Is Nothing Then result.Clear()
        _Data = Nothing
    End Sub

    ''' <summary>
    ''' Batches accumulate across calls; AddCommands drops blank ones, such as the empty text before
    ''' a leading GO.
    ''' </summary>
    Public Sub AddQuery(ByVal query As String)
        AddCommands(Parser.ParseQuery(query))
    End Sub

    Private Sub AddCommand(ByVal command As String)
        If Not String.IsNullOrWhiteSpace(command) Then commandList.Add(command)
    End Sub
    Private Sub AddCommands(ByVal commands As IEnumerable(Of String))
        For Each command As String In commands
            If Not String.IsNullOrWhiteSpace(command) Then commandList.Add(command)
        Next
    End Sub

    Public Sub RunCommands()
        ' The text output is rebuilt on each run, but _Data keeps its old value until a batch
        ' succeeds, because it is only assigned inside the Try.
        result = New Text.StringBuilder()
        Dim AllDs As New DataSet()

        stopky = Stopwatch.StartNew

        Dim command As String
        Dim sqlReader As SqlDataReader
        For Each command In commandList

            sqlReader = Nothing
            SQLCmd.CommandText = command
            Try

                sqlReader = SQLCmd.ExecuteReader()

                Dim dc As System.Data.DataColumn
                Dim row As System.Data.DataRow

                Dim SSs As List(Of String)
                Dim SSdt As System.Data.DataTable
                ' A result with no columns, such as one from an INSERT or UPDATE, adds neither a
                ' table nor any text lines.
                Do While sqlReader.FieldCount > 0
                    SSdt = New System.Data.DataTable
                    Dim columnsSs As New List(Of String)
                    For index = 0 To sqlReader.FieldCount - 1
                        dc = New System.Data.DataColumn()
                        With dc
                            ' DataTable column names must be unique, so a repeated name such as
                            ' two id columns gets trailing spaces until unique; Caption and the text header
                            ' keep the original.
                            Dim uniqueName As String = sqlReader.GetName(index)
                            Do While SSdt.Columns.Contains(uniqueName)
                                uniqueName &= " "
                            Loop
                            .ColumnName = uniqueName
                            .Caption = sqlReader.GetName(index)
                            .ReadOnly = True
                            ' Every cell is stored through ToString, so all columns hold text, and
                            ' a database NULL becomes an empty string.
                            .DataType = System.Type.GetType("System.String")
                        End With
                        SSdt.Columns.Add(dc)
                        columnsSs.Add(sqlReader.GetName(index))
                    Next
                    ' Each result set starts with its own tab-separated header line, so in the
                    ' text these header lines are the only boundaries between sets.
                    result.AppendLine(String.Join(vbTab, columnsSs.ToArray))

                    SSs = New List(Of String)

                    Do While sqlReader.Read()
                        row = SSdt.NewRow
                        SSs.Clear()
                        For index = 0 To sqlReader.FieldCount - 1
                            row(index) = sqlReader.GetValue(index).ToString()
                            SSs.Add(sqlReader.GetValue(index).ToString())
                        Next
                        SSdt.Rows.Add(row)
                        result.AppendLine(String.Join(vbTab, SSs.ToArray))

                    Loop
                    AllDs.Tables.Add(SSdt)
                    'get the next result set 
                    If Not sqlReader.NextResult() Then Exit Do
                    'różný result sety
                Loop
                ' The same DataSet is assigned after each successful batch, so Data holds the
                ' tables of every batch read so far in this run.
                _Data = AllDs
            Catch ex As Exception
                ' Catching each batch separately lets later batches still run; text lines already
                ' appended for the failing batch stay in ResultText.
                RaiseEvent VyhozeniChyby(ex.Message)
            Finally
                If sqlReader IsNot Nothing Then sqlReader.Close() 'mSQLRtader užzavřen, połączení lze znowu použít
            End Try
        Next
        stopky.Stop()
    End Sub
    ''' <summary>
    ''' RunCommands blocks its caller, so this only takes effect when called from another thread;
    ''' the cancelled batch then surfaces as an exception through VyhozeniChyby.
    ''' </summary>
    Public Sub StopCommands()
        SQLCmd.Cancel()
    End Sub
    Public Event VyhozeniChyby(ByVal msg As String)
End Class
