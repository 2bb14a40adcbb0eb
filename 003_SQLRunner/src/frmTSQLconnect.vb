' Shows a login dialog whose server and login fields are pre-filled from a connection string,
' while a background thread lists the SQL Server instances visible on the network and adds them to
' the server combo box. Databaze does the network lookup, and NactiComboServer moves the result
' onto the UI thread before touching the combo box.
Imports System.Threading
Imports System.Collections.Generic

Public Class frmTSQLConnect

    Public ReadOnly Property GetServer() As String
        Get
            Return cmbServer.Text
        End Get
    End Property


    Public ReadOnly Property GetLogin() As String
        Get
            Return txtLogin.Text
        End Get
    End Property


    Public ReadOnly Property GetHeslo() As String
        Get
            Return txtHeslo.Text
        End Get
    End Property


    Sub New(ByVal connectionString As String)
        InitializeComponent()

        ' The password is never copied from the connection string, so it must always be typed
        ' again.
        Dim builder As New SqlClient.SqlConnectionStringBuilder(connectionString)
        cmbServer.Text = builder.DataSource
        txtLogin.Text = builder.UserID
    End Sub

    Private Sub frmTSQLConnect_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' The network lookup can be slow, so it runs off the UI thread; IsBackground stops it from
        ' keeping the process alive after the dialog closes.
        Dim nactiServerThread As New Thread(AddressOf NactiServeryThread)
        nactiServerThread.IsBackground = True
        nactiServerThread.Start()

    End Sub

    Private Sub NactiServeryThread()

        Dim data As New Databaze
        Dim listServeru As List(Of String) = data.GetServerList
        NactiComboServer(listServeru)
    End Sub


    Private Sub NactiComboServer(listServeru As Object)
        If Me.InvokeRequired Then
            'v containtingu threadu on InvokeRequired (nevlastni) 
            'proto je musim invoknout
            If Me.IsDisposed OrElse Not Me.IsHandleCreated Then Return
            Try
                ' Re-enters on the UI thread, where InvokeRequired is false, so the Else branch
                ' fills the combo box.
                Me.Invoke(Sub() NactiComboServer(listServeru))
            Catch ex As InvalidOperationException
                ' Dialog was closed meanwhile; nothing left to fill.
            End Try
        Else
            For Each server As String In CType(listServeru, List(Of String))
                cmbServer.Items.Add(server)
            Next
        End If

    End Sub

End Class

Public Class Databaze

    Sub New()

    End Sub

    Public Function GetServerList() As List(Of String)

        Dim serverListe As New List(Of String)
        Dim oTable As DataTable = Nothing

        Try
            oTable = Sql.SqlDataSourceEnumerator.Instance.GetDataSources()

            For Each oRow As DataRow In oTable.Rows
                ' An empty InstanceName means a default instance, so only the host is shown;
                ' otherwise host "DB1" with instance "SQLEXPRESS" becomes "DB1\SQLEXPRESS".
                If oRow("InstanceName").ToString = "" Then
                    serverListe.Add(oRow("ServerName").ToString)
                Else
                    serverListe.Add(oRow("ServerName").ToString & "\" & oRow("InstanceName").ToString)
                End If
            Next

        Catch ex As Exception
            ' On failure the rows collected so far, possibly none, are still returned.
            ChyboveHlaseni(ex.ToString())
        Finally
            If oTable IsNot Nothing Then
                oTable.Dispose()
            End If
        End Try
        Return serverListe
    End Function

End Class
