' Three classes hold single result rows that LINQ to SQL reads from the database, one instance per
' row, with each column exposed as a public property. Each property carries a ColumnAttribute
' giving its database type and, through Storage, the private field it uses. When LINQ to SQL loads
' a row it writes the column straight into that field, so the setters run only when other code
' assigns a property. No state is shared between instances, and the classes call nothing else.
' SpPS9BeginObedV_NEWResult and SpPS9BeginObedV2_NEWResult have identical columns and sizes, while
' SpPS9BeginObedV2Result lacks ENTITA, ENTITA_A_ID and STRAVNIK and has narrower PRAJM, JMENO and
' PRIJMENI columns.
Imports System.Data.Linq.Mapping

''' <summary>
''' The whole state of a row is the private fields below, and each starts as Nothing until the
''' mapper or a caller fills it. An unread or NULL column therefore stays Nothing, not zero or an
''' empty string.
''' </summary>
Public Class SpPS9BeginObedV_NEWResult

    ''' <summary>
    ''' Backing store for DVOJICE. A Nullable(Of Integer) with no value is also what a SQL NULL in
    ''' the Int column produces.
    ''' </summary>
    Private _DVOJICE As Nullable(Of Integer)

    ''' <summary>
    ''' Backing store for ENTITA. Its VarChar(1) mapping allows at most one character in the
    ''' database column.
    ''' </summary>
    Private _ENTITA As String

    Private _ID As Nullable(Of Integer)

    Private _PRAJM As String

    Private _TITUL As String

    Private _OSCIS As Nullable(Of Integer)

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _MESICROK As String

    Private _NEOBEDY As Nullable(Of Integer)

    Private _OBEDY As Nullable(Of Integer)

    Private _MAPLATIT As Nullable(Of Integer)

    Private _BUDEPLATIT As Nullable(Of Integer)

    ''' <summary>
    ''' Money maps to Decimal, so POCET keeps the database's fixed four decimal places exactly
    ''' instead of passing through a binary floating type.
    ''' </summary>
    Private _POCET As Nullable(Of Decimal)

    Private _JMENO As String

    Private _PRIJMENI As String

    Private _CENA As Nullable(Of Decimal)

    Private _PRACOVNIK As Nullable(Of Integer)

    Private _SLOZENKA As Nullable(Of Integer)

    Private _ZPUSOBUHRADY As String

    Private _RODNE As String

    Private _CJEDNACI As String

    ''' <summary>
    ''' The only Byte field in the class: TinyInt values span 0 to 255, and the Nullable wrapper
    ''' adds the NULL case.
    ''' </summary>
    Private _OKRSEK As Nullable(Of Byte)

    Private _OKRSEKID As Nullable(Of Integer)

    Private _NAZEVOKRSKU As String

    Private _IDTRASY As Nullable(Of Integer)

    Private _NAZEVTRASY As String

    ''' <summary>
    ''' The field and property are named Zaplaceno, but the column is zaplaceno, which the Name in
    ''' the property's ColumnAttribute states explicitly.
    ''' </summary>
    Private _Zaplaceno As Nullable(Of Decimal)

    ''' <summary>
    ''' This field and _STRAVNIK exist here and in SpPS9BeginObedV2_NEWResult but have no
    ''' counterpart in SpPS9BeginObedV2Result.
    ''' </summary>
    Private _ENTITA_A_ID As String

    Private _STRAVNIK As String

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create one instance per result row
    ''' before filling its fields. This one does no setup beyond the base Object constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage names _DVOJICE, so loading a row writes the column into the field and bypasses the
    ''' setter below. DbType Int is a signed 32-bit value, which matches Nullable(Of Integer).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Int")> _
    Public Property DVOJICE() As Nullable(Of Integer)
        Get
            Return Me._DVOJICE
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Both-empty case: when the field has no value and the incoming value has none either,
            ' the setter returns without writing.
            If (Me._DVOJICE Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                ' Nullable.Equals compares the stored number with the boxed argument. A stored 7
                ' and an incoming 7 give True and the setter exits. An incoming Nothing gives
                ' False, so clearing a set value still reaches the assignment.
                If Me._DVOJICE.Equals(value) Then
                    Return
                End If
            End If
            ' Reached only on a real change, such as Nothing to 3, 3 to 4 or 3 to Nothing. No
            ' change event is raised anywhere in the class, so this write is the setter's whole
            ' effect.
            Me._DVOJICE = value
        End Set
    End Property

    ''' <summary>
    ''' ENTITA is a VarChar(1) string column, and SpPS9BeginObedV2Result has no such property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA", DbType:="VarChar(1)")> _
    Public Property ENTITA() As String
        Get
            Return Me._ENTITA
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal and case-sensitive and accepts Nothing on either
            ' side. Nothing against Nothing counts as equal and skips the write. Nothing against
            ' "", or "a" against "A", counts as different and stores the new value.
            If (String.Equals(Me._ENTITA, value) = False) Then
                Me._ENTITA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ID is an Int column like DVOJICE, and its setter makes the same three-way choice: both
    ''' empty, equal values, or a real change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                ' A stored 0 is a value, not emptiness. Assigning Nothing over 0 fails Equals and
                ' overwrites, so 0 and NULL stay distinct.
                If Me._ID.Equals(value) Then
                    Return
                End If
            End If
            Me._ID = value
        End Set
    End Property

    ''' <summary>
    ''' PRAJM is NVarChar(101) here but NVarChar(36) in SpPS9BeginObedV2Result. The length is
    ''' mapping metadata only: the setter neither truncates nor rejects a longer string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(101)")> _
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
    ''' TITUL is Unicode NVarChar(10). As with every string property here, NULL arrives as Nothing,
    ''' not as an empty string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")> _
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OSCIS follows the nullable-integer setter pattern, so assigning the value it already holds
    ''' leaves the instance untouched.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OSCIS.Equals(value) Then
                    Return
                End If
            End If
            Me._OSCIS = value
        End Set
    End Property

    ''' <summary>
    ''' ULICE, PSC and MESTO have the same NVarChar sizes (40, 5 and 50) in all three classes. Their
    ''' maximum database lengths are therefore the same whichever class a row comes from.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")> _
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(5) keeps PSC as text, so a value such as "01234" keeps its leading zero, which an
    ''' integer type would drop.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")> _
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")> _
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' MESICROK is VarChar(4), a string of at most four characters in the column. The class does
    ''' not parse or check its content.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")> _
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESICROK, value) = False) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NEOBEDY and OBEDY are separate Int columns. The class neither relates nor sums them and only
    ''' carries what the query returned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Int")> _
    Public Property NEOBEDY() As Nullable(Of Integer)
        Get
            Return Me._NEOBEDY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._NEOBEDY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._NEOBEDY.Equals(value) Then
                    Return
                End If
            End If
            Me._NEOBEDY = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Int")> _
    Public Property OBEDY() As Nullable(Of Integer)
        Get
            Return Me._OBEDY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OBEDY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OBEDY.Equals(value) Then
                    Return
                End If
            End If
            Me._OBEDY = value
        End Set
    End Property

    ''' <summary>
    ''' MAPLATIT is an Int, so any value outside the Integer range of -2,147,483,648 to
    ''' 2,147,483,647 cannot reach it from the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPLATIT", DbType:="Int")> _
    Public Property MAPLATIT() As Nullable(Of Integer)
        Get
            Return Me._MAPLATIT
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._MAPLATIT Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._MAPLATIT.Equals(value) Then
                    Return
                End If
            End If
            Me._MAPLATIT = value
        End Set
    End Property

    ''' <summary>
    ''' BUDEPLATIT repeats the nullable-integer guard: an assignment of Nothing while the field is
    ''' already empty is skipped.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Int")> _
    Public Property BUDEPLATIT() As Nullable(Of Integer)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._BUDEPLATIT Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._BUDEPLATIT.Equals(value) Then
                    Return
                End If
            End If
            Me._BUDEPLATIT = value
        End Set
    End Property

    ''' <summary>
    ''' POCET is Money, unlike its Int neighbours, so it is a Decimal here and can hold a fraction
    ''' such as 2.5.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")> _
    Public Property POCET() As Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._POCET Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                ' Decimal equality ignores scale. With 1.50 stored, assigning 1.5 compares equal
                ' and returns early, so the field keeps 1.50 with its two-digit scale.
                If Me._POCET.Equals(value) Then
                    Return
                End If
            End If
            Me._POCET = value
        End Set
    End Property

    ''' <summary>
    ''' JMENO and PRIJMENI are NVarChar(50) here and in SpPS9BeginObedV2_NEWResult, but only 15 and
    ''' 20 in SpPS9BeginObedV2Result.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(50)")> _
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(50)")> _
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CENA is Money and arrives as a Decimal with up to four decimal places. A NULL price stays
    ''' Nothing instead of becoming 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")> _
    Public Property CENA() As Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._CENA Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                ' Decimal comparison is numeric, so 10.0000 and 10 count as equal here and the
                ' write is skipped.
                If Me._CENA.Equals(value) Then
                    Return
                End If
            End If
            Me._CENA = value
        End Set
    End Property

    ''' <summary>
    ''' PRACOVNIK is an Int column handled exactly like ID: only a differing value, including a
    ''' change to or from Nothing, is written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")> _
    Public Property PRACOVNIK() As Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._PRACOVNIK Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._PRACOVNIK.Equals(value) Then
                    Return
                End If
            End If
            Me._PRACOVNIK = value
        End Set
    End Property

    ''' <summary>
    ''' SLOZENKA is another nullable Int. An empty field accepts any incoming value that has one.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")> _
    Public Property SLOZENKA() As Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._SLOZENKA Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._SLOZENKA.Equals(value) Then
                    Return
                End If
            End If
            Me._SLOZENKA = value
        End Set
    End Property

    ''' <summary>
    ''' ZPUSOBUHRADY is NVarChar(25) text. Because the setter's comparison is case-sensitive, a
    ''' value that differs only in letter case is still written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")> _
    Public Property ZPUSOBUHRADY() As String
        Get
            Return Me._ZPUSOBUHRADY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZPUSOBUHRADY, value) = False) Then
                Me._ZPUSOBUHRADY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' RODNE is NVarChar(13) text, kept verbatim without any format check in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")> _
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CJEDNACI, like ENTITA, is VarChar(1): a non-Unicode column of at most one character.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(1)")> _
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OKRSEK is the only TinyInt column, read as Nullable(Of Byte) with a range of 0 to 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="TinyInt")> _
    Public Property OKRSEK() As Nullable(Of Byte)
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ' This setter makes a single Nullable.Equals call instead of the two-branch test used
            ' elsewhere. Equals already returns True when both sides are empty, so the outcome is
            ' the same: Nothing over Nothing, or 4 over 4, skips the write, and anything else
            ' assigns.
            If Me._OKRSEK.Equals(value) = False Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OKRSEKID is an Int beside the Byte OKRSEK, so the two properties accept different value
    ''' ranges.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEKID", DbType:="Int")> _
    Public Property OKRSEKID() As Nullable(Of Integer)
        Get
            Return Me._OKRSEKID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OKRSEKID Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OKRSEKID.Equals(value) Then
                    Return
                End If
            End If
            Me._OKRSEKID = value
        End Set
    End Property

    ''' <summary>
    ''' NAZEVOKRSKU is NVarChar(25), the same size as ZPUSOBUHRADY, and is compared ordinally in its
    ''' setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")> _
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' IDTRASY is a nullable Int. A row without that value leaves it Nothing rather than 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")> _
    Public Property IDTRASY() As Nullable(Of Integer)
        Get
            Return Me._IDTRASY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._IDTRASY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._IDTRASY.Equals(value) Then
                    Return
                End If
            End If
            Me._IDTRASY = value
        End Set
    End Property

    ''' <summary>
    ''' NAZEVTRASY is NVarChar(34) in all three classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(34)")> _
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEVTRASY, value) = False) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name:="zaplaceno" gives the column name explicitly. The other properties omit Name, so their
    ''' column name is taken from the member name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaplaceno", Storage:="_Zaplaceno", DbType:="Money")> _
    Public Property Zaplaceno() As Nullable(Of Decimal)
        Get
            Return Me._Zaplaceno
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Zaplaceno uses the same Money pattern as CENA: an empty field accepts any non-empty
            ' value, and an empty incoming value is skipped only when the field is empty too.
            If (Me._Zaplaceno Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._Zaplaceno.Equals(value) Then
                    Return
                End If
            End If
            Me._Zaplaceno = value
        End Set
    End Property

    ''' <summary>
    ''' ENTITA_A_ID is a VarChar(31) column. The class does not build it from ENTITA and ID; it
    ''' stores whatever string the query returns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA_A_ID", DbType:="VarChar(31)")> _
    Public Property ENTITA_A_ID() As String
        Get
            Return Me._ENTITA_A_ID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ENTITA_A_ID, value) = False) Then
                Me._ENTITA_A_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STRAVNIK is VarChar(9) and, like ENTITA_A_ID, is absent from SpPS9BeginObedV2Result.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIK", DbType:="VarChar(9)")> _
    Public Property STRAVNIK() As String
        Get
            Return Me._STRAVNIK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STRAVNIK, value) = False) Then
                Me._STRAVNIK = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' This class has the same row layout minus ENTITA, ENTITA_A_ID and STRAVNIK, and it declares
''' shorter PRAJM, JMENO and PRIJMENI columns. Its setters use the same write-only-on-change guards.
''' </summary>
Public Class SpPS9BeginObedV2Result

    Private _DVOJICE As Nullable(Of Integer)

    Private _ID As Nullable(Of Integer)

    ''' <summary>
    ''' Backs PRAJM, whose mapping below is NVarChar(36) instead of the 101 used in the other two
    ''' classes.
    ''' </summary>
    Private _PRAJM As String

    Private _TITUL As String

    Private _OSCIS As Nullable(Of Integer)

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _MESICROK As String

    Private _NEOBEDY As Nullable(Of Integer)

    Private _OBEDY As Nullable(Of Integer)

    Private _MAPLATIT As Nullable(Of Integer)

    Private _BUDEPLATIT As Nullable(Of Integer)

    Private _POCET As Nullable(Of Decimal)

    ''' <summary>
    ''' Backs JMENO, declared NVarChar(15) in this class.
    ''' </summary>
    Private _JMENO As String

    ''' <summary>
    ''' Backs PRIJMENI, declared NVarChar(20) in this class.
    ''' </summary>
    Private _PRIJMENI As String

    Private _CENA As Nullable(Of Decimal)

    Private _PRACOVNIK As Nullable(Of Integer)

    Private _SLOZENKA As Nullable(Of Integer)

    Private _ZPUSOBUHRADY As String

    Private _RODNE As String

    Private _CJEDNACI As String

    Private _OKRSEK As Nullable(Of Byte)

    Private _OKRSEKID As Nullable(Of Integer)

    Private _NAZEVOKRSKU As String

    Private _IDTRASY As Nullable(Of Integer)

    Private _NAZEVTRASY As String

    Private _Zaplaceno As Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless so LINQ to SQL can create an empty instance for each row and then fill the
    ''' fields named in Storage.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' As in the other classes, Storage points the mapper at _DVOJICE, so materialising a row does
    ''' not pass through this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Int")> _
    Public Property DVOJICE() As Nullable(Of Integer)
        Get
            Return Me._DVOJICE
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' When the field and the incoming value are both empty there is nothing to store, so
            ' the setter exits.
            If (Me._DVOJICE Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                ' A stored value compared with an incoming Nothing is unequal, so execution falls
                ' through and clears the field.
                If Me._DVOJICE.Equals(value) Then
                    Return
                End If
            End If
            Me._DVOJICE = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._ID.Equals(value) Then
                    Return
                End If
            End If
            Me._ID = value
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) is the narrowest PRAJM mapping among the three classes. The setter stores any
    ''' string as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")> _
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OSCIS.Equals(value) Then
                    Return
                End If
            End If
            Me._OSCIS = value
        End Set
    End Property

    ''' <summary>
    ''' ULICE keeps the NVarChar(40) size it has in the other classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")> _
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")> _
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")> _
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' MESICROK is VarChar(4) in this class too, so its values are interchangeable with the other
    ''' two classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")> _
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESICROK, value) = False) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Int")> _
    Public Property NEOBEDY() As Nullable(Of Integer)
        Get
            Return Me._NEOBEDY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._NEOBEDY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._NEOBEDY.Equals(value) Then
                    Return
                End If
            End If
            Me._NEOBEDY = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Int")> _
    Public Property OBEDY() As Nullable(Of Integer)
        Get
            Return Me._OBEDY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OBEDY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OBEDY.Equals(value) Then
                    Return
                End If
            End If
            Me._OBEDY = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPLATIT", DbType:="Int")> _
    Public Property MAPLATIT() As Nullable(Of Integer)
        Get
            Return Me._MAPLATIT
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._MAPLATIT Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._MAPLATIT.Equals(value) Then
                    Return
                End If
            End If
            Me._MAPLATIT = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Int")> _
    Public Property BUDEPLATIT() As Nullable(Of Integer)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._BUDEPLATIT Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._BUDEPLATIT.Equals(value) Then
                    Return
                End If
            End If
            Me._BUDEPLATIT = value
        End Set
    End Property

    ''' <summary>
    ''' POCET is Money here as well. Assigning 3.0 over a stored 3 is treated as no change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")> _
    Public Property POCET() As Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._POCET Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._POCET.Equals(value) Then
                    Return
                End If
            End If
            Me._POCET = value
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(15) here versus 50 elsewhere. A 20-character name assigned in code is still stored
    ''' in full, since the setter only compares and never trims.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")> _
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PRIJMENI is NVarChar(20) here versus 50 elsewhere. Like JMENO, the limit lives only in the
    ''' mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")> _
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CENA arrives as a Decimal from the Money column, and NULL stays Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")> _
    Public Property CENA() As Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._CENA Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._CENA.Equals(value) Then
                    Return
                End If
            End If
            Me._CENA = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")> _
    Public Property PRACOVNIK() As Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._PRACOVNIK Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._PRACOVNIK.Equals(value) Then
                    Return
                End If
            End If
            Me._PRACOVNIK = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")> _
    Public Property SLOZENKA() As Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._SLOZENKA Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._SLOZENKA.Equals(value) Then
                    Return
                End If
            End If
            Me._SLOZENKA = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")> _
    Public Property ZPUSOBUHRADY() As String
        Get
            Return Me._ZPUSOBUHRADY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZPUSOBUHRADY, value) = False) Then
                Me._ZPUSOBUHRADY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")> _
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(1)")> _
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OKRSEK is the TinyInt column again, so values run from 0 to 255 plus Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="TinyInt")> _
    Public Property OKRSEK() As Nullable(Of Byte)
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ' A single Equals call covers all cases here too: two empty values are equal, and an
            ' empty versus a set value is not.
            If Me._OKRSEK.Equals(value) = False Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEKID", DbType:="Int")> _
    Public Property OKRSEKID() As Nullable(Of Integer)
        Get
            Return Me._OKRSEKID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OKRSEKID Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OKRSEKID.Equals(value) Then
                    Return
                End If
            End If
            Me._OKRSEKID = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")> _
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")> _
    Public Property IDTRASY() As Nullable(Of Integer)
        Get
            Return Me._IDTRASY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._IDTRASY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._IDTRASY.Equals(value) Then
                    Return
                End If
            End If
            Me._IDTRASY = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(34)")> _
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEVTRASY, value) = False) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The explicit Name maps the lowercase zaplaceno column onto this property, just as in the
    ''' other two classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaplaceno", Storage:="_Zaplaceno", DbType:="Money")> _
    Public Property Zaplaceno() As Nullable(Of Decimal)
        Get
            Return Me._Zaplaceno
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' An incoming Nothing is skipped only when the field is already empty. Over a stored
            ' amount such as 120.50 it clears the field.
            If (Me._Zaplaceno Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._Zaplaceno.Equals(value) Then
                    Return
                End If
            End If
            Me._Zaplaceno = value
        End Set
    End Property
End Class

''' <summary>
''' This class matches SpPS9BeginObedV_NEWResult column for column, with the same names, DbTypes and
''' sizes, so values can be copied between the two property by property without conversion.
''' </summary>
Public Class SpPS9BeginObedV2_NEWResult

    Private _DVOJICE As Nullable(Of Integer)

    ''' <summary>
    ''' Backs ENTITA, a VarChar(1) column that SpPS9BeginObedV2Result does not have.
    ''' </summary>
    Private _ENTITA As String

    Private _ID As Nullable(Of Integer)

    Private _PRAJM As String

    Private _TITUL As String

    Private _OSCIS As Nullable(Of Integer)

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _MESICROK As String

    Private _NEOBEDY As Nullable(Of Integer)

    Private _OBEDY As Nullable(Of Integer)

    Private _MAPLATIT As Nullable(Of Integer)

    Private _BUDEPLATIT As Nullable(Of Integer)

    Private _POCET As Nullable(Of Decimal)

    Private _JMENO As String

    Private _PRIJMENI As String

    Private _CENA As Nullable(Of Decimal)

    Private _PRACOVNIK As Nullable(Of Integer)

    Private _SLOZENKA As Nullable(Of Integer)

    Private _ZPUSOBUHRADY As String

    Private _RODNE As String

    Private _CJEDNACI As String

    Private _OKRSEK As Nullable(Of Byte)

    Private _OKRSEKID As Nullable(Of Integer)

    Private _NAZEVOKRSKU As String

    Private _IDTRASY As Nullable(Of Integer)

    Private _NAZEVTRASY As String

    Private _Zaplaceno As Nullable(Of Decimal)

    ''' <summary>
    ''' Backs ENTITA_A_ID, a VarChar(31) string kept independently of _ENTITA and _ID.
    ''' </summary>
    Private _ENTITA_A_ID As String

    ''' <summary>
    ''' Backs STRAVNIK, a VarChar(9) string.
    ''' </summary>
    Private _STRAVNIK As String

    ''' <summary>
    ''' LINQ to SQL creates instances through this parameterless constructor, one per row, and then
    ''' fills the storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage makes row loading write _DVOJICE directly. Only code that assigns DVOJICE runs the
    ''' setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Int")> _
    Public Property DVOJICE() As Nullable(Of Integer)
        Get
            Return Me._DVOJICE
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Both-empty check: Nothing assigned over Nothing is skipped.
            If (Me._DVOJICE Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                ' Equal stored and incoming numbers, such as 12 and 12, end the setter before the
                ' write.
                If Me._DVOJICE.Equals(value) Then
                    Return
                End If
            End If
            ' Reached for a real change only, for example Nothing to 12 or 12 to Nothing.
            Me._DVOJICE = value
        End Set
    End Property

    ''' <summary>
    ''' ENTITA has the same VarChar(1) mapping as in SpPS9BeginObedV_NEWResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA", DbType:="VarChar(1)")> _
    Public Property ENTITA() As String
        Get
            Return Me._ENTITA
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison: "x" and "X" differ, so the new value is stored, while Nothing
            ' over Nothing is skipped.
            If (String.Equals(Me._ENTITA, value) = False) Then
                Me._ENTITA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ID is an Int, so its range is that of Integer, with Nothing standing for NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                ' A stored 0 is not empty: assigning Nothing over 0 fails Equals and overwrites.
                If Me._ID.Equals(value) Then
                    Return
                End If
            End If
            Me._ID = value
        End Set
    End Property

    ''' <summary>
    ''' PRAJM is NVarChar(101), as in SpPS9BeginObedV_NEWResult and unlike the 36 in
    ''' SpPS9BeginObedV2Result.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(101)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")> _
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OSCIS.Equals(value) Then
                    Return
                End If
            End If
            Me._OSCIS = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")> _
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")> _
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")> _
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")> _
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESICROK, value) = False) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Int")> _
    Public Property NEOBEDY() As Nullable(Of Integer)
        Get
            Return Me._NEOBEDY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._NEOBEDY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._NEOBEDY.Equals(value) Then
                    Return
                End If
            End If
            Me._NEOBEDY = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Int")> _
    Public Property OBEDY() As Nullable(Of Integer)
        Get
            Return Me._OBEDY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OBEDY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OBEDY.Equals(value) Then
                    Return
                End If
            End If
            Me._OBEDY = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPLATIT", DbType:="Int")> _
    Public Property MAPLATIT() As Nullable(Of Integer)
        Get
            Return Me._MAPLATIT
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._MAPLATIT Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._MAPLATIT.Equals(value) Then
                    Return
                End If
            End If
            Me._MAPLATIT = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Int")> _
    Public Property BUDEPLATIT() As Nullable(Of Integer)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._BUDEPLATIT Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._BUDEPLATIT.Equals(value) Then
                    Return
                End If
            End If
            Me._BUDEPLATIT = value
        End Set
    End Property

    ''' <summary>
    ''' POCET is Money, so it is a Decimal that can hold fractions.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")> _
    Public Property POCET() As Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._POCET Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                ' Decimal equality ignores trailing zeros: 2.50 stored and 2.5 assigned compare
                ' equal, and the stored 2.50 is kept.
                If Me._POCET.Equals(value) Then
                    Return
                End If
            End If
            Me._POCET = value
        End Set
    End Property

    ''' <summary>
    ''' JMENO and PRIJMENI are NVarChar(50) here, matching SpPS9BeginObedV_NEWResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(50)")> _
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(50)")> _
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CENA is a Money value carried as a nullable Decimal, with NULL left as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")> _
    Public Property CENA() As Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._CENA Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._CENA.Equals(value) Then
                    Return
                End If
            End If
            Me._CENA = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")> _
    Public Property PRACOVNIK() As Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._PRACOVNIK Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._PRACOVNIK.Equals(value) Then
                    Return
                End If
            End If
            Me._PRACOVNIK = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")> _
    Public Property SLOZENKA() As Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._SLOZENKA Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._SLOZENKA.Equals(value) Then
                    Return
                End If
            End If
            Me._SLOZENKA = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")> _
    Public Property ZPUSOBUHRADY() As String
        Get
            Return Me._ZPUSOBUHRADY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZPUSOBUHRADY, value) = False) Then
                Me._ZPUSOBUHRADY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")> _
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(1)")> _
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OKRSEK is a TinyInt read into Nullable(Of Byte), so values run from 0 to 255 or Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="TinyInt")> _
    Public Property OKRSEK() As Nullable(Of Byte)
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ' One Nullable.Equals call decides here. It is True for two empty values or equal
            ' bytes, and False otherwise, which triggers the assignment.
            If Me._OKRSEK.Equals(value) = False Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEKID", DbType:="Int")> _
    Public Property OKRSEKID() As Nullable(Of Integer)
        Get
            Return Me._OKRSEKID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OKRSEKID Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._OKRSEKID.Equals(value) Then
                    Return
                End If
            End If
            Me._OKRSEKID = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")> _
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")> _
    Public Property IDTRASY() As Nullable(Of Integer)
        Get
            Return Me._IDTRASY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._IDTRASY Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._IDTRASY.Equals(value) Then
                    Return
                End If
            End If
            Me._IDTRASY = value
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(34)")> _
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEVTRASY, value) = False) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name:="zaplaceno" supplies the column name, which differs in case from the property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaplaceno", Storage:="_Zaplaceno", DbType:="Money")> _
    Public Property Zaplaceno() As Nullable(Of Decimal)
        Get
            Return Me._Zaplaceno
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' The Money guard: an empty field accepts any value, and an empty incoming value is
            ' skipped only when the field is empty too.
            If (Me._Zaplaceno Is Nothing) Then
                If (value Is Nothing) Then
                    Return
                End If
            Else
                If Me._Zaplaceno.Equals(value) Then
                    Return
                End If
            End If
            Me._Zaplaceno = value
        End Set
    End Property

    ''' <summary>
    ''' ENTITA_A_ID is VarChar(31) and is stored exactly as returned, with no link kept to ENTITA or
    ''' ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA_A_ID", DbType:="VarChar(31)")> _
    Public Property ENTITA_A_ID() As String
        Get
            Return Me._ENTITA_A_ID
        End Get
        Set(ByVal value As String)
            ' The comparison is case-sensitive and null-safe, so only a different string, or a
            ' change to or from Nothing, is written.
            If (String.Equals(Me._ENTITA_A_ID, value) = False) Then
                Me._ENTITA_A_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STRAVNIK is a VarChar(9) column that SpPS9BeginObedV2Result does not have.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIK", DbType:="VarChar(9)")> _
    Public Property STRAVNIK() As String
        Get
            Return Me._STRAVNIK
        End Get
        Set(ByVal value As String)
            ' The write happens only when String.Equals reports a difference. Assigning the same
            ' text again leaves the field untouched.
            If (String.Equals(Me._STRAVNIK, value) = False) Then
                Me._STRAVNIK = value
            End If
        End Set
    End Property
End Class
