Imports System.Data.SqlClient

''' <summary>
''' Zjišťuje, zda databáze běží v cloudu, tj. na serveru, který se sám hlásí jako cloudová edice
''' SQL Serveru (SERVERPROPERTY('EngineEdition') 5 = Azure SQL Database, 8 = Azure SQL Managed
''' Instance). Cloudové funkce programu jsou dostupné jen tam.
''' </summary>
Module Cloud
    Private CloudLock As Object = New Object
    Private CloudSet As Boolean = False
    Private CloudValue As Boolean = False

    ''' <summary>
    ''' Bez připojení nebo při chybě dotazu vrací False; zjištěná hodnota se pamatuje po celý běh
    ''' programu, chyba se nepamatuje a dotaz se příště zopakuje.
    ''' </summary>
    Function IsCloud() As Boolean
        If myConnection Is Nothing Then Return False
        SyncLock CloudLock
            Try
                If Not CloudSet Then
                    TestCloud()
                End If
                Return CloudValue
            Catch ex As Exception
                Return False
            End Try
        End SyncLock
    End Function

    Private Sub TestCloud()
        Dim edice As Integer = GetAnotherContext.ExecuteQuery(Of Integer)("select cast(serverproperty('EngineEdition') as int)").SingleOrDefault
        NastavPriznakCloud(edice = 5 OrElse edice = 8)
    End Sub

    Private Sub NastavPriznakCloud(hodnota As Boolean)
        CloudSet = True
        CloudValue = hodnota
    End Sub

    ''' <summary>
    ''' Oznámí, že funkce je dostupná jen pro databázi v cloudu (dialog s nápovědou "Cloud").
    ''' Neprázdný text nahradí výchozí zprávu dialogu.
    ''' </summary>
    Sub ZobrazDialogNemasCloud(text As String)
        Using frm As New frmDialogCloud
            If Not String.IsNullOrEmpty(text) Then frm.txtText.Text = text
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Zda je spojení s databází šifrované (Encrypt v připojovacím řetězci).
    ''' </summary>
    Function Sifrujeme() As Boolean
        If myConnection Is Nothing Then Return False
        Return New SqlConnectionStringBuilder(myConnection.ConnectionString).Encrypt
    End Function
End Module
