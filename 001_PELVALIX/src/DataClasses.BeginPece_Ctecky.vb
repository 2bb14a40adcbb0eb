' Holds the row shapes that LINQ to SQL fills from query results. Each class pairs private
' Nullable fields with public properties, and each property's ColumnAttribute names its backing
' field through Storage and its SQL type through DbType. The mapper creates each row with the
' parameterless constructor and writes column values straight into the Storage fields, so the
' setters run only when application code assigns. Every setter compares before it assigns and
' raises no change notification, so the classes share no state and need no call order. Columns
' match the property name unless Name gives another one, as in the last three classes.
Imports System.Data.Linq.Mapping
Partial Public Class SpBeginPece_JedenKlientResult

    ''' <summary>
    ''' Holds the PRAJM column as read. It is Nothing when the column is SQL NULL, because a String
    ''' field can represent the missing value without a Nullable wrapper.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' Nullable so that a NULL in the Int column stays distinct from zero. HasValue is False in
    ''' that case, and reading Value would throw.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Read independently of ID. Nothing in this class relates OKRSEK to any other field.
    ''' </summary>
    Private _OKRSEK As System.Nullable(Of Integer)

    Private _NAZEV As String

    ''' <summary>
    ''' Money columns land in Decimal fields. SQL money keeps four decimal places, so a value
    ''' arrives with at most four digits after the point.
    ''' </summary>
    Private _PRUMCENA As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Typed as Money rather than Int, so a fractional count such as 1.5 survives the read without
    ''' rounding.
    ''' </summary>
    Private _POCETUKONU As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Filled from its own column. This class never computes it from PRUMCENA and POCETUKONU, so
    ''' changing either of those here leaves CELKOVACENA as it was.
    ''' </summary>
    Private _CELKOVACENA As System.Nullable(Of Decimal)

    Private _UKONYID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Bit maps to a three-state Boolean?: True, False or Nothing. In a Visual Basic If statement,
    ''' Nothing behaves as False, so NULL and False take the same branch unless HasValue is checked.
    ''' </summary>
    Private _OBEDOVY As System.Nullable(Of Boolean)

    Private _POUZELENKA As System.Nullable(Of Boolean)

    Private _DATUMVAZNE As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Another nullable Int column. An empty value here means the column was NULL, not that the ID
    ''' is zero.
    ''' </summary>
    Private _FIRSTPECEID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Parameterless so the mapper can build each row object before it fills the fields. It does
    ''' nothing beyond Object's constructor, so every field starts as Nothing until a column value
    ''' arrives.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage makes the mapper write _PRAJM directly and skip the setter. NVarChar(36) describes
    ''' the column, but the property does not enforce that length, so assigning a longer String
    ''' succeeds in memory.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side. Nothing against Nothing
            ' counts as equal, so the assignment is skipped. Nothing against "" counts as
            ' different, so "" is stored. The comparison is ordinal and case-sensitive, so "AB"
            ' replaces "ab".
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to 5.
            ' Because Nullable is a structure, calling Equals on the field works even while it
            ' holds no value.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same nullable Int pattern as ID, matched to the OKRSEK column by the property name, since no
    ''' Name is given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>
    Public Property OKRSEK() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Assigning Nothing over a stored 3 counts as a difference and empties the field.
            ' Assigning 3 over 3 leaves it untouched.
            If (Me._OKRSEK.Equals(value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(150) is a non-Unicode column, unlike the NVarChar PRAJM. The property itself accepts
    ''' any String.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            ' Same shared String.Equals check as PRAJM, so a change in letter case alone still
            ' replaces the stored name.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PRUMCENA is read as Money into a Decimal, with the same four-decimal limit as the other
    ''' Money fields.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRUMCENA", DbType:="Money")>
    Public Property PRUMCENA() As System.Nullable(Of Decimal)
        Get
            Return Me._PRUMCENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal Equals compares numeric value and ignores scale. With 2.50 stored, assigning
            ' 2.5 counts as equal, so the field keeps 2.50 and ToString still gives "2.50".
            If (Me._PRUMCENA.Equals(value) = False) Then
                Me._PRUMCENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' POCETUKONU uses the Money mapping, so code that needs a whole number must round or truncate
    ''' it itself.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETUKONU", DbType:="Money")>
    Public Property POCETUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._POCETUKONU
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' As with PRUMCENA, 4 and 4.0000 count as equal, so the stored scale is kept.
            If (Me._POCETUKONU.Equals(value) = False) Then
                Me._POCETUKONU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CELKOVACENA is the third Money column of this row and is read on its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKOVACENA", DbType:="Money")>
    Public Property CELKOVACENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKOVACENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Assigning Nothing clears the total. Reading it afterwards with GetValueOrDefault
            ' yields 0.
            If (Me._CELKOVACENA.Equals(value) = False) Then
                Me._CELKOVACENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UKONYID is a nullable Int matched by name. The mapper pairs columns with members by name, so
    ''' the order of the fields does not matter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONYID", DbType:="Int")>
    Public Property UKONYID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONYID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Same structure comparison as ID. An assignment that only repeats the current value
            ' changes nothing.
            If (Me._UKONYID.Equals(value) = False) Then
                Me._UKONYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit column mapped to OBEDOVY, with the three-state meaning described for the field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit")>
    Public Property OBEDOVY() As System.Nullable(Of Boolean)
        Get
            Return Me._OBEDOVY
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nothing and False count as different, so assigning False over a value read as NULL
            ' replaces it and HasValue becomes True.
            If (Me._OBEDOVY.Equals(value) = False) Then
                Me._OBEDOVY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' POUZELENKA follows the same Bit to Boolean? mapping as OBEDOVY.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POUZELENKA", DbType:="Bit")>
    Public Property POUZELENKA() As System.Nullable(Of Boolean)
        Get
            Return Me._POUZELENKA
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Assigning True twice leaves the field unchanged after the first assignment.
            If (Me._POUZELENKA.Equals(value) = False) Then
                Me._POUZELENKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DATUMVAZNE is also a Bit column, and its Nothing state is distinct from False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMVAZNE", DbType:="Bit")>
    Public Property DATUMVAZNE() As System.Nullable(Of Boolean)
        Get
            Return Me._DATUMVAZNE
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nothing and True count as different here too, so clearing the flag to Nothing always
            ' takes effect.
            If (Me._DATUMVAZNE.Equals(value) = False) Then
                Me._DATUMVAZNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' FIRSTPECEID is the last column of this row, again a nullable Int.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FIRSTPECEID", DbType:="Int")>
    Public Property FIRSTPECEID() As System.Nullable(Of Integer)
        Get
            Return Me._FIRSTPECEID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' An assignment of Nothing over a stored ID empties the field, and HasValue becomes
            ' False.
            If (Me._FIRSTPECEID.Equals(value) = False) Then
                Me._FIRSTPECEID = value
            End If
        End Set
    End Property
End Class

Partial Public Class SpBeginPecePracovnikResult

    ''' <summary>
    ''' This shape declares ID before PRAJM, the reverse of the previous class. Matching goes by
    ''' name, so each column still reaches the right field.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _NAZEV As String

    ''' <summary>
    ''' CENAUKONU is a Money value read into Decimal?.
    ''' </summary>
    Private _CENAUKONU As System.Nullable(Of Decimal)

    ''' <summary>
    ''' POCET is Money rather than Int, so fractional quantities keep their digits after the point.
    ''' </summary>
    Private _POCET As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Filled from its own column. This class never computes it as CENAUKONU times POCET, so the
    ''' three can disagree if code edits one of them.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless constructor required by the mapper. All six fields start empty.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Same nullable Int mapping as in the first class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36), matching the PRAJM column of the other result shapes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' The ordinal, Nothing-tolerant comparison means Nothing replacing "" is a real
            ' change.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(150) name column, read as Nothing when NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Storage points at _CENAUKONU, so materialization bypasses the comparing setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>
    Public Property CENAUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' With 10.0000 stored, assigning 10 counts as equal, so the four-place scale of the
            ' read value stays.
            If (Me._CENAUKONU.Equals(value) = False) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money mapping again, so 2.5 units arrive as 2.5 and are not truncated to 2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CELKEM arrives as its own Money column alongside the other two.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Assigning Nothing over a total clears it. Arithmetic on an empty Decimal? in Visual
            ' Basic then yields Nothing, not 0.
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Partial Public Class SpBeginPecePracovnik1Result
    ''' <summary>
    ''' Same columns as the previous shape plus DATUM, which makes this a separate type; a list of
    ''' one cannot be assigned to a list of the other.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    ''' <summary>
    ''' Nullable DateTime, so a NULL date column leaves HasValue False rather than yielding
    ''' DateTime.MinValue.
    ''' </summary>
    Private _DATUM As System.Nullable(Of System.DateTime)

    Private _NAZEV As String

    Private _CENAUKONU As System.Nullable(Of Decimal)

    Private _POCET As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless constructor for the mapper, with every field empty at the start.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A DateTime read from a SQL datetime column carries Kind Unspecified. Code comparing it with
    ''' DateTime.Now or UtcNow must decide which clock it means.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of System.DateTime)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            ' DateTime equality compares ticks only, not Kind. Assigning the same instant with
            ' Kind Utc over an Unspecified value with equal ticks keeps the old Kind.
            If (Me._DATUM.Equals(value) = False) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NAZEV column, non-Unicode VarChar(150), as in the other shapes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money per-item amount, read into Decimal?.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>
    Public Property CENAUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENAUKONU.Equals(value) = False) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' POCET again typed as Money, so counts may carry up to four decimals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CELKEM is read directly and never recomputed from CENAUKONU and POCET.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Partial Public Class SpBilanceResult

    ''' <summary>
    ''' PRAJM, the first column of this shape and the only String.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' STRAVNIK is the single Int column here. Every other value column in this class is Money.
    ''' </summary>
    Private _STRAVNIK As System.Nullable(Of Integer)

    ''' <summary>
    ''' The class holds four pairs of Money fields whose names differ only in a final O or U. Each
    ''' is its own column, so swapping the suffix in code silently reads the other value.
    ''' </summary>
    Private _POCSTAVO As System.Nullable(Of Decimal)

    Private _POCSTAVU As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Second pair, read independently of the POCSTAV pair.
    ''' </summary>
    Private _OBDRZENOO As System.Nullable(Of Decimal)

    Private _OBDRZENOU As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Third pair, with the same Money and nullable handling.
    ''' </summary>
    Private _POZADOVANOO As System.Nullable(Of Decimal)

    Private _POZADOVANOU As System.Nullable(Of Decimal)

    ''' <summary>
    ''' CELKEMO and CELKEMU are read from their own columns. No field in this class is computed from
    ''' the others.
    ''' </summary>
    Private _CELKEMO As System.Nullable(Of Decimal)

    Private _CELKEMU As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless constructor. All eight Money fields start empty, not zero.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' NVarChar(36), consistent with PRAJM in the other shapes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Storage writes _STRAVNIK directly during materialization.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIK", DbType:="Int")>
    Public Property STRAVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._STRAVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STRAVNIK.Equals(value) = False) Then
                Me._STRAVNIK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' First field of the O/U pairs, typed Money.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCSTAVO", DbType:="Money")>
    Public Property POCSTAVO() As System.Nullable(Of Decimal)
        Get
            Return Me._POCSTAVO
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Value equality ignores scale, so 0 and 0.0000 count as the same and the assignment
            ' is skipped.
            If (Me._POCSTAVO.Equals(value) = False) Then
                Me._POCSTAVO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCSTAVU", DbType:="Money")>
    Public Property POCSTAVU() As System.Nullable(Of Decimal)
        Get
            Return Me._POCSTAVU
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCSTAVU.Equals(value) = False) Then
                Me._POCSTAVU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column. NULL becomes an empty Decimal?, kept distinct from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBDRZENOO", DbType:="Money")>
    Public Property OBDRZENOO() As System.Nullable(Of Decimal)
        Get
            Return Me._OBDRZENOO
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._OBDRZENOO.Equals(value) = False) Then
                Me._OBDRZENOO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBDRZENOU", DbType:="Money")>
    Public Property OBDRZENOU() As System.Nullable(Of Decimal)
        Get
            Return Me._OBDRZENOU
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._OBDRZENOU.Equals(value) = False) Then
                Me._OBDRZENOU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same mapping as the other seven Money columns of this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZADOVANOO", DbType:="Money")>
    Public Property POZADOVANOO() As System.Nullable(Of Decimal)
        Get
            Return Me._POZADOVANOO
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POZADOVANOO.Equals(value) = False) Then
                Me._POZADOVANOO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZADOVANOU", DbType:="Money")>
    Public Property POZADOVANOU() As System.Nullable(Of Decimal)
        Get
            Return Me._POZADOVANOU
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POZADOVANOU.Equals(value) = False) Then
                Me._POZADOVANOU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read as is. Summing the other O fields in code may not reproduce this value, since the class
    ''' never checks it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEMO", DbType:="Money")>
    Public Property CELKEMO() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEMO
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CELKEMO.Equals(value) = False) Then
                Me._CELKEMO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEMU", DbType:="Money")>
    Public Property CELKEMU() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEMU
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Assigning Nothing clears CELKEMU, and HasValue turns False.
            If (Me._CELKEMU.Equals(value) = False) Then
                Me._CELKEMU = value
            End If
        End Set
    End Property
