' Defines four row-shape classes that LINQ to SQL fills from query results. Each class only holds
' nullable column values and has no behaviour beyond get and set. Every property carries a
' ColumnAttribute whose Storage names its private backing field, so materialization writes into
' that field directly. Code that assigns through a property goes through a setter that stores only
' a differing value. SpMsgUdalostiResult and SpMsgAlertResult share twelve columns with identical
' DbType strings, and the two SpMPSV20XX classes share six leading columns before they diverge
' into Boolean flags or integer counts. No state is shared between instances, and no call order is
' needed beyond constructing an object before reading it.
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds one row of fifteen columns. No TableAttribute or primary key is declared, so the type
''' describes only the shape of rows read back, filled by column name. It has every column of
''' SpMsgAlertResult plus DATUM_VYTVORENI, SKUPINA1 and SKUPINA2.
''' </summary>
Public Class SpMsgUdalostiResult

    ''' <summary>
    ''' The value fields are Nullable, so a database NULL survives as Nothing instead of becoming 0,
    ''' False or a minimum date. Readers must check HasValue before touching Value, or an exception
    ''' is thrown on a NULL column.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Each Storage string in the attributes below names one of these fields exactly. The compiler
    ''' does not check those strings, so renaming a field without updating its string still builds
    ''' but breaks the mapping at run time.
    ''' </summary>
    Private _ODBER_ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' String columns need no Nullable wrapper, because a NULL arrives as Nothing. The setter
    ''' comparison and any caller test treat Nothing as different from an empty string.
    ''' </summary>
    Private _PREDMET As String

    Private _BODY As String

    Private _DATUM_VYTVORENI As System.Nullable(Of Date)

    Private _ORIGINATOR As String

    Private _DATUM_UDALOSTI As System.Nullable(Of Date)

    Private _ZAVAZNOST As System.Nullable(Of Integer)

    Private _ZAVAZNOST_TEXT As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Private _PRECTENO As System.Nullable(Of Boolean)

    Private _HVEZDICKA As System.Nullable(Of Boolean)

    Private _SEVERITY As System.Nullable(Of Integer)

    Private _NOTIFIKACE As System.Nullable(Of Long)

    ''' <summary>
    ''' LINQ to SQL creates each row object through this parameterless constructor before filling
    ''' its fields. No field is initialised here, so every property reads Nothing until a row or a
    ''' caller sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage makes LINQ to SQL read and write _ID directly, bypassing the setter below. Name is
    ''' omitted, so the column is matched by the property name ID as written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)

        Get

            Return Me._ID

        End Get

        Set

            ' Nullable Equals receives the new value boxed. Stored 5 and new 5 compare equal, so
            ' nothing is written. Stored Nothing and new 0 differ, because an empty Nullable
            ' equals only Nothing, so 0 is stored. No change event is raised either way, so the
            ' check only skips an identical write.
            If Not Me._ID.Equals(value) Then

                Me._ID = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' DbType Int pairs with the 32-bit Integer. If the column were widened to BigInt, this
    ''' property would have to become Long, as NOTIFIKACE is, to hold every stored value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODBER_ID", DbType:="Int")>
    Public Property ODBER_ID() As System.Nullable(Of Integer)

        Get

            Return Me._ODBER_ID

        End Get

        Set

            If Not Me._ODBER_ID.Equals(value) Then

                Me._ODBER_ID = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' VarChar(255) describes the column to LINQ to SQL only. The property neither trims nor checks
    ''' length, so a longer string assigned here stays in the field unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDMET", DbType:="VarChar(255)")>
    Public Property PREDMET() As String

        Get

            Return Me._PREDMET

        End Get

        Set

            ' The shared String.Equals compares ordinally and case-sensitively and accepts Nothing
            ' on either side. Nothing against Nothing skips the write. Nothing against an empty
            ' string counts as a change, and so does "abc" against "ABC"; both are stored.
            If String.Equals(Me._PREDMET, Value) = False Then

                Me._PREDMET = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' The declared width is 30 characters, against 255 for PREDMET. Keep this DbType in step with
    ''' the real column and with BODY in SpMsgAlertResult if either changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BODY", DbType:="VarChar(30)")>
    Public Property BODY() As String

        Get

            Return Me._BODY

        End Get

        Set

            ' Value and value in these setters are the same implicit parameter. Visual Basic
            ' ignores case in identifiers, so the mixed spelling has no effect.
            If String.Equals(Me._BODY, Value) = False Then

                Me._BODY = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' This creation date exists only in this class and not in SpMsgAlertResult. Code that handles
    ''' both types cannot rely on it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_VYTVORENI", DbType:="DateTime")>
    Public Property DATUM_VYTVORENI() As System.Nullable(Of Date)

        Get

            Return Me._DATUM_VYTVORENI

        End Get

        Set

            ' Date equality looks only at ticks, not at Kind. Assigning a Utc value whose ticks
            ' match a stored Local value is treated as unchanged, and the stored Kind is kept.
            If Not Me._DATUM_VYTVORENI.Equals(value) Then

                Me._DATUM_VYTVORENI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' VarChar(128) is the widest text column after PREDMET. As with the others, the length is a
    ''' mapping declaration and is not enforced by the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINATOR", DbType:="VarChar(128)")>
    Public Property ORIGINATOR() As String

        Get

            Return Me._ORIGINATOR

        End Get

        Set

            If String.Equals(Me._ORIGINATOR, Value) = False Then

                Me._ORIGINATOR = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' DATUM_UDALOSTI is read from a separate column from DATUM_VYTVORENI, so either can be Nothing
    ''' while the other holds a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_UDALOSTI", DbType:="DateTime")>
    Public Property DATUM_UDALOSTI() As System.Nullable(Of Date)

        Get

            Return Me._DATUM_UDALOSTI

        End Get

        Set

            If Not Me._DATUM_UDALOSTI.Equals(value) Then

                Me._DATUM_UDALOSTI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ZAVAZNOST, ZAVAZNOST_TEXT and SEVERITY are independent columns. Nothing in this class
    ''' derives one from another, so they agree only if the query supplies matching values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST", DbType:="Int")>
    Public Property ZAVAZNOST() As System.Nullable(Of Integer)

        Get

            Return Me._ZAVAZNOST

        End Get

        Set

            If Not Me._ZAVAZNOST.Equals(value) Then

                Me._ZAVAZNOST = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' VarChar(16) is the narrowest text column in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST_TEXT", DbType:="VarChar(16)")>
    Public Property ZAVAZNOST_TEXT() As String

        Get

            Return Me._ZAVAZNOST_TEXT

        End Get

        Set

            If String.Equals(Me._ZAVAZNOST_TEXT, Value) = False Then

                Me._ZAVAZNOST_TEXT = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' SKUPINA1 and SKUPINA2 share the VarChar(50) type and appear only in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)")>
    Public Property SKUPINA1() As String

        Get

            Return Me._SKUPINA1

        End Get

        Set

            If String.Equals(Me._SKUPINA1, Value) = False Then

                Me._SKUPINA1 = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)")>
    Public Property SKUPINA2() As String

        Get

            Return Me._SKUPINA2

        End Get

        Set

            If String.Equals(Me._SKUPINA2, Value) = False Then

                Me._SKUPINA2 = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Bit maps to a three-state Nullable(Of Boolean): True, False, or Nothing for NULL. False and
    ''' Nothing are distinct stored states and compare unequal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO", DbType:="Bit")>
    Public Property PRECTENO() As System.Nullable(Of Boolean)

        Get

            Return Me._PRECTENO

        End Get

        Set

            ' With Nothing stored and False assigned, the empty Nullable equals only Nothing, so
            ' False is written. With False stored and False assigned, the values are equal and the
            ' write is skipped.
            If Not Me._PRECTENO.Equals(value) Then

                Me._PRECTENO = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HVEZDICKA", DbType:="Bit")>
    Public Property HVEZDICKA() As System.Nullable(Of Boolean)

        Get

            Return Me._HVEZDICKA

        End Get

        Set

            ' Same three-state rule as PRECTENO: assigning Nothing over a stored True or False
            ' replaces it, because a Nullable that has a value never equals Nothing.
            If Not Me._HVEZDICKA.Equals(value) Then

                Me._HVEZDICKA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEVERITY", DbType:="Int")>
    Public Property SEVERITY() As System.Nullable(Of Integer)

        Get

            Return Me._SEVERITY

        End Get

        Set

            ' SEVERITY is a second integer beside ZAVAZNOST. Both are nullable, so a row may carry
            ' one without the other.
            If Not Me._SEVERITY.Equals(value) Then

                Me._SEVERITY = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' BigInt is the only 64-bit column in these classes, so it is held as Long. Narrowing the
    ''' property to Integer would fail for values above 2,147,483,647.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTIFIKACE", DbType:="BigInt")>
    Public Property NOTIFIKACE() As System.Nullable(Of Long)

        Get

            Return Me._NOTIFIKACE

        End Get

        Set

            ' Long comparison is by value. Stored 10 and new 10L skip the write, while Nothing
            ' against 0 stores 0.
            If Not Me._NOTIFIKACE.Equals(Value) Then

                Me._NOTIFIKACE = value

            End If

        End Set

    End Property

