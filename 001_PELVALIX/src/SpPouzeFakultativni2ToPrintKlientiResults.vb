' Defines plain row classes that LINQ to SQL fills with the columns of query results, one class
' per result shape, with no behaviour beyond holding values. Each class keeps one private backing
' field per column. Each field is exposed through a property whose ColumnAttribute names that
' field as Storage, so materialization writes the field directly while application code goes
' through the setter. The classes share no state and never call each other. The only order the
' code needs is that an instance is built with its parameterless constructor before its values are
' set. Database NULL arrives as Nothing, which is why every value-typed column is declared as
' Nullable.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Row shape with one Int column, two string columns and three Money columns. All six are mapped by
''' member name except Prajm, and each may be Nothing when its result column is NULL.
''' </summary>
Public Class SpPouzeFakultativni2Result

    ''' <summary>
    ''' Nullable so that a NULL in the Int column stays distinct from 0: a row with no value leaves
    ''' HasValue False rather than reading as 0.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _NAZEV As String

    Private _CENAUKONU As System.Nullable(Of Decimal)

    Private _POCET As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    ''' <summary>
    ''' LINQ to SQL creates each row through this parameterless constructor before filling it.
    ''' Removing it, or giving the class only constructors with parameters, would stop this type
    ''' from being materialized.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the mapped column name is the member name, ID, and renaming the
    ''' property changes which result column it binds to. Storage makes the mapper write _ID
    ''' directly, bypassing the setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and otherwise compares the
            ' underlying Integer. Current Nothing and value Nothing skips the assignment, and
            ' current 5 and value 5 skips it too. Current Nothing and value 0 assigns 0, which
            ' keeps the missing and zero cases apart.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name pins this mapping to the lowercase result column prajm. This property can therefore be
    ''' renamed without changing the bound column, unlike the unnamed columns in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' The shared String.Equals overload accepts Nothing and compares ordinally and
            ' case-sensitively. Nothing against Nothing skips the assignment, and Nothing against
            ' an empty string assigns it. A value differing only in letter case also replaces the
            ' stored one.
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(150) describes the column width only. The setter does not check length, so a longer
    ''' string assigned from code is kept whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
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
    ''' Money maps to Decimal, which holds the SQL Server money range with its four decimal places
    ''' without rounding, so values read here keep their exact fractional digits.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>  _
    Public Property CENAUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set
            ' Decimal equality ignores trailing zeros. With 12.50 stored, assigning 12.5 counts as
            ' equal, so the original 12.50 stays, scale included.
            If (Me._CENAUKONU.Equals(value) = false) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>  _
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape with two string columns followed by eight Int columns. Each Int is nullable, so a NULL
''' stays distinct from zero.
''' </summary>
Public Class SpPredbeznaObjednavkaResult

    Private _Skupina As String

    Private _Cisobeda As String

    Private _Pondeli As System.Nullable(Of Integer)

    Private _Utery As System.Nullable(Of Integer)

    Private _Streda As System.Nullable(Of Integer)

    Private _Ctvrtek As System.Nullable(Of Integer)

    Private _Patek As System.Nullable(Of Integer)

    Private _Sobota As System.Nullable(Of Integer)

    Private _Nedele As System.Nullable(Of Integer)

    Private _Celkem As System.Nullable(Of Integer)

    ''' <summary>
    ''' Same parameterless-constructor requirement as the other row classes. It leaves every field
    ''' Nothing until values are set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Every column in this class carries an explicit lowercase Name, so none of its mappings
    ''' depend on the property names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="skupina", Storage:="_Skupina", DbType:="NVarChar(128)")>  _
    Public Property Skupina() As String
        Get
            Return Me._Skupina
        End Get
        Set
            If (String.Equals(Me._Skupina, value) = false) Then
                Me._Skupina = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Cisobeda is a non-Unicode VarChar(54) while Skupina is NVarChar(128). Both arrive as .NET
    ''' String, and the class treats them alike.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cisobeda", Storage:="_Cisobeda", DbType:="VarChar(54)")>  _
    Public Property Cisobeda() As String
        Get
            Return Me._Cisobeda
        End Get
        Set
            If (String.Equals(Me._Cisobeda, value) = false) Then
                Me._Cisobeda = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pondeli", Storage:="_Pondeli", DbType:="Int")>  _
    Public Property Pondeli() As System.Nullable(Of Integer)
        Get
            Return Me._Pondeli
        End Get
        Set
            ' Pondeli and the Int properties after it repeat this pattern. With the current value
            ' Nothing, assigning Nothing changes nothing, while assigning 0 stores 0 and HasValue
            ' turns True.
            If (Me._Pondeli.Equals(value) = false) Then
                Me._Pondeli = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="utery", Storage:="_Utery", DbType:="Int")>  _
    Public Property Utery() As System.Nullable(Of Integer)
        Get
            Return Me._Utery
        End Get
        Set
            If (Me._Utery.Equals(value) = false) Then
                Me._Utery = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="streda", Storage:="_Streda", DbType:="Int")>  _
    Public Property Streda() As System.Nullable(Of Integer)
        Get
            Return Me._Streda
        End Get
        Set
            If (Me._Streda.Equals(value) = false) Then
                Me._Streda = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ctvrtek", Storage:="_Ctvrtek", DbType:="Int")>  _
    Public Property Ctvrtek() As System.Nullable(Of Integer)
        Get
            Return Me._Ctvrtek
        End Get
        Set
            If (Me._Ctvrtek.Equals(value) = false) Then
                Me._Ctvrtek = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="patek", Storage:="_Patek", DbType:="Int")>  _
    Public Property Patek() As System.Nullable(Of Integer)
        Get
            Return Me._Patek
        End Get
        Set
            If (Me._Patek.Equals(value) = false) Then
                Me._Patek = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="sobota", Storage:="_Sobota", DbType:="Int")>  _
    Public Property Sobota() As System.Nullable(Of Integer)
        Get
            Return Me._Sobota
        End Get
        Set
            If (Me._Sobota.Equals(value) = false) Then
                Me._Sobota = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nedele", Storage:="_Nedele", DbType:="Int")>  _
    Public Property Nedele() As System.Nullable(Of Integer)
        Get
            Return Me._Nedele
        End Get
        Set
            If (Me._Nedele.Equals(value) = false) Then
                Me._Nedele = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Celkem here is Int (Integer), while the CELKEM of the first class and the Celkem of the next
    ''' class are Money (Decimal). Code that compares or adds them across classes works with
    ''' different number types.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Int")>  _
    Public Property Celkem() As System.Nullable(Of Integer)
        Get
            Return Me._Celkem
        End Get
        Set
            If (Me._Celkem.Equals(value) = false) Then
                Me._Celkem = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape mixing an Int, four strings, a DateTime and three money-typed Decimal columns. Every