End Class

Partial Public Class SpCasResult

    ''' <summary>
    ''' PRACOVNIK has the same NVarChar(36) type as the PRAJM columns of the other shapes.
    ''' </summary>
    Private _PRACOVNIK As String

    ''' <summary>
    ''' CELKEM is read from its own column. This class does not add ZAKLADNI and FAKULTATIVNI to get
    ''' it.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Decimal)

    Private _ZAKLADNI As System.Nullable(Of Decimal)

    Private _FAKULTATIVNI As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless constructor for the mapper. All four fields start empty.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="NVarChar(36)")>
    Public Property PRACOVNIK() As String
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison: a value differing only in trailing spaces counts as a change and
            ' is stored.
            If (String.Equals(Me._PRACOVNIK, value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money value read into Decimal?, empty when the column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAKLADNI", DbType:="Money")>
    Public Property ZAKLADNI() As System.Nullable(Of Decimal)
        Get
            Return Me._ZAKLADNI
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._ZAKLADNI.Equals(value) = False) Then
                Me._ZAKLADNI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Third Money column, independent of the other two.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Money")>
    Public Property FAKULTATIVNI() As System.Nullable(Of Decimal)
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' As with the other Decimal? setters, 5 over 5.00 is skipped and the old scale stays.
            If (Me._FAKULTATIVNI.Equals(value) = False) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property
End Class

Partial Public Class SpCenaPeceResult

    ''' <summary>
    ''' MESIC is a VarChar(61) String, not a date. Sorting rows by it sorts text ordinally, so "10"
    ''' comes before "2".
    ''' </summary>
    Private _MESIC As String

    ''' <summary>
    ''' Money total for the row, with NULL read as an empty value.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage names _MESIC, so the String is written without passing through the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESIC", DbType:="VarChar(61)")>
    Public Property MESIC() As String
        Get
            Return Me._MESIC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESIC, value) = False) Then
                Me._MESIC = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CELKEM read as Money with up to four decimals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Partial Public Class SpCenaPeceOkrsekResult

    ''' <summary>
    ''' Same two columns as SpCenaPeceResult, but a separate type: rows of the two shapes cannot be
    ''' mixed in one typed list without conversion.
    ''' </summary>
    Private _MESIC As String

    Private _CELKEM As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless constructor for the mapper.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' VarChar(61) text column, identical in type to its counterpart in the other shape.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESIC", DbType:="VarChar(61)")>
    Public Property MESIC() As String
        Get
            Return Me._MESIC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESIC, value) = False) Then
                Me._MESIC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Assigning Nothing clears the total. Assigning an equal Decimal with a different
            ' scale is skipped.
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class
Partial Public Class SpCteckaDataPracovnikResult

        ''' <summary>
        ''' Date? and Nullable(Of Date) are the same type; the field is empty when the column is
        ''' NULL.
        ''' </summary>
        Private _Datum As System.Nullable(Of Date)

        Private _Nazev As String

        Private _Celkem As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Jednotka holds up to ten Unicode characters per its NVarChar(10) column.
        ''' </summary>
        Private _Jednotka As String

        ''' <summary>
        ''' Parameterless constructor. All four fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

    ''' <summary>
    ''' Name sets the column name the mapper looks for, "datum", separately from the property name.
    ''' The named argument is spelled DBType, which Visual Basic binds to DbType because names are
    ''' case-insensitive.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DBType:="DateTime")>
    Public Property Datum As Date?
        Get
            Return Me._Datum
        End Get
        Set
            ' A Set block without a parameter list gets the implicit Value parameter, of the
            ' property's type Date?.
            If (Me._Datum.Equals(Value) = False) Then
                Me._Datum = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name:="nazev" maps the lower-case column to the Nazev property through _Nazev.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DBType:="VarChar(150)")>
    Public Property Nazev As String
        Get
            Return Me._Nazev
        End Get
        Set
            ' Case-sensitive ordinal check on the implicit Value.
            If (String.Equals(Me._Nazev, Value) = False) Then
                Me._Nazev = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column named "celkem", read into Decimal?.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DBType:="Money")>
    Public Property Celkem As Decimal?
        Get
            Return Me._Celkem
        End Get
        Set
            If (Me._Celkem.Equals(Value) = False) Then
                Me._Celkem = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unit text column named "jednotka". Nothing here ties its content to Celkem.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DBType:="NVarChar(10)")>
    Public Property Jednotka As String
        Get
            Return Me._Jednotka
        End Get
        Set
            ' Nothing replacing a stored unit counts as a change and clears it.
            If (String.Equals(Me._Jednotka, Value) = False) Then
                Me._Jednotka = Value
            End If
        End Set
    End Property
End Class

    Partial Public Class SpCteckaDataPracovnikSumResult

        ''' <summary>
        ''' Same Nazev, Celkem and Jednotka columns as the previous shape, without Datum.
        ''' </summary>
        Private _Nazev As String

        Private _Celkem As System.Nullable(Of Decimal)

        Private _Jednotka As String

        ''' <summary>
        ''' Parameterless constructor used by the mapper.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

    ''' <summary>
    ''' Lower-case column name "nazev" supplied through Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DBType:="VarChar(150)")>
    Public Property Nazev As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, Value) = False) Then
                Me._Nazev = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column "celkem". NULL stays an empty Decimal?.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DBType:="Money")>
    Public Property Celkem As Decimal?
        Get
            Return Me._Celkem
        End Get
        Set
            If (Me._Celkem.Equals(Value) = False) Then
                Me._Celkem = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(10) unit column named "jednotka".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DBType:="NVarChar(10)")>
    Public Property Jednotka As String
        Get
            Return Me._Jednotka
        End Get
        Set
            If (String.Equals(Me._Jednotka, Value) = False) Then
                Me._Jednotka = Value
            End If
        End Set
    End Property
