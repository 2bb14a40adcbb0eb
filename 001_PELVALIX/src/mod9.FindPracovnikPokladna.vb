' Looks up single records from the LINQ to SQL context the caller passes in, one function per
' table. Each function filters by key, runs the query at once by taking the first row, and turns
' any exception into Nothing, including the one First throws when no row matches. Callers must
' therefore test every result for Nothing. The functions keep no state of their own, and returned
' entities stay tracked by the caller's context.
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq
Imports DevExpress.XtraEditors

Partial Public Module mod9
    ''' <summary>
    ''' A missing ID and a failed query both give Nothing, so the caller cannot tell them apart.
    ''' </summary>
    Public Function FindTypKontaktu(ByVal ID As Integer, ByVal myContext As DDataContext) As TYPKONTAKTU
        Try
            Return ( _
                From tk In myContext.TYPKONTAKTUs _
                Where tk.ID = ID _
                Select tk).First
        Catch ex As Exception
            ' First throws InvalidOperationException on an empty result, so this branch is the
            ' normal not-found path as well as the error path.
            Return Nothing
        End Try
    End Function
    Public Function FindVztah(ByVal ID As Integer, ByVal myContext As DDataContext) As PRIBUZNY
        Try
            Return ( _
                From vzt In myContext.PRIBUZNies _
                Where vzt.ID = ID _
                Select vzt).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindUkony(ByVal ID As Integer, ByVal myContext As DDataContext) As UKONY
        Try
            ' Reads UKONies, a different table and entity type from the UKONs read by FindUkon
            ' below.
            Return ( _
                From uk In myContext.UKONies _
                Where uk.ID = ID _
                Select uk).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindUkon(ByVal ID As Integer, ByVal myContext As DDataContext) As UKON
        Try
            Return ( _
                From uk In myContext.UKONs _
                Where uk.ID = ID _
                Select uk).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindZamek(ByVal ID As Integer, ByVal myContext As DDataContext) As LOCK
        ' Reads the LOCKs table.
        Try
            Return ( _
                From zk In myContext.LOCKs _
                Where zk.ID = ID _
                Select zk).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindCilova(ByVal ID As Integer, ByVal myContext As DDataContext) As OKPCILOVA
        Try
            Return ( _
                From uk In myContext.OKPCILOVAs _
                Where uk.ID = ID _
                Select uk).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindKnihaDPS(ByVal ID As Integer, ByVal myContext As DDataContext) As KNIHADP
        Try
            ' The range variable's name has no effect on the query, which filters KNIHADPS by ID.
            Return ( _
                From obyvatel In myContext.KNIHADPS _
                Where obyvatel.ID = ID _
                Select obyvatel).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindPracoviste(ByVal ID As Integer, ByVal myContext As DDataContext) As PRACOVISTE
        Try
            ' The range variable reuses the type name PRACOVISTE, but only inside this query.
            Return ( _
                From PRACOVISTE In myContext.PRACOVISTEs _
                Where PRACOVISTE.ID = ID _
                Select PRACOVISTE).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function FindLekarByName(ByVal Name As String, ByVal myContext As DDataContext) As LEKAR
        Try
            ' Compares NAZEV in SQL, so case and accent handling follow the database collation. If
            ' several rows share a name, whichever row the database returns first is taken,
            ' because the query sets no order.
            Return ( _
                From lek In myContext.LEKARs _
                Where lek.NAZEV = Name _
                Select lek).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindSmlouva(ByVal ID As Integer, ByVal myContext As DDataContext) As ROZHODNUTI
        Try
            Return ( _
                From sml In myContext.ROZHODNUTIs _
                Where sml.ID = ID _
                Select sml).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindSetreni(ByVal ID As Integer, ByVal myContext As DDataContext) As SETRENI
        Try
            Return ( _
                From setr In myContext.SETRENIs _
                Where setr.ID = ID _
                Select setr).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' This overload looks up by primary key. The overload below looks up by its three other
    ''' fields.
    ''' </summary>
    Public Function FindPokladna(ByVal ID As Integer, ByVal myContext As DDataContext) As POKLADNA
        Try
            Return ( _
                      From pokl In myContext.POKLADNAs _
                      Where pokl.ID = ID _
                      Select pokl).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindPokladna(ByVal Stravnik As Integer, ByVal Obdobi As Date, ByVal Sloupec As Integer, ByVal myContext As DDataContext) As POKLADNA
        Try
            ' FirstOrDefault returns Nothing on no match without throwing, so the Catch here only
            ' covers query failures. And joins the three conditions into one SQL filter, so for
            ' example Stravnik 5 and Sloupec 2 match only rows whose OBDOBI also equals Obdobi
            ' exactly, including any time-of-day part.
            Return ( _
            From pokl In myContext.POKLADNAs _
            Where pokl.STRAVNIK = Stravnik And pokl.OBDOBI = Obdobi And pokl.SLOUPEC = Sloupec _
            Select pokl).FirstOrDefault
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    '*************Dochazka***************
    Public Function FindCisobeda(ByVal ID As Integer, ByVal myContext As DDataContext) As CISOBEDA
        ' Reads CISOBEDAs by ID and shares the not-found behaviour of the functions above.
        Try
            Return ( _
                From prac In myContext.CISOBEDAs _
               Where prac.ID = ID _
               Select prac).First
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function FindCivilista(ByVal ID As Integer, ByVal myContext As DDataContext) As CIVILISTA
        ' Reads CIVILISTAs by ID.
        Try
            Return ( _
                From prac In myContext.CIVILISTAs _
               Where prac.ID = ID _
               Select prac).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function FindPracovnik(ByVal ID As Integer, ByVal myContext As DDataContext) As PRACOVNIK
        Try
            ' Reads PRACOVNIKs by ID. Like the other lookups, it returns Nothing when the ID does
            ' not exist.
            Return ( _
                From prac In myContext.PRACOVNIKs _
               Where prac.ID = ID _
               Select prac).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Module
