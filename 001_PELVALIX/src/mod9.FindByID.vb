' Asks the user Yes/No questions and fetches LINQ to SQL entities from a caller-supplied
' DDataContext by integer ID or by name. It also reports whether that context holds unsaved
' changes. FindByID finds the primary-key column at run time through ColumnAttribute reflection
' and works for any mapped table. The typed Find functions each query one specific table. None of
' the functions submits or disposes the context, so it stays owned by the caller.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection
Imports System.Linq.Dynamic
Imports System.Linq.Expressions
Imports System.Web.UI.WebControls
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler.Drawing


Partial Public Module mod9
    ''' <summary>
    ''' Shows a Yes/No box with the question icon, captioned with AplikaceVerze; callers compare the
    ''' result with MsgBoxResult.Yes.
    ''' </summary>
    Public Function DotazovaciHlaseni(zprava As String) As MsgBoxResult
        Return MsgBox(zprava, MsgBoxStyle.Question + MsgBoxStyle.YesNo, AplikaceVerze)
    End Function
    ''' <summary>
    ''' Fills the placeholders of zprava via String.Format before showing it, so zprava must be a
    ''' valid format string. For example, "Smazat {0}?" with "X" shows "Smazat X?".
    ''' </summary>
    Public Function DotazovaciHlaseni(zprava As String, ParamArray format() As Object) As MsgBoxResult
        Return MsgBox(String.Format(zprava, format), MsgBoxStyle.Question + MsgBoxStyle.YesNo, AplikaceVerze)
    End Function

    ''' <summary>
    ''' A missing context counts as clean. A context whose change set cannot be computed counts as
    ''' dirty, so a caller asking whether to save errs toward prompting.
    ''' </summary>
    Function IsDirty(Context As DDataContext) As Boolean
        If Context Is Nothing Then Return False
        Dim ch As ChangeSet
        Try
            ch = Context.GetChangeSet
        Catch ex As Exception
            Return True
        End Try

        ' Any pending insert, update or delete is enough to report changes.
        If ch.Inserts.Count > 0 Then
            Return True
        ElseIf ch.Updates.Count > 0 Then
            Return True
        ElseIf ch.Deletes.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Works for any table class T, provided its primary key is an Integer property. It returns the
    ''' matching row, or Nothing when no row has that key. Exceptions are not caught here, unlike in
    ''' the typed Find functions below.
    ''' </summary>
    Public Function FindByID(Of T As Class)(id As Integer, Context As DDataContext) As T
        Dim myTable As Type = GetType(T)
        Dim cataPropAttrib As Type = GetType(ColumnAttribute)
        Dim properties = myTable.GetProperties()
        ' Picks the first public property whose ColumnAttribute has IsPrimaryKey set. With a
        ' composite key only that first column is matched. If no property qualifies, First throws
        ' InvalidOperationException.
        Dim propInfoPK As PropertyInfo = properties.Where(Function(prop) prop.GetCustomAttributes(GetType(ColumnAttribute), False).FirstOrDefault IsNot Nothing AndAlso CType(prop.GetCustomAttributes(GetType(ColumnAttribute), False).First, ColumnAttribute).IsPrimaryKey).First

        Dim pe As ParameterExpression = Expression.Parameter(myTable, "CurentTable")
        ' Builds CurentTable => CurentTable.<Key> = id as an expression tree so LINQ to SQL can
        ' translate it into a SQL WHERE clause. For a key named ID and id 5, this yields "WHERE ID
        ' = 5". If the key property is not Integer, Expression.Equal throws.
        Dim expr = Expression.Lambda(Of Func(Of T, Boolean))(Expression.Equal(Expression.[Property](pe, myTable.GetProperty(propInfoPK.Name)), Expression.Constant(id)), pe)


        Return Context.GetTable(Of T).Where(expr).FirstOrDefault


    End Function

    Function FindOkrsek(ID As Integer, myContext As DDataContext) As OKRSEK
        Try
            ' Returns Nothing both when no row matches and when the query fails for any reason, so
            ' callers cannot tell the two apart.
            Dim Query = From OKRSEK In myContext.OKRSEKs Where OKRSEK.ID = ID Select OKRSEK
            Return Query.FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Function FindKlient(ID As Integer, myContext As DDataContext) As KLIENT
        Try
            Dim Query = From KLIENT In myContext.KLIENTs Where KLIENT.ID = ID Select KLIENT
            Return Query.FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Function FindDokumentKlient(ID As Integer, myContext As DDataContext) As DOKUMENTYKLIENT
        Try
            Dim Query = From d In myContext.DOKUMENTYKLIENTs Where d.ID = ID Select d
            Return Query.FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Function FindDokumentUdalost(ID As Integer, myContext As DDataContext) As DOKUMENTYUDALOST
        Try
            Dim Query = From d In myContext.DOKUMENTYUDALOSTs Where d.ID = ID Select d
            Return Query.FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Function FindDokumentKnihaDPS(ID As Integer, myContext As DDataContext) As DOKUMENTYKNIHADP
        Try
            Dim Query = From d In myContext.DOKUMENTYKNIHADPS Where d.ID = ID Select d
            Return Query.FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Function FindDokumentPracovnik(ID As Integer, myContext As DDataContext) As DOKUMENTYPRACOVNIK
        Try
            Dim Query = From d In myContext.DOKUMENTYPRACOVNIKs Where d.ID = ID Select d
            Return Query.FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Function FindUkonyR(ID As Integer, myContext As DDataContext) As UKONYR
        Try
            Dim Query = From u In myContext.UKONYRs Where u.ID = ID Select u
            Return Query.FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Looks up by NAZEV text rather than ID and returns the first matching OBEDY row, or Nothing.
    ''' </summary>
    Function FindPravo(Nazev As String, myContext As DDataContext) As OBEDY
        Try
            Dim Query = From pr In myContext.OBEDies Where pr.NAZEV = Nazev Select pr
            Return Query.FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Function FindStiznost(ID As Integer, myContext As DDataContext) As STIZNOST
        Try
            Dim Query = From STIZNOST In myContext.STIZNOSTs Where STIZNOST.ID = ID Select STIZNOST
            ' First throws when no row matches, and the Catch turns that into Nothing. The result
            ' therefore matches the FirstOrDefault lookups above, including for missing IDs. The
            ' same holds for FindKontrola, FindTestSobestacnosti, FindVzdelavani,
            ' FindVzdelavaniPracovnik and FindKontakt.
            Return Query.First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Function FindKontrola(ID As Integer, myContext As DDataContext) As KONTROLA
        Try
            Dim Query = From KONTROLA In myContext.KONTROLAs Where KONTROLA.ID = ID Select KONTROLA
            Return Query.First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Function FindTestSobestacnosti(ID As Integer, myContext As DDataContext) As TEST_KLIENT
        Try
            Dim Query = From test In myContext.TEST_KLIENTs Where test.ID = ID Select test
            Return Query.First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Function FindVzdelavani(ID As Integer, myContext As DDataContext) As VZDELAVANI
        Try
            Dim Query = From vzd In myContext.VZDELAVANIs Where vzd.ID = ID Select vzd
            Return Query.First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Function FindVzdelavaniPracovnik(ID As Integer, myContext As DDataContext) As VZDELAVANI_PRACOVNIK
        Try
            Dim Query = From vzd In myContext.VZDELAVANI_PRACOVNIKs Where vzd.ID = ID Select vzd
            Return Query.First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Function FindKontakt(ID As Integer, myContext As DDataContext) As KONTAKT
        Try
            Dim Query = From KONTAKT In myContext.KONTAKTs Where KONTAKT.ID = ID Select KONTAKT
            Return Query.First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


End Module