''' column has an explicit lowercase Name.
''' </summary>
Public Class SpPrehledUkonuZaMesicResult

    Private _Id As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _Druh As String

    Private _Ukon As String

    ''' <summary>
    ''' Nullable(Of Date) because a DateTime column can be NULL. A missing value reads as Nothing
    ''' instead of Date.MinValue.
    ''' </summary>
    Private _Datum As System.Nullable(Of Date)

    Private _Pocet As System.Nullable(Of Decimal)

    Private _Cena As System.Nullable(Of Decimal)

    Private _Celkem As System.Nullable(Of Decimal)

    Private _Pecovatelka As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
    Public Property Id() As System.Nullable(Of Integer)
        Get
            Return Me._Id
        End Get
        Set
            If (Me._Id.Equals(value) = false) Then
                Me._Id = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="druh", Storage:="_Druh", DbType:="VarChar(30)")>  _
    Public Property Druh() As String
        Get
            Return Me._Druh
        End Get
        Set
            If (String.Equals(Me._Druh, value) = false) Then
                Me._Druh = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ukon", Storage:="_Ukon", DbType:="VarChar(150)")>  _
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

    ''' <summary>
    ''' Date equality compares ticks only, not Kind. Assigning the same instant with a different
    ''' DateTimeKind is treated as unchanged, and the stored Kind is kept.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>  _
    Public Property Datum() As System.Nullable(Of Date)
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
    ''' SmallMoney, unlike the Money columns beside it, is limited in SQL Server to about plus or
    ''' minus 214,748.3648. The Decimal property accepts far larger values, so that limit exists
    ''' only on the database side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="SmallMoney")>  _
    Public Property Pocet() As System.Nullable(Of Decimal)
        Get
            Return Me._Pocet
        End Get
        Set
            If (Me._Pocet.Equals(value) = false) Then
                Me._Pocet = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cena", Storage:="_Cena", DbType:="Money")>  _
    Public Property Cena() As System.Nullable(Of Decimal)
        Get
            Return Me._Cena
        End Get
        Set
            If (Me._Cena.Equals(value) = false) Then
                Me._Cena = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>  _
    Public Property Celkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Celkem
        End Get
        Set
            If (Me._Celkem.Equals(value) = false) Then
                Me._Celkem = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Pecovatelka has the same NVarChar(36) declaration as prajm in this class, and its setter
    ''' uses the same ordinal String.Equals check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pecovatelka", Storage:="_Pecovatelka", DbType:="NVarChar(36)")>  _
    Public Property Pecovatelka() As String
        Get
            Return Me._Pecovatelka
        End Get
        Set
            If (String.Equals(Me._Pecovatelka, value) = false) Then
                Me._Pecovatelka = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape of one name column and three Money amounts. No column has an explicit Name, so all are
''' mapped by member name.
''' </summary>
Public Class SpPrehledVratekResult

    Private _PRAJM As String

    Private _POZADOVANO As System.Nullable(Of Decimal)

    Private _ZAPLACENO As System.Nullable(Of Decimal)

    Private _VRATKA As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' With no Name, the uppercase property name PRAJM is the mapped column name. Renaming this
    ''' property therefore changes the binding.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZADOVANO", DbType:="Money")>  _
    Public Property POZADOVANO() As System.Nullable(Of Decimal)
        Get
            Return Me._POZADOVANO
        End Get
        Set
            If (Me._POZADOVANO.Equals(value) = false) Then
                Me._POZADOVANO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAPLACENO", DbType:="Money")>  _
    Public Property ZAPLACENO() As System.Nullable(Of Decimal)
        Get
            Return Me._ZAPLACENO
        End Get
        Set
            If (Me._ZAPLACENO.Equals(value) = false) Then
                Me._ZAPLACENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VRATKA", DbType:="Money")>  _
    Public Property VRATKA() As System.Nullable(Of Decimal)
        Get
            Return Me._VRATKA
        End Get
        Set
            ' VRATKA is stored as delivered. The class does not compute it from POZADOVANO or
            ' ZAPLACENO, so any relationship among the three comes from the query.
            If (Me._VRATKA.Equals(value) = false) Then
                Me._VRATKA = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape of three strings and one Money column, all mapped by member name.
