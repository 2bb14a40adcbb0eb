''' <summary>
''' Holds one shared per-user configuration object for the process: the client and worker tab
''' layouts (each a ZalozkaKonfig with order and visibility) and a client search filter.
''' GetSingleton loads it from the database through LoadDBConfigUserDB. If that returns nothing, it
''' falls back to the older XML-stored clsKonfiguraceUser, and then to a fresh default. Save writes
''' the current instance back through SaveDBConfigUserDB.
''' </summary>
<Serializable>
Public Class clsKonfiguraceUserDB

    Private Shared _thisInstance As clsKonfiguraceUserDB

    Public Property ZalozkyKlient As ZalozkaKonfig() = Nothing
    Public Property ZalozkyPracovnik As ZalozkaKonfig() = Nothing
    Public Property SearchKlientFiltr As SearchKlientFiltr

    Protected Sub New()
        Me.SearchKlientFiltr = New SearchKlientFiltr
    End Sub

    Public Shared Function GetSingleton(Optional forceNewInstance As Boolean = False) As clsKonfiguraceUserDB

        ' Passing forceNewInstance reloads and replaces the shared instance, but callers that
        ' already hold the previous object keep using it.
        If _thisInstance Is Nothing Or forceNewInstance Then

            _thisInstance = LoadDBConfigUserDB(GetContext(True))

            If _thisInstance Is Nothing Then
                'načti z XMLFILE
                Dim oldCfg As clsKonfiguraceUser = CType(ObjectFromXML(GetType(clsKonfiguraceUser), "userconfig"), clsKonfiguraceUser)
                If oldCfg Is Nothing Then
                    _thisInstance = New clsKonfiguraceUserDB
                Else
                    ' Only the two tab arrays carry over from the old XML config;
                    ' SearchKlientFiltr keeps the default made in the constructor.
                    _thisInstance = New clsKonfiguraceUserDB
                    _thisInstance.ZalozkyKlient = oldCfg.ZalozkyKlient
                    _thisInstance.ZalozkyPracovnik = oldCfg.ZalozkyPracovnik
                End If
            End If
        End If
        Return _thisInstance
    End Function

    Public Sub Save()
        Try
            SaveDBConfigUserDB(GetContext(True), Me)
        Catch ex As Exception
            ' Save errors are swallowed silently outside the IDE, so a failed save in production
            ' leaves no trace.
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try
    End Sub

End Class

<System.Serializable> _
Public Class ZalozkaKonfig

	Public Sub New()

	End Sub

    Public Property Poradi As Integer

    Public Property Visible As Boolean

End Class