End Class

''' <summary>
''' Twelve-column row with the same columns and DbType strings as SpMsgUdalostiResult, minus
''' DATUM_VYTVORENI, SKUPINA1 and SKUPINA2. DATUM_UDALOSTI is declared before ORIGINATOR here, but
''' columns are matched by name, so declaration order does not decide which value lands where.
''' </summary>
Public Class SpMsgAlertResult

    Private _ID As System.Nullable(Of Integer)

    Private _ODBER_ID As System.Nullable(Of Integer)

    Private _PREDMET As String

    Private _BODY As String

    Private _DATUM_UDALOSTI As System.Nullable(Of Date)

    Private _ORIGINATOR As String

    Private _ZAVAZNOST As System.Nullable(Of Integer)

    Private _ZAVAZNOST_TEXT As String

    Private _PRECTENO As System.Nullable(Of Boolean)

    Private _HVEZDICKA As System.Nullable(Of Boolean)

    Private _SEVERITY As System.Nullable(Of Integer)

    Private _NOTIFIKACE As System.Nullable(Of Long)

    ''' <summary>
    ''' Same parameterless construction as the wider class; all properties start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Both message classes map ID as a nullable Int stored in _ID. Code copying one row type into
    ''' the other can therefore assign property to property without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)

        Get

            Return Me._ID

        End Get

        Set

            If Not Me._ID.Equals(value) Then

                Me._ID = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODBER_ID", DbType:="Int")>
    Public Property ODBER_ID() As System.Nullable(Of Integer)

        Get

            Return Me._ODBER_ID

        End Get

        Set

            If Not Me._ODBER_ID.Equals(value) Then

                Me._ODBER_ID = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDMET", DbType:="VarChar(255)")>
    Public Property PREDMET() As String

        Get

            Return Me._PREDMET

        End Get

        Set

            If String.Equals(Me._PREDMET, Value) = False Then

                Me._PREDMET = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' BODY keeps the VarChar(30) declaration of the wider class, so both classes describe this
    ''' column the same way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BODY", DbType:="VarChar(30)")>
    Public Property BODY() As String

        Get

            Return Me._BODY

        End Get

        Set

            If String.Equals(Me._BODY, Value) = False Then

                Me._BODY = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' This is the only date in this class. Unlike SpMsgUdalostiResult, there is no creation date
    ''' to consult when it is Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_UDALOSTI", DbType:="DateTime")>
    Public Property DATUM_UDALOSTI() As System.Nullable(Of Date)

        Get

            Return Me._DATUM_UDALOSTI

        End Get

        Set

            ' Date Equals compares ticks, so two values for the same instant with different Kind
            ' count as equal and the stored one is kept.
            If Not Me._DATUM_UDALOSTI.Equals(Value) Then

                Me._DATUM_UDALOSTI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINATOR", DbType:="VarChar(128)")>
    Public Property ORIGINATOR() As String

        Get

            Return Me._ORIGINATOR

        End Get

        Set

            If String.Equals(Me._ORIGINATOR, Value) = False Then

                Me._ORIGINATOR = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST", DbType:="Int")>
    Public Property ZAVAZNOST() As System.Nullable(Of Integer)

        Get

            Return Me._ZAVAZNOST

        End Get

        Set

            ' Stored 3 and new Nothing differ, because a Nullable holding a value never equals
            ' Nothing. The field becomes Nothing, and a later read of .Value would throw.
            If Not Me._ZAVAZNOST.Equals(value) Then

                Me._ZAVAZNOST = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST_TEXT", DbType:="VarChar(16)")>
    Public Property ZAVAZNOST_TEXT() As String

        Get

            Return Me._ZAVAZNOST_TEXT

        End Get

        Set

            If String.Equals(Me._ZAVAZNOST_TEXT, Value) = False Then

                Me._ZAVAZNOST_TEXT = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO", DbType:="Bit")>
    Public Property PRECTENO() As System.Nullable(Of Boolean)

        Get

            Return Me._PRECTENO

        End Get

        Set

            ' Skips the write only when both sides are Nothing or both hold the same Boolean. Any
            ' other pairing replaces the stored state.
            If Not Me._PRECTENO.Equals(value) Then

                Me._PRECTENO = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HVEZDICKA", DbType:="Bit")>
    Public Property HVEZDICKA() As System.Nullable(Of Boolean)

        Get

            Return Me._HVEZDICKA

        End Get

        Set

            If Not Me._HVEZDICKA.Equals(value) Then

                Me._HVEZDICKA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEVERITY", DbType:="Int")>
    Public Property SEVERITY() As System.Nullable(Of Integer)

        Get

            Return Me._SEVERITY

        End Get

        Set

            If Not Me._SEVERITY.Equals(value) Then

                Me._SEVERITY = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Held as Long to match BigInt, like the same column in SpMsgUdalostiResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTIFIKACE", DbType:="BigInt")>
    Public Property NOTIFIKACE() As System.Nullable(Of Long)

        Get

            Return Me._NOTIFIKACE

        End Get

        Set

            If Not Me._NOTIFIKACE.Equals(Value) Then

                Me._NOTIFIKACE = value

            End If

        End Set

    End Property