''' </summary>
Public Class SpPreplatkyNedoplatkyResult

    Private _PRAJM As String

    Private _ADRESA As String

    Private _TRASA As String

    Private _NEDOPLATEK As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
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

    ''' <summary>
    ''' ADRESA is NVarChar(91) here, while other classes in this file declare it as VarChar(255) or
    ''' NVarChar(97). Each declaration follows its own result set, so the shapes are not
    ''' interchangeable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>  _
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set
            If (String.Equals(Me._ADRESA, value) = false) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA", DbType:="NVarChar(30)")>  _
    Public Property TRASA() As String
        Get
            Return Me._TRASA
        End Get
        Set
            If (String.Equals(Me._TRASA, value) = false) Then
                Me._TRASA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEDOPLATEK", DbType:="Money")>  _
    Public Property NEDOPLATEK() As System.Nullable(Of Decimal)
        Get
            Return Me._NEDOPLATEK
        End Get
        Set
            ' NEDOPLATEK is a nullable Decimal, so a missing amount reads as Nothing. Code that
            ' sums it must handle HasValue False rather than assume 0.
            If (Me._NEDOPLATEK.Equals(value) = false) Then
                Me._NEDOPLATEK = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape with a DateTime, three VarChar strings and a Money amount, all mapped by member name.
''' </summary>
Public Class SpPreplatkyZaVicemesicuResult

    Private _DATUM As System.Nullable(Of Date)

    Private _PRAJM As String

    Private _ADRESA As String

    Private _TRASA As String

    Private _PREPLATEK As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PRAJM here is a non-Unicode VarChar(100), wider than the NVarChar(36) PRAJM columns
    ''' elsewhere in the file. Identical property names do not imply identical column types.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="VarChar(100)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="VarChar(255)")>  _
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set
            If (String.Equals(Me._ADRESA, value) = false) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA", DbType:="VarChar(255)")>  _
    Public Property TRASA() As String
        Get
            Return Me._TRASA
        End Get
        Set
            If (String.Equals(Me._TRASA, value) = false) Then
                Me._TRASA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREPLATEK", DbType:="Money")>  _
    Public Property PREPLATEK() As System.Nullable(Of Decimal)
        Get
            Return Me._PREPLATEK
        End Get
        Set
            If (Me._PREPLATEK.Equals(value) = false) Then
                Me._PREPLATEK = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape with an Int, a name, two DateTime columns and an Int count, all nullable and mapped by
''' member name.
''' </summary>
Public Class SpPrintDnuPeceZarokResult

    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    ''' <summary>
    ''' DZAHAJENI and DUKONCENI are independent nullable dates. The class does not check their order
    ''' and does not derive POCETDNU from them.
    ''' </summary>
    Private _DZAHAJENI As System.Nullable(Of Date)

    Private _DUKONCENI As System.Nullable(Of Date)

    Private _POCETDNU As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DZAHAJENI", DbType:="DateTime")>  _
    Public Property DZAHAJENI() As System.Nullable(Of Date)
        Get
            Return Me._DZAHAJENI
        End Get
        Set
            If (Me._DZAHAJENI.Equals(value) = false) Then
                Me._DZAHAJENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DUKONCENI", DbType:="DateTime")>  _
    Public Property DUKONCENI() As System.Nullable(Of Date)
        Get
            Return Me._DUKONCENI
        End Get
        Set
            If (Me._DUKONCENI.Equals(value) = false) Then
                Me._DUKONCENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int maps to Integer, so POCETDNU holds values up to 2,147,483,647. As with the other Int
    ''' columns, Nothing marks a NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETDNU", DbType:="Int")>  _
    Public Property POCETDNU() As System.Nullable(Of Integer)
        Get
            Return Me._POCETDNU
        End Get
        Set
            If (Me._POCETDNU.Equals(value) = false) Then
                Me._POCETDNU = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape of three strings, a BigInt and a DateTime, all mapped by member name.