End Class
Partial Public Class SpCteckaQRResult

    ''' <summary>
    ''' Nullable timestamp, read with Kind Unspecified like other SQL datetime values.
    ''' </summary>
    Private _BC_TIMESTAMP As System.Nullable(Of Date)

    ''' <summary>
    ''' Holds up to 128 non-Unicode characters from its VarChar(128) column.
    ''' </summary>
    Private _BC_BARDATA As String

    ''' <summary>
    ''' SQL float is an eight-byte value matching Double, so LAT reads without rounding.
    ''' </summary>
    Private _LAT As System.Nullable(Of Double)

    Private _LNG As System.Nullable(Of Double)

    ''' <summary>
    ''' Boolean? written in the short form; same type as Nullable(Of Boolean).
    ''' </summary>
    Private _ZPRACOVANO As Boolean?

    Private _PRAJM As String

    ''' <summary>
    ''' Parameterless constructor for the mapper.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage names _BC_TIMESTAMP. Equality in the setter compares ticks only.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BC_TIMESTAMP", DbType:="DateTime")>
    Public Property BC_TIMESTAMP As Date?
        Get
            Return Me._BC_TIMESTAMP
        End Get
        Set
            If (Me._BC_TIMESTAMP.Equals(Value) = False) Then
                Me._BC_TIMESTAMP = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BC_BARDATA", DbType:="VarChar(128)")>
    Public Property BC_BARDATA As String
        Get
            Return Me._BC_BARDATA
        End Get
        Set
            ' Ordinal comparison, so a change only in letter case is stored.
            If (String.Equals(Me._BC_BARDATA, Value) = False) Then
                Me._BC_BARDATA = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Float column read into Double?. NULL leaves LAT empty, not 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT", DbType:="Float")>
    Public Property LAT As Double?
        Get
            Return Me._LAT
        End Get
        Set
            ' Double Equals counts NaN as equal to NaN and 0.0 as equal to -0.0, so assigning -0.0
            ' over 0.0 keeps 0.0.
            If (Me._LAT.Equals(Value) = False) Then
                Me._LAT = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LNG uses the same Float to Double? mapping as LAT.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG", DbType:="Float")>
    Public Property LNG As Double?
        Get
            Return Me._LNG
        End Get
        Set
            If (Me._LNG.Equals(Value) = False) Then
                Me._LNG = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit column with three states. Nothing and False differ in the setter's comparison.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPRACOVANO", DbType:="Bit")>
    Public Property ZPRACOVANO As Boolean?
        Get
            Return Me._ZPRACOVANO
        End Get
        Set
            If (Me._ZPRACOVANO.Equals(Value) = False) Then
                Me._ZPRACOVANO = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) column, the same type as PRAJM elsewhere.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, Value) = False) Then
                Me._PRAJM = Value
            End If
        End Set
    End Property
