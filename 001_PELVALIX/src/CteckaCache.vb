' Keeps one shared, lazily built set of database lists: client and worker lookup results, all UKON
' rows and the CTECKADATA rows whose ZPRACOVANO is false. GetSingleton builds the instance on
' first use, fills it through ReloadCache with a context from GetContext, then calls
' ReloadApplicationCache. A failed load leaves no instance behind, so the next call tries again.
' InvalidateCache drops the shared instance so the next GetSingleton builds a fresh one, while
' code still holding the old reference keeps its lists. BC_Klient and BC_Pracovnik are small
' records compared by ID.
Imports System.Data.Linq.SqlClient
Public Class clsCteckaCache
    Private Shared _thisInstance As clsCteckaCache


    Public UkonyCache As List(Of UKON)
    Public CteckaDataCache As New List(Of CTECKADATA)

    Public KlientiCache2 As List(Of SpSeznamKlientuCteckyResult)

    Public PracovnikCache2 As List(Of SpSeznamPracovnikuComboCheckSumResult1)

    ''' <summary>
    ''' Being Protected, the constructor cannot be called from unrelated code, which has to go
    ''' through GetSingleton.
    ''' </summary>
    Protected Sub New()
    End Sub
    Public Sub InvalidateCache()
        _thisInstance = Nothing
    End Sub
    Private Shared myContext As DDataContext = Nothing

    Public Shared Function GetSingleton() As clsCteckaCache
        If _thisInstance Is Nothing Then
            _thisInstance = New clsCteckaCache
            myContext = GetContext(False)
            Try
                _thisInstance.ReloadCache(myContext)
            Catch
                ' Clearing the half-built instance before rethrowing makes the next GetSingleton
                ' start over instead of returning lists that failed to load.
                _thisInstance = Nothing
                Throw
            End Try

            _thisInstance.ReloadApplicationCache()

        End If

        Return _thisInstance
    End Function

    Private Sub ReloadApplicationCache()
        'mohu načítat celý znova nebo jen delty - zatím načítám celý
        PracovnikCache2 = VsechnyPecovatelkyList
    End Sub

    Public Sub ReloadCache(ByVal myContext As DDataContext)
        ' Any exception is passed on to the caller. Lists assigned before the failure hold the new data, and the
        ' rest keep their previous values.
        Try
            KlientiCache2 = myContext.SpSeznamKlientuCtecky().ToList

            ' Takes the text between "|K" and "|U" in BC_BARDATA. For "A|K123|U9", '|K' is at 2
            ' and '|U' at 7, so the substring starts at 4 with length 7-2-2 = 3, giving "123".
            Dim sqlCteckKlientIds = "Select distinct substring(BC_BARDATA, charindex('|K', BC_BARDATA)+2, charindex('|U', BC_BARDATA) - charindex('|K', BC_BARDATA)-2) as x from cteckadata where zpracovano = 0 and BC_BARDATA like '%|K%|U%'"
            Dim klientIDLIst = myContext.ExecuteQuery(Of String)(sqlCteckKlientIds).ToList
            Dim klientIdListCisla As List(Of String) = New List(Of String)

            For Each s In klientIDLIst
                If IsNumeric(s) Then
                    klientIdListCisla.Add(s)
                End If
            Next

            ' The "0" keeps the list non-empty, so the IN clause never becomes "IN ()" when no
            ' unprocessed row yields a numeric value.
            klientIdListCisla.Add("0")

            Dim sqlKlientInkles As String = String.Format("SELECT * FROM KLIENT WHERE ID IN ({0})", String.Join(",", klientIdListCisla.ToArray))
            UkonyCache = (From o In myContext.UKONs Select o).ToList
            CteckaDataCache = (From o In myContext.CTECKADATAs Where o.ZPRACOVANO = False Select o).ToList
        Catch ex As Exception
            Throw
        End Try


    End Sub

End Class

Public Class BC_Klient
    Public Property ID As Integer
    Public Property PRAJM As String


    Public Property ULICE As String
    Public Property ROZHODNUTI As Nullable(Of Integer)

    ''' <summary>
    ''' Equality rests on ID alone; Nothing or any other type gives False.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        If Not TypeOf (obj) Is BC_Klient Then
            Return False
        End If

        Return CType(obj, BC_Klient).ID = Me.ID
    End Function
End Class

Public Class BC_Pracovnik
    Public Property ID As Integer
    Public Property PRAJM As String
    Public Property BARVA As Nullable(Of Integer)
    Public Overrides Function Equals(obj As Object) As Boolean
        If Not TypeOf (obj) Is BC_Pracovnik Then
            Return False
        End If

        Return CType(obj, BC_Pracovnik).ID = Me.ID
    End Function

End Class