''' </summary>
Public Class SpPrintDokumentyNejvetsiResult

    Private _AGENDA As String

    Private _PRAJM As String

    Private _POPIS As String

    Private _VELIKOST As System.Nullable(Of Long)

    Private _VLOZENO As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AGENDA", DbType:="VarChar(9)")>  _
    Public Property AGENDA() As String
        Get
            Return Me._AGENDA
        End Get
        Set
            If (String.Equals(Me._AGENDA, value) = false) Then
                Me._AGENDA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(255)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="NVarChar(260)")>  _
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set
            If (String.Equals(Me._POPIS, value) = false) Then
                Me._POPIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' BigInt maps to Long rather than Integer, so VELIKOST can hold values above 2,147,483,647, up
    ''' to 9,223,372,036,854,775,807. Declaring it as Integer would overflow on larger values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VELIKOST", DbType:="BigInt")>  _
    Public Property VELIKOST() As System.Nullable(Of Long)
        Get
            Return Me._VELIKOST
        End Get
        Set
            If (Me._VELIKOST.Equals(value) = false) Then
                Me._VELIKOST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VLOZENO", DbType:="DateTime")>  _
    Public Property VLOZENO() As System.Nullable(Of Date)
        Get
            Return Me._VLOZENO
        End Get
        Set
            If (Me._VLOZENO.Equals(value) = false) Then
                Me._VLOZENO = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape with a string, two Int columns and three Money columns, all mapped through explicit
''' lowercase Names.
''' </summary>
Public Class SpprintGrafHodinyVObdobiResult

    Private _Mesic As String

    Private _Rok As System.Nullable(Of Integer)

    Private _Mesiccislem As System.Nullable(Of Integer)

    Private _Celkem As System.Nullable(Of Decimal)

    Private _Zakladni As System.Nullable(Of Decimal)

    Private _Fakultativni As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mesic", Storage:="_Mesic", DbType:="VarChar(61)")>  _
    Public Property Mesic() As String
        Get
            Return Me._Mesic
        End Get
        Set
            If (String.Equals(Me._Mesic, value) = false) Then
                Me._Mesic = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rok", Storage:="_Rok", DbType:="Int")>  _
    Public Property Rok() As System.Nullable(Of Integer)
        Get
            Return Me._Rok
        End Get
        Set
            If (Me._Rok.Equals(value) = false) Then
                Me._Rok = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mesiccislem is Int while Mesic is VarChar(61). Both are taken from the result as delivered,
    ''' and the class does not keep them in step.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mesiccislem", Storage:="_Mesiccislem", DbType:="Int")>  _
    Public Property Mesiccislem() As System.Nullable(Of Integer)
        Get
            Return Me._Mesiccislem
        End Get
        Set
            If (Me._Mesiccislem.Equals(value) = false) Then
                Me._Mesiccislem = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>  _
    Public Property Celkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Celkem
        End Get
        Set
            If (Me._Celkem.Equals(value) = false) Then
                Me._Celkem = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zakladni", Storage:="_Zakladni", DbType:="Money")>  _
    Public Property Zakladni() As System.Nullable(Of Decimal)
        Get
            Return Me._Zakladni
        End Get
        Set
            If (Me._Zakladni.Equals(value) = false) Then
                Me._Zakladni = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Celkem, Zakladni and Fakultativni are stored independently of each other. The class performs
    ''' no check that ties their values together.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="fakultativni", Storage:="_Fakultativni", DbType:="Money")>  _
    Public Property Fakultativni() As System.Nullable(Of Decimal)
        Get
            Return Me._Fakultativni
        End Get
        Set
            If (Me._Fakultativni.Equals(value) = false) Then
                Me._Fakultativni = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' The widest row shape in the file, with fourteen columns of dates, strings and Ints mapped by