End Class
Partial Public Class SpCteckaQRPlachtaResult

    ''' <summary>
    ''' ID in short Integer? form, the same type as Nullable(Of Integer).
    ''' </summary>
    Private _ID As Integer?

    Private _PRAJM As String

    ''' <summary>
    ''' Fields __1 to __31 each back one numbered column. The extra underscore keeps them apart from
    ''' the properties _1 to _31.
    ''' </summary>
    Private __1 As Integer?

    Private __2 As Integer?

    Private __3 As Integer?

    Private __4 As Integer?

    Private __5 As Integer?

    Private __6 As Integer?

    Private __7 As Integer?

    Private __8 As Integer?

    Private __9 As Integer?

    Private __10 As Integer?

    Private __11 As Integer?

    Private __12 As Integer?

    Private __13 As Integer?

    Private __14 As Integer?

    Private __15 As Integer?

    Private __16 As Integer?

    Private __17 As Integer?

    Private __18 As Integer?

    Private __19 As Integer?

    Private __20 As Integer?

    Private __21 As Integer?

    Private __22 As Integer?

    Private __23 As Integer?

    Private __24 As Integer?

    Private __25 As Integer?

    Private __26 As Integer?

    Private __27 As Integer?

    Private __28 As Integer?

    Private __29 As Integer?

    Private __30 As Integer?

    Private __31 As Integer?

    ''' <summary>
    ''' CELKEM is Int here, unlike the Money CELKEM of the other shapes, so code handling CELKEM
    ''' across classes must cope with both Integer? and Decimal?.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Integer)

    ''' <summary>
    ''' Parameterless constructor. All 33 fields start empty until the mapper fills them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Integer?
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(Value) = False) Then
                Me._ID = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, Value) = False) Then
                Me._PRAJM = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Visual Basic identifier cannot begin with a digit, so the property is _1 and Name:="1"
    ''' ties it to the column named 1. Without Name, the mapper would look for a column named _1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Int")>
    Public Property _1() As Integer?
        Get
            Return Me.__1
        End Get
        Set
            ' Nullable comparison on the implicit Value: an empty value replaces a stored number,
            ' and an equal number is skipped.
            If (Me.__1.Equals(Value) = False) Then
                Me.__1 = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as _1: Name gives the digit column name and Storage the double-underscore
    ''' field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Int")>
    Public Property _2() As Integer?
        Get
            Return Me.__2
        End Get
        Set
            If (Me.__2.Equals(Value) = False) Then
                Me.__2 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Int")>
    Public Property _3() As Integer?
        Get
            Return Me.__3
        End Get
        Set
            If (Me.__3.Equals(Value) = False) Then
                Me.__3 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Int")>
    Public Property _4() As Integer?
        Get
            Return Me.__4
        End Get
        Set
            If (Me.__4.Equals(Value) = False) Then
                Me.__4 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Int")>
    Public Property _5() As Integer?
        Get
            Return Me.__5
        End Get
        Set
            If (Me.__5.Equals(Value) = False) Then
                Me.__5 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Int")>
    Public Property _6() As Integer?
        Get
            Return Me.__6
        End Get
        Set
            If (Me.__6.Equals(Value) = False) Then
                Me.__6 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Int")>
    Public Property _7() As Integer?
        Get
            Return Me.__7
        End Get
        Set
            If (Me.__7.Equals(Value) = False) Then
                Me.__7 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Int")>
    Public Property _8() As Integer?
        Get
            Return Me.__8
        End Get
        Set
            If (Me.__8.Equals(Value) = False) Then
                Me.__8 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Int")>
    Public Property _9() As Integer?
        Get
            Return Me.__9
        End Get
        Set
            If (Me.__9.Equals(Value) = False) Then
                Me.__9 = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Two-digit column names work the same way; Name:="10" reaches the column 10 through _10.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Int")>
    Public Property _10() As Integer?
        Get
            Return Me.__10
        End Get
        Set
            If (Me.__10.Equals(Value) = False) Then
                Me.__10 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Int")>
    Public Property _11() As Integer?
        Get
            Return Me.__11
        End Get
        Set
            If (Me.__11.Equals(Value) = False) Then
                Me.__11 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Int")>
    Public Property _12() As Integer?
        Get
            Return Me.__12
        End Get
        Set
            If (Me.__12.Equals(Value) = False) Then
                Me.__12 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Int")>
    Public Property _13() As Integer?
        Get
            Return Me.__13
        End Get
        Set
            If (Me.__13.Equals(Value) = False) Then
                Me.__13 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Int")>
    Public Property _14() As Integer?
        Get
            Return Me.__14
        End Get
        Set
            If (Me.__14.Equals(Value) = False) Then
                Me.__14 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Int")>
    Public Property _15() As Integer?
        Get
            Return Me.__15
        End Get
        Set
            If (Me.__15.Equals(Value) = False) Then
                Me.__15 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Int")>
    Public Property _16() As Integer?
        Get
            Return Me.__16
        End Get
        Set
            If (Me.__16.Equals(Value) = False) Then
                Me.__16 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Int")>
    Public Property _17() As Integer?
        Get
            Return Me.__17
        End Get
        Set
            If (Me.__17.Equals(Value) = False) Then
                Me.__17 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Int")>
    Public Property _18() As Integer?
        Get
            Return Me.__18
        End Get
        Set
            If (Me.__18.Equals(Value) = False) Then
                Me.__18 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Int")>
    Public Property _19() As Integer?
        Get
            Return Me.__19
        End Get
        Set
            If (Me.__19.Equals(Value) = False) Then
                Me.__19 = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each numbered property maps one Int column. NULL leaves it empty rather than 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Int")>
    Public Property _20() As Integer?
        Get
            Return Me.__20
        End Get
        Set
            If (Me.__20.Equals(Value) = False) Then
                Me.__20 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Int")>
    Public Property _21() As Integer?
        Get
            Return Me.__21
        End Get
        Set
            If (Me.__21.Equals(Value) = False) Then
                Me.__21 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Int")>
    Public Property _22() As Integer?
        Get
            Return Me.__22
        End Get
        Set
            If (Me.__22.Equals(Value) = False) Then
                Me.__22 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Int")>
    Public Property _23() As Integer?
        Get
            Return Me.__23
        End Get
        Set
            If (Me.__23.Equals(Value) = False) Then
                Me.__23 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Int")>
    Public Property _24() As Integer?
        Get
            Return Me.__24
        End Get
        Set
            If (Me.__24.Equals(Value) = False) Then
                Me.__24 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Int")>
    Public Property _25() As Integer?
        Get
            Return Me.__25
        End Get
        Set
            If (Me.__25.Equals(Value) = False) Then
                Me.__25 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Int")>
    Public Property _26() As Integer?
        Get
            Return Me.__26
        End Get
        Set
            If (Me.__26.Equals(Value) = False) Then
                Me.__26 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Int")>
    Public Property _27() As Integer?
        Get
            Return Me.__27
        End Get
        Set
            If (Me.__27.Equals(Value) = False) Then
                Me.__27 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Int")>
    Public Property _28() As Integer?
        Get
            Return Me.__28
        End Get
        Set
            If (Me.__28.Equals(Value) = False) Then
                Me.__28 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Int")>
    Public Property _29() As Integer?
        Get
            Return Me.__29
        End Get
        Set
            If (Me.__29.Equals(Value) = False) Then
                Me.__29 = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Int")>
    Public Property _30() As Integer?
        Get
            Return Me.__30
        End Get
        Set
            If (Me.__30.Equals(Value) = False) Then
                Me.__30 = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' _31 is the highest numbered column. A row whose column 31 is NULL leaves _31 with HasValue
    ''' False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Int")>
    Public Property _31() As Integer?
        Get
            Return Me.__31
        End Get
        Set
            If (Me.__31.Equals(Value) = False) Then
                Me.__31 = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CELKEM is read from its own column. This class does not add _1 to _31 to produce it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Int")>
    Public Property CELKEM() As System.Nullable(Of Integer)
        Get
            Return Me._CELKEM
        End Get
        Set
            ' Assigning an equal Integer is skipped. Assigning Nothing clears the value.
            If (Me._CELKEM.Equals(Value) = False) Then
                Me._CELKEM = Value
            End If
        End Set
    End Property
End Class
