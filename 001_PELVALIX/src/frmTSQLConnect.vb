' Collects SQL Server connection details in a dialog and fills its server list in the background.
' The constructor pre-fills server, database and login from an existing connection string, and
' read-only properties return whatever the user leaves in the fields. On load, a background thread
' asks the SQL Server data source enumerator for visible servers. It then marshals the list back
' to the UI thread to fill the combo box.
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class frmTSQLConnect

    Public ReadOnly Property GetServer As String
        Get
            Return Me.cmbServer.Text
        End Get
    End Property

    Public ReadOnly Property GetDatabaze As String
        Get
            Return Me.txtDatabaze.Text
        End Get
    End Property
    Public ReadOnly Property GetLogin As String
        Get
            Return Me.txtLogin.Text
        End Get
    End Property

    Public ReadOnly Property GetHeslo As String
        Get
            Return Me.txtHeslo.Text
        End Get
    End Property


    ''' <summary>
    ''' The password box is not filled from the connection string; only server, database and login
    ''' are copied.
    ''' </summary>
    Public Sub New(ConnectionString As String)
        InitializeComponent()
        Dim builder As New SqlConnectionStringBuilder(ConnectionString)
        Me.cmbServer.Text = builder.DataSource
        Me.txtDatabaze.Text = builder.InitialCatalog
        Me.txtLogin.Text = builder.UserID
    End Sub


    Private Sub frmTSQLConnect_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' servery se načítají v samostatném threadu
        Dim thr As New System.Threading.Thread(AddressOf NactiServeryThread)
        ' A background thread does not keep the process alive if the dialog closes before
        ' enumeration ends.
        thr.IsBackground = True
        thr.Start()

    End Sub

    Private Sub NactiServeryThread()

        Dim db As New Databaze
        Dim listServeru = db.GetServerList
        NactiComboServer(listServeru)

    End Sub

    Private Sub NactiComboServer(listServeru As Object)

        If Me.InvokeRequired Then
            ' Invoke needs a live window handle, so a closed or not-yet-shown form is skipped.
            If Me.IsDisposed OrElse Not Me.IsHandleCreated Then Return
            Try
                Me.Invoke(Sub() NactiComboServer(listServeru))
            Catch ex As InvalidOperationException
                ' Dialog was closed meanwhile; nothing left to fill.
            End Try
        Else

            ' This runs on the UI thread and appends to the existing items.
            For Each item As String In CType(listServeru, List(Of String))
                cmbServer.Items.Add(item)
            Next

        End If

    End Sub


End Class


Public Class Databaze

    Public Function GetServerList() As List(Of String)

        Dim list As New List(Of String)

        Dim table As DataTable = Nothing

        Try

            ' Retrieve the enumerator instance and then the data.
            table = Sql.SqlDataSourceEnumerator.Instance.GetDataSources()

            For Each row As DataRow In table.Rows
                ' A default instance has an empty InstanceName, giving "HOST"; a named one gives
                ' "HOST\SQLEXPRESS".
                If row("InstanceName").ToString = "" Then
                    list.Add(row("ServerName").ToString)
                Else
                    list.Add(row("ServerName").ToString & "\" & row("InstanceName").ToString)
                End If

            Next


        Catch ex As System.Exception
            ChyboveHlaseni(ex.ToString)
        Finally
            ' Clean up.
            If (Not table Is Nothing) Then
                table.Dispose()
            End If

        End Try

        ' After a failure, this holds only the rows added before the exception, so it may be
        ' empty.
        Return list

    End Function

End Class