''' member name. The ADL and IADL groups each come as PREV and LAST pairs plus a VYSLEDEK column.
''' </summary>
Public Class SpPrintHodnoceniSobestacnostiResult

    Private _DATUMOD As System.Nullable(Of Date)

    Private _DATUMDO As System.Nullable(Of Date)

    Private _KLIENT As String

    Private _TEXT As String

    ''' <summary>
    ''' PREV_ADL and LAST_ADL are separate nullable Ints, and either can be Nothing on its own. Code
    ''' comparing them must check HasValue on both first.
    ''' </summary>
    Private _PREV_ADL As System.Nullable(Of Integer)

    Private _LAST_ADL As System.Nullable(Of Integer)

    Private _PREV_ADL_TEXT As String

    Private _LAST_ADL_TEXT As String

    Private _VYSLEDEK_ADL As String

    Private _PREV_IADL As System.Nullable(Of Integer)

    Private _LAST_IADL As System.Nullable(Of Integer)

    Private _PREV_IADL_TEXT As String

    Private _LAST_IADL_TEXT As String

    Private _VYSLEDEK_IADL As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>  _
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD
        End Get
        Set
            If (Me._DATUMOD.Equals(value) = false) Then
                Me._DATUMOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime")>  _
    Public Property DATUMDO() As System.Nullable(Of Date)
        Get
            Return Me._DATUMDO
        End Get
        Set
            If (Me._DATUMDO.Equals(value) = false) Then
                Me._DATUMDO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>  _
    Public Property KLIENT() As String
        Get
            Return Me._KLIENT
        End Get
        Set
            If (String.Equals(Me._KLIENT, value) = false) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEXT", DbType:="VarChar(201)")>  _
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set
            If (String.Equals(Me._TEXT, value) = false) Then
                Me._TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREV_ADL", DbType:="Int")>  _
    Public Property PREV_ADL() As System.Nullable(Of Integer)
        Get
            Return Me._PREV_ADL
        End Get
        Set
            If (Me._PREV_ADL.Equals(value) = false) Then
                Me._PREV_ADL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_ADL", DbType:="Int")>  _
    Public Property LAST_ADL() As System.Nullable(Of Integer)
        Get
            Return Me._LAST_ADL
        End Get
        Set
            If (Me._LAST_ADL.Equals(value) = false) Then
                Me._LAST_ADL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The _TEXT columns are VarChar(26) for ADL and VarChar(35) for IADL. The class stores them
    ''' independently of the Int values beside them and derives neither from the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREV_ADL_TEXT", DbType:="VarChar(26)")>  _
    Public Property PREV_ADL_TEXT() As String
        Get
            Return Me._PREV_ADL_TEXT
        End Get
        Set
            If (String.Equals(Me._PREV_ADL_TEXT, value) = false) Then
                Me._PREV_ADL_TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_ADL_TEXT", DbType:="VarChar(26)")>  _
    Public Property LAST_ADL_TEXT() As String
        Get
            Return Me._LAST_ADL_TEXT
        End Get
        Set
            If (String.Equals(Me._LAST_ADL_TEXT, value) = false) Then
                Me._LAST_ADL_TEXT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(1) declares a single character, but the setter does not enforce it. Nothing means
    ''' the column was NULL, and String.Equals treats Nothing and an empty string as different.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYSLEDEK_ADL", DbType:="VarChar(1)")>  _
    Public Property VYSLEDEK_ADL() As String
        Get
            Return Me._VYSLEDEK_ADL
        End Get
        Set
            If (String.Equals(Me._VYSLEDEK_ADL, value) = false) Then
                Me._VYSLEDEK_ADL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREV_IADL", DbType:="Int")>  _
    Public Property PREV_IADL() As System.Nullable(Of Integer)
        Get
            Return Me._PREV_IADL
        End Get
        Set
            If (Me._PREV_IADL.Equals(value) = false) Then
                Me._PREV_IADL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_IADL", DbType:="Int")>  _
    Public Property LAST_IADL() As System.Nullable(Of Integer)
        Get
            Return Me._LAST_IADL
        End Get
        Set
            If (Me._LAST_IADL.Equals(value) = false) Then
                Me._LAST_IADL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREV_IADL_TEXT", DbType:="VarChar(35)")>  _
    Public Property PREV_IADL_TEXT() As String
        Get
            Return Me._PREV_IADL_TEXT
        End Get
        Set
            If (String.Equals(Me._PREV_IADL_TEXT, value) = false) Then
                Me._PREV_IADL_TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_IADL_TEXT", DbType:="VarChar(35)")>  _
    Public Property LAST_IADL_TEXT() As String
        Get
            Return Me._LAST_IADL_TEXT
        End Get
        Set
            If (String.Equals(Me._LAST_IADL_TEXT, value) = false) Then
                Me._LAST_IADL_TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYSLEDEK_IADL", DbType:="VarChar(1)")>  _
    Public Property VYSLEDEK_IADL() As String
        Get
            Return Me._VYSLEDEK_IADL
        End Get
        Set
            If (String.Equals(Me._VYSLEDEK_IADL, value) = false) Then
                Me._VYSLEDEK_IADL = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape of strings, an Int and two DateTime columns, all nullable and mapped by member name.