End Class

''' <summary>
''' Row shape whose first six columns, ID through OKPCILOVA, match SpMPSV20XXODLResult in type,
''' Storage and Name. Five Bit columns follow, held as nullable Booleans. Several properties set
''' Name to the lower-case column spelling, so the capitalised property name is not the one used for
''' matching.
''' </summary>
Public Class SpMPSV20XXTPResult

    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Holds up to 36 Unicode characters as declared by NVarChar(36). Nothing means the column was
    ''' NULL.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Kontaktsp As System.Nullable(Of Boolean)

    Private _Pravazajmy As System.Nullable(Of Boolean)

    Private _Terapeuticke As System.Nullable(Of Boolean)

    Private _Hlaselekomunikace As System.Nullable(Of Boolean)

    Private _Zachranka As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No field is initialised here, so every Boolean flag reads Nothing, not False, until the row
    ''' or a caller sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)

        Get

            Return Me._ID

        End Get

        Set

            If Not Me._ID.Equals(value) Then

                Me._ID = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' NVarChar(36) is a Unicode column, unlike the VarChar columns of the message classes. Name
    ''' pins the match to the column spelled prajm, so renaming the property keeps the mapping, but
    ''' editing Name breaks it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String

        Get

            Return Me._Prajm

        End Get

        Set

            If String.Equals(Me._Prajm, Value) = False Then

                Me._Prajm = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' OSCIS and OKPCILOVA carry no Name and are matched by their property names exactly as written
    ''' in capitals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)

        Get

            Return Me._OSCIS

        End Get

        Set

            If Not Me._OSCIS.Equals(value) Then

                Me._OSCIS = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)

        Get

            Return Me._MUZ

        End Get

        Set

            ' Nothing versus False counts as different, so assigning False to an unset flag stores
            ' False.
            If Not Me._MUZ.Equals(Value) Then

                Me._MUZ = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Name ties this property to the column spelled narozendne; the column type is DateTime.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)

        Get

            Return Me._Narozendne

        End Get

        Set

            If Not Me._Narozendne.Equals(value) Then

                Me._Narozendne = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)

        Get

            Return Me._OKPCILOVA

        End Get

        Set

            If Not Me._OKPCILOVA.Equals(value) Then

                Me._OKPCILOVA = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' The five flags from here down each set a lower-case Name. A new flag added without Name
    ''' would be matched by its capitalised property name instead.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktsp", Storage:="_Kontaktsp", DbType:="Bit")>
    Public Property Kontaktsp() As System.Nullable(Of Boolean)

        Get

            Return Me._Kontaktsp

        End Get

        Set

            If Not Me._Kontaktsp.Equals(value) Then

                Me._Kontaktsp = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Bit")>
    Public Property Pravazajmy() As System.Nullable(Of Boolean)

        Get

            Return Me._Pravazajmy

        End Get

        Set

            If Not Me._Pravazajmy.Equals(value) Then

                Me._Pravazajmy = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Bit")>
    Public Property Terapeuticke() As System.Nullable(Of Boolean)

        Get

            Return Me._Terapeuticke

        End Get

        Set

            If Not Me._Terapeuticke.Equals(value) Then

                Me._Terapeuticke = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hlaselekomunikace", Storage:="_Hlaselekomunikace", DbType:="Bit")>
    Public Property Hlaselekomunikace() As System.Nullable(Of Boolean)

        Get

            Return Me._Hlaselekomunikace

        End Get

        Set

            If Not Me._Hlaselekomunikace.Equals(value) Then

                Me._Hlaselekomunikace = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' This is the last flag of the class. Like the others, it can be True, False or Nothing, and
    ''' callers testing it must decide how Nothing is treated.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zachranka", Storage:="_Zachranka", DbType:="Bit")>
    Public Property Zachranka() As System.Nullable(Of Boolean)

        Get

            Return Me._Zachranka

        End Get

        Set

            If Not Me._Zachranka.Equals(value) Then

                Me._Zachranka = value

            End If

        End Set

    End Property

End Class

''' <summary>
''' Row shape that shares its first six columns with SpMPSV20XXTPResult, then has one Pocetdnu count
''' and nine groups of three Int columns. In most groups the names end in terennich, ambulantnich or
''' pobytovych. Every count is a nullable Integer, so a NULL in one member stays Nothing while its
''' siblings hold numbers. For example, summing Hodinterennich = 3, Hodinambulantnich = Nothing and
''' Hodinpobytovych = 2 with + gives Nothing, not 5, because lifted arithmetic propagates Nothing.
''' </summary>
Public Class SpMPSV20XXODLResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Hodinpobytovych As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Private _Navstevambulantnich As System.Nullable(Of Integer)

    Private _Navstevpobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' This group uses an underscore and the endings _terenni, _ambulatni and _pobyt. These fields
    ''' and their Storage strings follow that spelling exactly.
    ''' </summary>
    Private _Mastravu_terenni As System.Nullable(Of Integer)

    Private _Mastravu_ambulatni As System.Nullable(Of Integer)

    Private _Mastravu_pobyt As System.Nullable(Of Integer)

    Private _Beznapeceterennich As System.Nullable(Of Integer)

    Private _Beznapeceambulantnich As System.Nullable(Of Integer)

    Private _Beznapecepobytovych As System.Nullable(Of Integer)

    Private _Hygienaterennich As System.Nullable(Of Integer)

    Private _Hygienaambulantnich As System.Nullable(Of Integer)

    Private _Hygienapobytovych As System.Nullable(Of Integer)

    Private _Kontaktspterennich As System.Nullable(Of Integer)

    Private _Kontaktspambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' This field is spelled without the sp that its two siblings carry. Its Storage string matches
    ''' that spelling.
    ''' </summary>
    Private _Kontaktpobytovych As System.Nullable(Of Integer)

    Private _Vychovneterennich As System.Nullable(Of Integer)

    Private _Vychovneambulantnich As System.Nullable(Of Integer)

    Private _Vychovnepobytovych As System.Nullable(Of Integer)

    Private _Pravazajmyterennich As System.Nullable(Of Integer)

    Private _Pravazajmyambulantnich As System.Nullable(Of Integer)

    Private _Pravazajmypobytovych As System.Nullable(Of Integer)

    Private _Terapeuticketerennich As System.Nullable(Of Integer)

    Private _Terapeutickeambulantnich As System.Nullable(Of Integer)

    Private _Terapeutickepobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' After construction, all 34 properties read Nothing until the row or a caller sets them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)

        Get

            Return Me._ID

        End Get

        Set

            If Not Me._ID.Equals(value) Then

                Me._ID = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String

        Get

            ' Returns the stored reference as is. Nothing is returned when the column was NULL,
            ' and the value is not trimmed to the 36-character declaration.
            Return Me._Prajm

        End Get

        Set

            If String.Equals(Me._Prajm, Value) = False Then

                Me._Prajm = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)

        Get

            Return Me._OSCIS

        End Get

        Set

            If Not Me._OSCIS.Equals(value) Then

                Me._OSCIS = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)

        Get

            Return Me._MUZ

        End Get

        Set

            If Not Me._MUZ.Equals(Value) Then

                Me._MUZ = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)

        Get

            Return Me._Narozendne

        End Get

        Set

            If Not Me._Narozendne.Equals(value) Then

                Me._Narozendne = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)

        Get

            Return Me._OKPCILOVA

        End Get

        Set

            If Not Me._OKPCILOVA.Equals(value) Then

                Me._OKPCILOVA = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' This is the only count in this class that is not part of a three-column group.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get

            Return Me._Pocetdnu

        End Get

        Set

            If Not Me._Pocetdnu.Equals(value) Then

                Me._Pocetdnu = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Opens the first triple. The class has 28 Integer? properties after OKPCILOVA, all mapped as
    ''' Int with a lower-case Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get

            Return Me._Hodinterennich

        End Get

        Set

            ' Stored 0 and new 0 skip the write. Stored 0 and new Nothing differ, so a count can
            ' be cleared back to NULL through this setter.
            If Not Me._Hodinterennich.Equals(value) Then

                Me._Hodinterennich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get

            Return Me._Hodinambulantnich

        End Get

        Set

            If Not Me._Hodinambulantnich.Equals(value) Then

                Me._Hodinambulantnich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get

            Return Me._Hodinpobytovych

        End Get

        Set

            If Not Me._Hodinpobytovych.Equals(value) Then

                Me._Hodinpobytovych = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get

            Return Me._Navstevterennich

        End Get

        Set

            If Not Me._Navstevterennich.Equals(value) Then

                Me._Navstevterennich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get

            Return Me._Navstevambulantnich

        End Get

        Set

            If Not Me._Navstevambulantnich.Equals(value) Then

                Me._Navstevambulantnich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get

            Return Me._Navstevpobytovych

        End Get

        Set

            If Not Me._Navstevpobytovych.Equals(value) Then

                Me._Navstevpobytovych = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' The Name values here must match the actual columns exactly as written. Do not reshape them
    ''' to the other triples' pattern, or the columns will no longer be found.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu_terenni", Storage:="_Mastravu_terenni", DbType:="Int")>
    Public Property Mastravu_terenni() As System.Nullable(Of Integer)
        Get

            Return Me._Mastravu_terenni

        End Get

        Set

            If Not Me._Mastravu_terenni.Equals(value) Then

                Me._Mastravu_terenni = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu_ambulatni", Storage:="_Mastravu_ambulatni", DbType:="Int")>
    Public Property Mastravu_ambulatni() As System.Nullable(Of Integer)
        Get

            Return Me._Mastravu_ambulatni

        End Get

        Set

            If Not Me._Mastravu_ambulatni.Equals(value) Then

                Me._Mastravu_ambulatni = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu_pobyt", Storage:="_Mastravu_pobyt", DbType:="Int")>
    Public Property Mastravu_pobyt() As System.Nullable(Of Integer)
        Get

            Return Me._Mastravu_pobyt

        End Get

        Set

            If Not Me._Mastravu_pobyt.Equals(value) Then

                Me._Mastravu_pobyt = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Each triple holds separate counts for the three suffixes. Nothing in the class adds them, so
    ''' any total is computed by the caller.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceterennich", Storage:="_Beznapeceterennich", DbType:="Int")>
    Public Property Beznapeceterennich() As System.Nullable(Of Integer)
        Get

            Return Me._Beznapeceterennich

        End Get

        Set

            If Not Me._Beznapeceterennich.Equals(value) Then

                Me._Beznapeceterennich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceambulantnich", Storage:="_Beznapeceambulantnich", DbType:="Int")>
    Public Property Beznapeceambulantnich() As System.Nullable(Of Integer)
        Get

            Return Me._Beznapeceambulantnich

        End Get

        Set

            If Not Me._Beznapeceambulantnich.Equals(value) Then

                Me._Beznapeceambulantnich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapecepobytovych", Storage:="_Beznapecepobytovych", DbType:="Int")>
    Public Property Beznapecepobytovych() As System.Nullable(Of Integer)
        Get

            Return Me._Beznapecepobytovych

        End Get

        Set

            If Not Me._Beznapecepobytovych.Equals(value) Then

                Me._Beznapecepobytovych = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")>
    Public Property Hygienaterennich() As System.Nullable(Of Integer)
        Get

            Return Me._Hygienaterennich

        End Get

        Set

            If Not Me._Hygienaterennich.Equals(value) Then

                Me._Hygienaterennich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaambulantnich", Storage:="_Hygienaambulantnich", DbType:="Int")>
    Public Property Hygienaambulantnich() As System.Nullable(Of Integer)
        Get

            Return Me._Hygienaambulantnich

        End Get

        Set

            If Not Me._Hygienaambulantnich.Equals(value) Then

                Me._Hygienaambulantnich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienapobytovych", Storage:="_Hygienapobytovych", DbType:="Int")>
    Public Property Hygienapobytovych() As System.Nullable(Of Integer)
        Get

            Return Me._Hygienapobytovych

        End Get

        Set

            If Not Me._Hygienapobytovych.Equals(value) Then

                Me._Hygienapobytovych = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' The third member of this group is spelled kontaktpobytovych, in both property and Name. A
    ''' lookup built from the kontaktsp pattern of its siblings would not find it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")>
    Public Property Kontaktspterennich() As System.Nullable(Of Integer)
        Get

            Return Me._Kontaktspterennich

        End Get

        Set

            If Not Me._Kontaktspterennich.Equals(value) Then

                Me._Kontaktspterennich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspambulantnich", Storage:="_Kontaktspambulantnich", DbType:="Int")>
    Public Property Kontaktspambulantnich() As System.Nullable(Of Integer)
        Get

            Return Me._Kontaktspambulantnich

        End Get

        Set

            If Not Me._Kontaktspambulantnich.Equals(value) Then

                Me._Kontaktspambulantnich = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Name matches the field spelling kontaktpobytovych. Changing either one alone breaks the
    ''' mapping for this column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Int")>
    Public Property Kontaktpobytovych() As System.Nullable(Of Integer)
        Get

            Return Me._Kontaktpobytovych

        End Get

        Set

            If Not Me._Kontaktpobytovych.Equals(value) Then

                Me._Kontaktpobytovych = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")>
    Public Property Vychovneterennich() As System.Nullable(Of Integer)
        Get

            Return Me._Vychovneterennich

        End Get

        Set

            If Not Me._Vychovneterennich.Equals(value) Then

                Me._Vychovneterennich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneambulantnich", Storage:="_Vychovneambulantnich", DbType:="Int")>
    Public Property Vychovneambulantnich() As System.Nullable(Of Integer)
        Get

            Return Me._Vychovneambulantnich

        End Get

        Set

            If Not Me._Vychovneambulantnich.Equals(value) Then

                Me._Vychovneambulantnich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Int")>
    Public Property Vychovnepobytovych() As System.Nullable(Of Integer)
        Get

            Return Me._Vychovnepobytovych

        End Get

        Set

            If Not Me._Vychovnepobytovych.Equals(value) Then

                Me._Vychovnepobytovych = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' This triple shares its stem with the Pravazajmy flag of SpMPSV20XXTPResult, but here each
    ''' member is an Int count, not a Bit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")>
    Public Property Pravazajmyterennich() As System.Nullable(Of Integer)
        Get

            Return Me._Pravazajmyterennich

        End Get

        Set

            If Not Me._Pravazajmyterennich.Equals(value) Then

                Me._Pravazajmyterennich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyambulantnich", Storage:="_Pravazajmyambulantnich", DbType:="Int")>
    Public Property Pravazajmyambulantnich() As System.Nullable(Of Integer)
        Get

            Return Me._Pravazajmyambulantnich

        End Get

        Set

            If Not Me._Pravazajmyambulantnich.Equals(value) Then

                Me._Pravazajmyambulantnich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Int")>
    Public Property Pravazajmypobytovych() As System.Nullable(Of Integer)
        Get

            Return Me._Pravazajmypobytovych

        End Get

        Set

            If Not Me._Pravazajmypobytovych.Equals(value) Then

                Me._Pravazajmypobytovych = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' The Terapeuticke triple likewise holds Int counts, where SpMPSV20XXTPResult holds a single
    ''' Bit flag of that stem.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")>
    Public Property Terapeuticketerennich() As System.Nullable(Of Integer)
        Get

            Return Me._Terapeuticketerennich

        End Get

        Set

            ' With 4 stored and Nothing assigned, HasValue is true, so Equals compares 4 with
            ' Nothing and returns False. Nothing then replaces 4.
            If Not Me._Terapeuticketerennich.Equals(value) Then

                Me._Terapeuticketerennich = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")>
    Public Property Terapeutickeambulantnich() As System.Nullable(Of Integer)
        Get

            Return Me._Terapeutickeambulantnich

        End Get

        Set

            If Not Me._Terapeutickeambulantnich.Equals(value) Then

                Me._Terapeutickeambulantnich = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' This is the last column of the class. Adding a column needs a new field, a property whose
    ''' Storage string names that field, and a Name wherever the column spelling differs from the
    ''' property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Int")>
    Public Property Terapeutickepobytovych() As System.Nullable(Of Integer)
        Get

            Return Me._Terapeutickepobytovych

        End Get

        Set

            If Not Me._Terapeutickepobytovych.Equals(value) Then

                Me._Terapeutickepobytovych = value

            End If

        End Set

    End Property
End Class
