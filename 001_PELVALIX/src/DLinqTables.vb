' Maps objects in the dbo schema to plain classes for LINQ to SQL attribute mapping. Each class
' carries a Table attribute, and each property carries a Column attribute whose Storage names the
' private field behind it. A DataContext query creates each instance through the parameterless
' constructor and fills those fields directly, so the setters run only when application code
' assigns a value. No column is marked IsPrimaryKey and no class raises change notifications, so
' LINQ to SQL treats every type here as read-only query results that it can materialize but not
' insert, update or delete. The classes share no state and need no call order.
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds one row of dbo.vwPrevodky. Columns without Name:= are matched by the property name. Name:=
''' supplies column names a VB identifier cannot spell, such as "Hodnota věcí" with its space.
''' </summary>
<Table(Name:="dbo.vwPrevodky")> Public Class VwPrevodky
    
    ''' <summary>
    ''' Nullable because the mapped Int column allows NULL. Without IsPrimaryKey, LINQ to SQL keeps
    ''' no identity cache for this type, so two rows with equal ID become two separate objects, and
    ''' querying twice yields fresh instances.
    ''' </summary>
    Private _ID As Nullable(Of Integer)
    
    Private _Klient As String
    
    Private _Datum As Date
    
    Private _Doklad As String
    
    Private _HodnotaVěCí As Nullable(Of Decimal)
    
    Private _PůJčOvné As Nullable(Of Decimal)
    
    Private _Popis As String
    
    Private _ČíSlo As Nullable(Of Integer)
    
    Private _Rok As Nullable(Of Integer)
    
    Public Sub New()
        ' LINQ to SQL needs a parameterless constructor to create one instance per row before it
        ' writes the mapped fields. The other classes below rely on theirs the same way.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Storage makes LINQ to SQL read and write _ID directly, bypassing the setter during
    ''' materialization. UpdateCheck.Never, used on every column in this file, leaves the column out
    ''' of any optimistic concurrency WHERE clause.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable.Equals treats two empty values as equal. Assigning Nothing over Nothing
            ' skips the store, while assigning 5 over Nothing counts as a change. The If only
            ' avoids a redundant store, so the outcome equals a plain assignment.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false tells LINQ to SQL the column is non-nullable. The setter itself still
    ''' accepts Nothing.
    ''' </summary>
    <Column(Storage:="_Klient", DbType:="NVarChar(36) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive and accepts Nothing on either side. "ab"
            ' against "AB" is a change, and Nothing against an empty string is also a change.
            If (String.Equals(Me._Klient, value) = false) Then
                Me._Klient = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Date is non-nullable to match the NOT NULL SmallDateTime column, so a NULL from the database
    ''' could not be materialized into it. A new instance holds the Date default until a row fills
    ''' it. SmallDateTime keeps whole minutes only, so seconds set here would not survive a trip
    ''' through that type.
    ''' </summary>
    <Column(Storage:="_Datum", DbType:="SmallDateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Datum() As Date
        Get
            Return Me._Datum
        End Get
        Set
            ' Date equality compares ticks and ignores DateTimeKind. Assigning the same instant
            ' marked Utc over a Local value is equal, so the field keeps its old Kind.
            If ((Me._Datum = value)  _
                        = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(10) is metadata only. Nothing here checks or trims length, so a longer string
    ''' assigned in code is held unchanged.
    ''' </summary>
    <Column(Storage:="_Doklad", DbType:="VarChar(10) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Doklad() As String
        Get
            Return Me._Doklad
        End Get
        Set
            If (String.Equals(Me._Doklad, value) = false) Then
                Me._Doklad = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money keeps four decimal places. The column is nullable, so Nothing here means NULL, which
    ''' is distinct from zero.
    ''' </summary>
    <Column(Name:="Hodnota věcí", Storage:="_HodnotaVěCí", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property HodnotaVěCí() As Nullable(Of Decimal)
        Get
            Return Me._HodnotaVěCí
        End Get
        Set
            ' Decimal equality ignores scale. With 1.00 stored, assigning 1.0 is equal, so the
            ' field is not replaced and still reports 1.00.
            If (Me._HodnotaVěCí.Equals(value) = false) Then
                Me._HodnotaVěCí = value
            End If
        End Set
    End Property
    
    <Column(Name:="Půjčovné", Storage:="_PůJčOvné", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PůJčOvné() As Nullable(Of Decimal)
        Get
            Return Me._PůJčOvné
        End Get
        Set
            If (Me._PůJčOvné.Equals(value) = false) Then
                Me._PůJčOvné = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_Popis", DbType:="VarChar(80)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Popis() As String
        Get
            Return Me._Popis
        End Get
        Set
            If (String.Equals(Me._Popis, value) = false) Then
                Me._Popis = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Číslo and Rok are mapped independently and both nullable, so a row may carry a Rok with no
    ''' Číslo, or neither.
    ''' </summary>
    <Column(Name:="Číslo", Storage:="_ČíSlo", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ČíSlo() As Nullable(Of Integer)
        Get
            Return Me._ČíSlo
        End Get
        Set
            If (Me._ČíSlo.Equals(value) = false) Then
                Me._ČíSlo = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_Rok", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Rok() As Nullable(Of Integer)
        Get
            Return Me._Rok
        End Get
        Set
            If (Me._Rok.Equals(value) = false) Then
                Me._Rok = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row of dbo.vwPrijemky. Its Doklad, Datum, Číslo and Rok mappings repeat those of
''' VwPrevodky with the same CLR types and DbTypes.
''' </summary>
<Table(Name:="dbo.vwPrijemky")> Public Class VwPrijemky
    
    Private _Doklad As String
    
    Private _Datum As Date
    
    Private _OdKoho As String
    
    Private _Sklad As String
    
    Private _CelkováCena As Nullable(Of Decimal)
    
    Private _ČíSlo As Nullable(Of Integer)
    
    Private _Rok As Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Storage:="_Doklad", DbType:="VarChar(10) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Doklad() As String
        Get
            Return Me._Doklad
        End Get
        Set
            If (String.Equals(Me._Doklad, value) = false) Then
                Me._Doklad = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_Datum", DbType:="SmallDateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Datum() As Date
        Get
            Return Me._Datum
        End Get
        Set
            If ((Me._Datum = value)  _
                        = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name:= maps the column "Od koho", whose name contains a space, onto OdKoho.
    ''' </summary>
    <Column(Name:="Od koho", Storage:="_OdKoho", DbType:="VarChar(80)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OdKoho() As String
        Get
            Return Me._OdKoho
        End Get
        Set
            If (String.Equals(Me._OdKoho, value) = false) Then
                Me._OdKoho = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike Doklad, Sklad lacks CanBeNull:=false and NOT NULL, so a row may return Nothing here.
    ''' </summary>
    <Column(Storage:="_Sklad", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sklad() As String
        Get
            Return Me._Sklad
        End Get
        Set
            If (String.Equals(Me._Sklad, value) = false) Then
                Me._Sklad = value
            End If
        End Set
    End Property
    
    <Column(Name:="Celková cena", Storage:="_CelkováCena", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CelkováCena() As Nullable(Of Decimal)
        Get
            Return Me._CelkováCena
        End Get
        Set
            ' Equals keeps Nothing and 0 apart. Replacing Nothing with 0 is a change, and
            ' replacing 0.00 with 0 is not.
            If (Me._CelkováCena.Equals(value) = false) Then
                Me._CelkováCena = value
            End If
        End Set
    End Property
    
    <Column(Name:="Číslo", Storage:="_ČíSlo", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ČíSlo() As Nullable(Of Integer)
        Get
            Return Me._ČíSlo
        End Get
        Set
            If (Me._ČíSlo.Equals(value) = false) Then
                Me._ČíSlo = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_Rok", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Rok() As Nullable(Of Integer)
        Get
            Return Me._Rok
        End Get
        Set
            If (Me._Rok.Equals(value) = false) Then
                Me._Rok = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Two-column shape for dbo.vwSearchKlient: an integer id and the PRAJM text.
''' </summary>
<Table(Name:="dbo.vwSearchKlient")> Public Class VwSearchKlient
    
    Private _Id As Integer
    
    Private _PRAJM As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Name:= maps the lowercase column id. Int NOT NULL matches a non-nullable Integer, which
    ''' reads 0 on a new instance until a row fills it.
    ''' </summary>
    <Column(Name:="id", Storage:="_Id", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            ' Integer = is an exact comparison. The If only skips storing an identical value.
            If ((Me._Id = value)  _
                        = false) Then
                Me._Id = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar is a Unicode type, and the column is nullable, so PRAJM can be Nothing for a row.
    ''' </summary>
    <Column(Storage:="_PRAJM", DbType:="NVarChar(69)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row shape for dbo.vwPlanPrace. Each property reaches its lowercase column through Name:=. It
''' mixes non-nullable id, klientid, klient and pocet with nullable date, worker and time columns.
''' </summary>
<Table(Name:="dbo.vwPlanPrace")> Public Class VwPlanPrace
    
    Private _Id As Integer
    
    Private _Datum As Nullable(Of Date)
    
    Private _Klientid As Integer
    
    Private _Klient As String
    
    Private _Ukon As String
    
    ''' <summary>
    ''' Pracovnik is a nullable Int, so a row may have no value here, while Klientid is a
    ''' non-nullable Integer.
    ''' </summary>
    Private _Pracovnik As Nullable(Of Integer)
    
    ''' <summary>
    ''' Casod and Casdo are separate nullable DateTime values. Nothing here ties them to Datum or to
    ''' each other, so either may be Nothing alone.
    ''' </summary>
    Private _Casod As Nullable(Of Date)
    
    Private _Casdo As Nullable(Of Date)
    
    Private _Pocet As Decimal
    
    Private _Poznamka As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Name:="id", Storage:="_Id", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            If ((Me._Id = value)  _
                        = false) Then
                Me._Id = value
            End If
        End Set
    End Property
    
    <Column(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Datum() As Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            ' Nullable(Of Date).Equals compares ticks as Date = does, so two values differing only
            ' in Kind count as equal, and Nothing equals only Nothing.
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    <Column(Name:="klientid", Storage:="_Klientid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Klientid() As Integer
        Get
            Return Me._Klientid
        End Get
        Set
            If ((Me._Klientid = value)  _
                        = false) Then
                Me._Klientid = value
            End If
        End Set
    End Property
    
    <Column(Name:="klient", Storage:="_Klient", DbType:="NVarChar(36) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set
            If (String.Equals(Me._Klient, value) = false) Then
                Me._Klient = value
            End If
        End Set
    End Property
    
    <Column(Name:="ukon", Storage:="_Ukon", DbType:="VarChar(150)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Ukon() As String
        Get
            Return Me._Ukon
        End Get
        Set
            If (String.Equals(Me._Ukon, value) = false) Then
                Me._Ukon = value
            End If
        End Set
    End Property
    
    <Column(Name:="pracovnik", Storage:="_Pracovnik", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Pracovnik() As Nullable(Of Integer)
        Get
            Return Me._Pracovnik
        End Get
        Set
            If (Me._Pracovnik.Equals(value) = false) Then
                Me._Pracovnik = value
            End If
        End Set
    End Property
    
    <Column(Name:="casod", Storage:="_Casod", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Casod() As Nullable(Of Date)
        Get
            Return Me._Casod
        End Get
        Set
            If (Me._Casod.Equals(value) = false) Then
                Me._Casod = value
            End If
        End Set
    End Property
    
    <Column(Name:="casdo", Storage:="_Casdo", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Casdo() As Nullable(Of Date)
        Get
            Return Me._Casdo
        End Get
        Set
            If (Me._Casdo.Equals(value) = false) Then
                Me._Casdo = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money NOT NULL maps to a non-nullable Decimal, so a new instance reads 0 until filled. The
    ''' column keeps four decimal places, so more precise values set in code would not fit that type
    ''' exactly.
    ''' </summary>
    <Column(Name:="pocet", Storage:="_Pocet", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Pocet() As Decimal
        Get
            Return Me._Pocet
        End Get
        Set
            ' Decimal = ignores trailing zeros: 2.50 against 2.5 is equal, so the stored scale is
            ' kept.
            If ((Me._Pocet = value)  _
                        = false) Then
                Me._Pocet = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(255) and nullable, so Poznamka may be Nothing.
    ''' </summary>
    <Column(Name:="poznamka", Storage:="_Poznamka", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Poznamka() As String
        Get
            Return Me._Poznamka
        End Get
        Set
            If (String.Equals(Me._Poznamka, value) = false) Then
                Me._Poznamka = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Pairs the integer ID of dbo.vwPrvniRevize with its nullable Int column prvnirevize.
''' </summary>
<Table(Name:="dbo.vwPrvniRevize")> Public Class VwPrvniRevize
    
    Private _ID As Integer
    
    Private _Prvnirevize As Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IDENTITY appears only in DbType. ID still reaches the object like any other column through
    ''' _ID.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name:= supplies the lowercase column prvnirevize. A NULL there arrives as an empty Nullable.
    ''' </summary>
    <Column(Name:="prvnirevize", Storage:="_Prvnirevize", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Prvnirevize() As Nullable(Of Integer)
        Get
            Return Me._Prvnirevize
        End Get
        Set
            If (Me._Prvnirevize.Equals(value) = false) Then
                Me._Prvnirevize = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Maps dbo.vwStiznostiTyp to an ID and a NAZEV text declared as VarChar(10) NOT NULL.
''' </summary>
<Table(Name:="dbo.vwStiznostiTyp")> Public Class VwStiznostiTyp
    
    Private _ID As Integer
    
    Private _NAZEV As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false marks NAZEV non-nullable for LINQ to SQL, matching NOT NULL in DbType.
    ''' </summary>
    <Column(Storage:="_NAZEV", DbType:="VarChar(10) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Single-column shape: each row of dbo.vwSetreniVysledky yields only the VYSLEDEK text. With no
''' key column, rows holding equal text still come back as separate objects.
''' </summary>
<Table(Name:="dbo.vwSetreniVysledky")> Public Class VwSetreniVysledky
    
    Private _VYSLEDEK As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Storage:="_VYSLEDEK", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property VYSLEDEK() As String
        Get
            Return Me._VYSLEDEK
        End Get
        Set
            If (String.Equals(Me._VYSLEDEK, value) = false) Then
                Me._VYSLEDEK = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' One nullable VarChar(50) column from dbo.vwPRACOVNIKSkupina2, so a row may yield Nothing as
''' SKUPINA2.
''' </summary>
<Table(Name:="dbo.vwPRACOVNIKSkupina2")> Public Class VwPRACOVNIKSkupina2
    
    Private _SKUPINA2 As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Storage:="_SKUPINA2", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set
            If (String.Equals(Me._SKUPINA2, value) = false) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Row of dbo.vwPracovniFormy. ID and FORMA are declared NOT NULL, while OK_KOD is a nullable Int.
''' </summary>
<Table(Name:="dbo.vwPracovniFormy")> Public Class VwPracovniFormy
    
    Private _ID As Integer
    
    Private _FORMA As String
    
    Private _OK_KOD As Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_FORMA", DbType:="VarChar(26) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FORMA() As String
        Get
            Return Me._FORMA
        End Get
        Set
            If (String.Equals(Me._FORMA, value) = false) Then
                Me._FORMA = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_OK_KOD", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OK_KOD() As Nullable(Of Integer)
        Get
            Return Me._OK_KOD
        End Get
        Set
            ' An empty OK_KOD equals only another empty value, so assigning 0 over Nothing is
            ' stored as a change.
            If (Me._OK_KOD.Equals(value) = false) Then
                Me._OK_KOD = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of dbo.vwStatistika: a required ID and PRAJM, three nullable Int columns, and a
''' DATUMOD/DATUMDO pair of nullable DateTime values.
''' </summary>
<Table(Name:="dbo.vwStatistika")> Public Class VwStatistika
    
    Private _ID As Integer
    
    Private _PRAJM As String
    
    Private _OSCIS As Nullable(Of Integer)
    
    Private _OKRSEK As Nullable(Of Integer)
    
    Private _DONATOR As Nullable(Of Integer)
    
    Private _DATUMOD As Nullable(Of Date)
    
    Private _DATUMDO As Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PRAJM is NVarChar(36) NOT NULL here, while VwSearchKlient maps a PRAJM of NVarChar(69) that
    ''' allows NULL. Each mapping follows its own source object.
    ''' </summary>
    <Column(Storage:="_PRAJM", DbType:="NVarChar(36) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_OSCIS", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_OKRSEK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OKRSEK() As Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (Me._OKRSEK.Equals(value) = false) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_DONATOR", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DONATOR() As Nullable(Of Integer)
        Get
            Return Me._DONATOR
        End Get
        Set
            If (Me._DONATOR.Equals(value) = false) Then
                Me._DONATOR = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DATUMOD and DATUMDO are independent. No check here keeps DATUMOD before DATUMDO, and either
    ''' may be Nothing.
    ''' </summary>
    <Column(Storage:="_DATUMOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUMOD() As Nullable(Of Date)
        Get
            Return Me._DATUMOD
        End Get
        Set
            If (Me._DATUMOD.Equals(value) = false) Then
                Me._DATUMOD = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_DATUMDO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUMDO() As Nullable(Of Date)
        Get
            Return Me._DATUMDO
        End Get
        Set
            If (Me._DATUMDO.Equals(value) = false) Then
                Me._DATUMDO = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Mirrors VwPRACOVNIKSkupina2 column for column, against dbo.vwPRACOVNIKSkupina1.
''' </summary>
<Table(Name:="dbo.vwPRACOVNIKSkupina1")> Public Class VwPRACOVNIKSkupina1
    
    Private _SKUPINA1 As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Storage:="_SKUPINA1", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set
            If (String.Equals(Me._SKUPINA1, value) = false) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Row of dbo.vwPece2019. VwPece2020 repeats this exact column set against dbo.vwPece2020, so a
''' column added to one shape must be added to the other separately for them to stay alike.
''' </summary>
<Table(Name:="dbo.vwPece2019")> Public Class VwPece2019
    
    Private _Klient As Integer
    
    Private _Datum As Nullable(Of Date)
    
    Private _POCET As Nullable(Of Decimal)
    
    Private _Jednotka As String
    
    Private _FORMA As Integer
    
    Private _NAZEV As String
    
    Private _FAKULTATIVNI As Boolean
    
    Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
    
    Private _Jezdarma As Integer
    
    Private _OBEDOVY As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Klient here is an Int NOT NULL column mapped to Integer, unlike the NVarChar Klient text in
    ''' VwPrevodky and VwPlanPrace.
    ''' </summary>
    <Column(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Klient() As Integer
        Get
            Return Me._Klient
        End Get
        Set
            If ((Me._Klient = value)  _
                        = false) Then
                Me._Klient = value
            End If
        End Set
    End Property
    
    <Column(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Datum() As Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney holds four decimal places within roughly plus or minus 214,748. The Decimal
    ''' property accepts larger values than that column type can hold.
    ''' </summary>
    <Column(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property POCET() As Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(10) and nullable, so Jednotka may be Nothing.
    ''' </summary>
    <Column(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Jednotka() As String
        Get
            Return Me._Jednotka
        End Get
        Set
            If (String.Equals(Me._Jednotka, value) = false) Then
                Me._Jednotka = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FORMA() As Integer
        Get
            Return Me._FORMA
        End Get
        Set
            If ((Me._FORMA = value)  _
                        = false) Then
                Me._FORMA = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_NAZEV", DbType:="VarChar(150)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit NOT NULL maps to a non-nullable Boolean, which reads False on a new instance until a row
    ''' fills it.
    ''' </summary>
    <Column(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FAKULTATIVNI() As Boolean
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set
            ' Boolean = is exact, so True over True skips the store.
            If ((Me._FAKULTATIVNI = value)  _
                        = false) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VYHLASKOVA_KATEGORIE is a nullable Int, so a row may leave it empty while FORMA always holds
    ''' an Integer.
    ''' </summary>
    <Column(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
        Get
            Return Me._VYHLASKOVA_KATEGORIE
        End Get
        Set
            If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
                Me._VYHLASKOVA_KATEGORIE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name:= maps the lowercase column jezdarma. It is an Int NOT NULL, so the Integer reads 0
    ''' before a row fills it.
    ''' </summary>
    <Column(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Jezdarma() As Integer
        Get
            Return Me._Jezdarma
        End Get
        Set
            If ((Me._Jezdarma = value)  _
                        = false) Then
                Me._Jezdarma = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OBEDOVY() As Boolean
        Get
            Return Me._OBEDOVY
        End Get
        Set
            If ((Me._OBEDOVY = value)  _
                        = false) Then
                Me._OBEDOVY = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same shape as VwPece2019, column for column, but mapped to dbo.vwPece2020. Queries against
''' either class return separate, unrelated object types.
''' </summary>
<Table(Name:="dbo.vwPece2020")> Public Class VwPece2020
    
    Private _Klient As Integer
    
    Private _Datum As Nullable(Of Date)
    
    Private _POCET As Nullable(Of Decimal)
    
    Private _Jednotka As String
    
    Private _FORMA As Integer
    
    Private _NAZEV As String
    
    Private _FAKULTATIVNI As Boolean
    
    Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
    
    Private _Jezdarma As Integer
    
    Private _OBEDOVY As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Column(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Klient() As Integer
        Get
            Return Me._Klient
        End Get
        Set
            If ((Me._Klient = value)  _
                        = false) Then
                Me._Klient = value
            End If
        End Set
    End Property
    
    <Column(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Datum() As Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney again, with the same four-decimal range limit noted for VwPece2019.
    ''' </summary>
    <Column(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property POCET() As Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
    
    <Column(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Jednotka() As String
        Get
            Return Me._Jednotka
        End Get
        Set
            If (String.Equals(Me._Jednotka, value) = false) Then
                Me._Jednotka = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FORMA() As Integer
        Get
            Return Me._FORMA
        End Get
        Set
            If ((Me._FORMA = value)  _
                        = false) Then
                Me._FORMA = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_NAZEV", DbType:="VarChar(150)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FAKULTATIVNI() As Boolean
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set
            If ((Me._FAKULTATIVNI = value)  _
                        = false) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property
    
    <Column(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
        Get
            Return Me._VYHLASKOVA_KATEGORIE
        End Get
        Set
            If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
                Me._VYHLASKOVA_KATEGORIE = value
            End If
        End Set
    End Property
    
    <Column(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Jezdarma() As Integer
        Get
            Return Me._Jezdarma
        End Get
        Set
            If ((Me._Jezdarma = value)  _
                        = false) Then
                Me._Jezdarma = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' OBEDOVY is Bit NOT NULL mapped to Boolean, so it has no empty state and a new instance reads
    ''' False.
    ''' </summary>
    <Column(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OBEDOVY() As Boolean
        Get
            Return Me._OBEDOVY
        End Get
        Set
            If ((Me._OBEDOVY = value)  _
                        = false) Then
                Me._OBEDOVY = value
            End If
        End Set
    End Property
End Class