''' </summary>
Public Class SpPrintIPPNeexistujiciResult

    Private _OKRSEK As String

    Private _PRAJM As String

    ''' <summary>
    ''' OSCIS is a nullable Int mapped by its member name. Its setter's Nullable equality check
    ''' keeps Nothing apart from 0.
    ''' </summary>
    Private _OSCIS As System.Nullable(Of Integer)

    Private _ADRESA As String

    Private _DZAHAJENI As System.Nullable(Of Date)

    Private _DUKONCENI As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>  _
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (String.Equals(Me._OKRSEK, value) = false) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ADRESA is NVarChar(97) here. The setter compares ordinally, so addresses differing only in
    ''' letter case or accents count as changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(97)")>  _
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set
            If (String.Equals(Me._ADRESA, value) = false) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DZAHAJENI", DbType:="DateTime")>  _
    Public Property DZAHAJENI() As System.Nullable(Of Date)
        Get
            Return Me._DZAHAJENI
        End Get
        Set
            If (Me._DZAHAJENI.Equals(value) = false) Then
                Me._DZAHAJENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DUKONCENI", DbType:="DateTime")>  _
    Public Property DUKONCENI() As System.Nullable(Of Date)
        Get
            Return Me._DUKONCENI
        End Get
        Set
            If (Me._DUKONCENI.Equals(value) = false) Then
                Me._DUKONCENI = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape of three NVarChar strings, all mapped by member name.
''' </summary>
Public Class SpPrintKlientiTelefonyResult

    Private _PISMENO As String

    Private _PRAJM As String

    Private _TELEFON As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' PISMENO is declared NVarChar(2). The setter neither trims the value nor checks its length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PISMENO", DbType:="NVarChar(2)")>  _
    Public Property PISMENO() As String
        Get
            Return Me._PISMENO
        End Get
        Set
            If (String.Equals(Me._PISMENO, value) = false) Then
                Me._PISMENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PRAJM here is NVarChar(69) and TELEFON below is NVarChar(108), both wider than the PRAJM
    ''' columns of most other classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(69)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(108)")>  _
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set
            If (String.Equals(Me._TELEFON, value) = false) Then
                Me._TELEFON = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' The smallest row shape in the file: two string columns, each Nothing when its result column is
''' NULL.
''' </summary>
Public Class SpPrintKlientiUkonyNevyuziteResult

    Private _KLIENT As String

    Private _UKON As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>  _
    Public Property KLIENT() As String
        Get
            Return Me._KLIENT
        End Get
        Set
            If (String.Equals(Me._KLIENT, value) = false) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UKON is VarChar(150), the same declaration as Ukon in SpPrehledUkonuZaMesicResult and NAZEV
    ''' in the first class. The setter compares ordinally and assigns only on a difference.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="VarChar(150)")>  _
    Public Property UKON() As String
        Get
            Return Me._UKON
        End Get
        Set
            If (String.Equals(Me._UKON, value) = false) Then
                Me._UKON = value
            End If
        End Set
    End Property

End Class
