' Holds one row of a LINQ to SQL result. The row has an ID, two NVarChar text columns and seven
' numbered groups, each with three slots named RANO, POLEDNE and VECER. Every slot has three
' columns: a one-character code (DENn_*), a text value of up to 20 characters (PRACOVNIKn_*) and a
' nullable integer (POCETn_*). That makes 63 group columns, plus ID, PRAJM and ADRESA. LINQ to SQL
' builds the object through the parameterless constructor and writes each mapped value straight
' into the private field that the Column attribute's Storage names. The 21 unmapped DENn_*_TEXT
' properties read those code fields each time they are asked and pass them through DenText.
' DenText swaps three known codes for fixed words and returns any other value unchanged.
Imports System.Data.Linq.Mapping

''' <summary>
''' Has no Table attribute and raises no change events, so an instance is a plain holder. Nothing in
''' this class tracks edits, and setting a mapped property only changes the in-memory field.
''' </summary>
Public Class SpSeznamPlanKlientuCastiDneResult

    ''' <summary>
    ''' Nullable because the Int column can be NULL; such a row keeps this field at Nothing rather
    ''' than 0.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    ''' <summary>
    ''' Filled from an NVarChar(36) column; a NULL leaves the field Nothing.
    ''' </summary>
    Private _PRAJM As String
    Private _ADRESA As String
    ''' <summary>
    ''' The DENn_* fields hold the VarChar(1) codes that DenText turns into text. A one-character
    ''' column cannot carry longer values, but DenText would still hand any such value back as it
    ''' is.
    ''' </summary>
    Private _DEN1_RANO As String
    Private _DEN1_POLEDNE As String
    Private _DEN1_VECER As String
    ''' <summary>
    ''' The PRACOVNIKn_* fields hold up to 20 characters each and have no derived text property, so
    ''' a consumer gets them exactly as read.
    ''' </summary>
    Private _PRACOVNIK1_RANO As String
    Private _PRACOVNIK1_POLEDNE As String
    Private _PRACOVNIK1_VECER As String
    ''' <summary>
    ''' The POCETn_* fields are nullable so that a NULL stays distinct from a real 0.
    ''' </summary>
    Private _POCET1_RANO As System.Nullable(Of Integer)
    Private _POCET1_POLEDNE As System.Nullable(Of Integer)
    Private _POCET1_VECER As System.Nullable(Of Integer)
    ''' <summary>
    ''' Group 2 repeats group 1's layout: three codes, three 20-character values and three nullable
    ''' integers, in RANO, POLEDNE, VECER order.
    ''' </summary>
    Private _DEN2_RANO As String
    Private _DEN2_POLEDNE As String
    Private _DEN2_VECER As String
    Private _PRACOVNIK2_RANO As String
    Private _PRACOVNIK2_POLEDNE As String
    Private _PRACOVNIK2_VECER As String
    Private _POCET2_RANO As System.Nullable(Of Integer)
    Private _POCET2_POLEDNE As System.Nullable(Of Integer)
    Private _POCET2_VECER As System.Nullable(Of Integer)
    ''' <summary>
    ''' Group 3, same layout and order as group 1.
    ''' </summary>
    Private _DEN3_RANO As String
    Private _DEN3_POLEDNE As String
    Private _DEN3_VECER As String
    Private _PRACOVNIK3_RANO As String
    Private _PRACOVNIK3_POLEDNE As String
    Private _PRACOVNIK3_VECER As String
    Private _POCET3_RANO As System.Nullable(Of Integer)
    Private _POCET3_POLEDNE As System.Nullable(Of Integer)
    Private _POCET3_VECER As System.Nullable(Of Integer)
    ''' <summary>
    ''' Group 4, same layout; its codes feed the DEN4_*_TEXT properties.
    ''' </summary>
    Private _DEN4_RANO As String
    Private _DEN4_POLEDNE As String
    Private _DEN4_VECER As String
    Private _PRACOVNIK4_RANO As String
    Private _PRACOVNIK4_POLEDNE As String
    Private _PRACOVNIK4_VECER As String
    Private _POCET4_RANO As System.Nullable(Of Integer)
    Private _POCET4_POLEDNE As System.Nullable(Of Integer)
    Private _POCET4_VECER As System.Nullable(Of Integer)
    ''' <summary>
    ''' Group 5, same layout.
    ''' </summary>
    Private _DEN5_RANO As String
    Private _DEN5_POLEDNE As String
    Private _DEN5_VECER As String
    Private _PRACOVNIK5_RANO As String
    Private _PRACOVNIK5_POLEDNE As String
    Private _PRACOVNIK5_VECER As String
    Private _POCET5_RANO As System.Nullable(Of Integer)
    Private _POCET5_POLEDNE As System.Nullable(Of Integer)
    Private _POCET5_VECER As System.Nullable(Of Integer)
    ''' <summary>
    ''' Group 6, same layout.
    ''' </summary>
    Private _DEN6_RANO As String
    Private _DEN6_POLEDNE As String
    Private _DEN6_VECER As String
    Private _PRACOVNIK6_RANO As String
    Private _PRACOVNIK6_POLEDNE As String
    Private _PRACOVNIK6_VECER As String
    Private _POCET6_RANO As System.Nullable(Of Integer)
    Private _POCET6_POLEDNE As System.Nullable(Of Integer)
    Private _POCET6_VECER As System.Nullable(Of Integer)
    ''' <summary>
    ''' Group 7 is the last group; no group numbered above 7 exists in this class.
    ''' </summary>
    Private _DEN7_RANO As String
    Private _DEN7_POLEDNE As String
    Private _DEN7_VECER As String
    Private _PRACOVNIK7_RANO As String
    Private _PRACOVNIK7_POLEDNE As String
    Private _PRACOVNIK7_VECER As String
    Private _POCET7_RANO As System.Nullable(Of Integer)
    Private _POCET7_POLEDNE As System.Nullable(Of Integer)
    Private _POCET7_VECER As System.Nullable(Of Integer)

    ''' <summary>
    ''' Computed on every read from DEN1_RANO, so it cannot go stale after that property changes.
    ''' The setter body is empty: assigning "Y" here leaves DEN1_RANO and every later read
    ''' unchanged. To change what this returns, set DEN1_RANO. It has no Column attribute, so LINQ
    ''' to SQL neither fills nor reads it.
    ''' </summary>
    Public Property DEN1_RANO_TEXT As String
        Get
            ' With DEN1_RANO = "G" this returns "Splněno"; with DEN1_RANO = Nothing it returns
            ' Nothing.
            Return DenText(Me.DEN1_RANO)
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Same read-through pattern for the POLEDNE slot of group 1; an assignment is dropped.
    ''' </summary>
    Public Property DEN1_POLEDNE_TEXT As String
        Get
            Return DenText(Me.DEN1_POLEDNE)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' VECER slot of group 1; an unrecognised code such as "X" comes back as "X".
    ''' </summary>
    Public Property DEN1_VECER_TEXT As String
        Get
            Return DenText(Me.DEN1_VECER)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 2, RANO slot; the value follows DEN2_RANO on each read.
    ''' </summary>
    Public Property DEN2_RANO_TEXT As String
        Get
            Return DenText(Me.DEN2_RANO)
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Group 2, POLEDNE slot; writing here does not touch DEN2_POLEDNE.
    ''' </summary>
    Public Property DEN2_POLEDNE_TEXT As String
        Get
            Return DenText(Me.DEN2_POLEDNE)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 2, VECER slot, derived from DEN2_VECER.
    ''' </summary>
    Public Property DEN2_VECER_TEXT As String
        Get
            Return DenText(Me.DEN2_VECER)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 3, RANO slot; "R" in DEN3_RANO reads back as "Nezaplánován".
    ''' </summary>
    Public Property DEN3_RANO_TEXT As String
        Get
            Return DenText(Me.DEN3_RANO)
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Group 3, POLEDNE slot, derived from DEN3_POLEDNE.
    ''' </summary>
    Public Property DEN3_POLEDNE_TEXT As String
        Get
            Return DenText(Me.DEN3_POLEDNE)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 3, VECER slot; "G" in DEN3_VECER gives "Splněno".
    ''' </summary>
    Public Property DEN3_VECER_TEXT As String
        Get
            Return DenText(Me.DEN3_VECER)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 4, RANO slot, derived from DEN4_RANO.
    ''' </summary>
    Public Property DEN4_RANO_TEXT As String
        Get
            Return DenText(Me.DEN4_RANO)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 4, POLEDNE slot; a NULL code reads back as Nothing.
    ''' </summary>
    Public Property DEN4_POLEDNE_TEXT As String
        Get
            Return DenText(Me.DEN4_POLEDNE)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 4, VECER slot, derived from DEN4_VECER.
    ''' </summary>
    Public Property DEN4_VECER_TEXT As String
        Get
            Return DenText(Me.DEN4_VECER)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 5, RANO slot; "Y" in DEN5_RANO reads back as "Zaplánován".
    ''' </summary>
    Public Property DEN5_RANO_TEXT As String
        Get
            Return DenText(Me.DEN5_RANO)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 5, POLEDNE slot, derived from DEN5_POLEDNE.
    ''' </summary>
    Public Property DEN5_POLEDNE_TEXT As String
        Get
            Return DenText(Me.DEN5_POLEDNE)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 5, VECER slot, derived from DEN5_VECER.
    ''' </summary>
    Public Property DEN5_VECER_TEXT As String
        Get
            Return DenText(Me.DEN5_VECER)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 6, RANO slot; assignments are discarded like the others.
    ''' </summary>
    Public Property DEN6_RANO_TEXT As String
        Get
            Return DenText(Me.DEN6_RANO)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 6, POLEDNE slot, derived from DEN6_POLEDNE.
    ''' </summary>
    Public Property DEN6_POLEDNE_TEXT As String
        Get
            Return DenText(Me.DEN6_POLEDNE)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 6, VECER slot, derived from DEN6_VECER.
    ''' </summary>
    Public Property DEN6_VECER_TEXT As String
        Get
            Return DenText(Me.DEN6_VECER)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 7, RANO slot, derived from DEN7_RANO.
    ''' </summary>
    Public Property DEN7_RANO_TEXT As String
        Get
            Return DenText(Me.DEN7_RANO)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 7, POLEDNE slot, derived from DEN7_POLEDNE.
    ''' </summary>
    Public Property DEN7_POLEDNE_TEXT As String
        Get
            Return DenText(Me.DEN7_POLEDNE)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Group 7, VECER slot: the last of the 21 derived text properties, one for each code field.
    ''' </summary>
    Public Property DEN7_VECER_TEXT As String
        Get
            Return DenText(Me.DEN7_VECER)
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Maps one code to display text by matching it against exactly three values and otherwise
    ''' echoing the input. The result is therefore one of three fixed strings, the original code, or
    ''' Nothing. Declared with no As clause, it returns Object, which each *_TEXT getter converts to
    ''' String on return.
    ''' </summary>
    Private Function DenText(value As String)

        ' Select Case compares using the = operator under the project's Option Compare setting.
        ' With a Nothing value, no Case matches, because Nothing equals only an empty string, and
        ' Case Else returns Nothing.
        Select Case value

            ' Example: DEN3_VECER = "G" makes DEN3_VECER_TEXT return "Splněno".
            Case "G"

                Return "Splněno"

            ' A "Y" code yields "Zaplánován".
            Case "Y"

                Return "Zaplánován"

            ' An "R" code yields "Nezaplánován". The three Cases are disjoint, so their order does
            ' not change any result.
            Case "R"

                Return "Nezaplánován"

            ' Any other code, an empty string or Nothing is returned as it is. An unexpected
            ' letter therefore shows up raw in the *_TEXT properties instead of raising an error.
            Case Else

                Return value

        End Select

    End Function

    ''' <summary>
    ''' LINQ to SQL creates result objects through this parameterless constructor and then fills the
    ''' Storage fields, so every field starts as Nothing before loading.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage:="_ID" makes LINQ to SQL write the field directly when it materializes a row. The
    ''' setter below therefore does not run during loading; it runs only when other code assigns the
    ''' property.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two empty values as equal. If _ID and value are both Nothing,
            ' or both 5, nothing is stored; Nothing against 5 stores 5. Skipping the store has no
            ' other effect, since no event is raised.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped from NVarChar(36) and passed through with no transformation.
    ''' </summary>
    <Column(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(value As String)
            ' The shared String.Equals compares ordinally and accepts Nothing on either side. "a"
            ' against "A" differ, so the value is stored. Nothing against Nothing match, so the
            ' store is skipped. Nothing against "" differ, so an empty string does replace
            ' Nothing.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(91) column; like PRAJM it has no derived property and is exposed as read.
    ''' </summary>
    <Column(Storage:="_ADRESA", DbType:="NVarChar(91)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set(value As String)
            If (String.Equals(Me._ADRESA, value) = False) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-character code column feeding DEN1_RANO_TEXT; changing it here changes what that
    ''' property returns on its next read.
    ''' </summary>
    <Column(Storage:="_DEN1_RANO", DbType:="VarChar(1)")>
    Public Property DEN1_RANO() As String
        Get
            Return Me._DEN1_RANO
        End Get
        Set(value As String)
            ' Ordinal comparison: "g" differs from "G" here, so it is stored as a new value.
            If (String.Equals(Me._DEN1_RANO, value) = False) Then
                Me._DEN1_RANO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code column feeding DEN1_POLEDNE_TEXT.
    ''' </summary>
    <Column(Storage:="_DEN1_POLEDNE", DbType:="VarChar(1)")>
    Public Property DEN1_POLEDNE() As String
        Get
            Return Me._DEN1_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN1_POLEDNE, value) = False) Then
                Me._DEN1_POLEDNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code column feeding DEN1_VECER_TEXT.
    ''' </summary>
    <Column(Storage:="_DEN1_VECER", DbType:="VarChar(1)")>
    Public Property DEN1_VECER() As String
        Get
            Return Me._DEN1_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN1_VECER, value) = False) Then
                Me._DEN1_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Up to 20 characters. No other member of this class reads it, so it reaches callers only
    ''' through this property.
    ''' </summary>
    <Column(Storage:="_PRACOVNIK1_RANO", DbType:="VarChar(20)")>
    Public Property PRACOVNIK1_RANO() As String
        Get
            Return Me._PRACOVNIK1_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK1_RANO, value) = False) Then
                Me._PRACOVNIK1_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK1_POLEDNE", DbType:="VarChar(20)")>
    Public Property PRACOVNIK1_POLEDNE() As String
        Get
            Return Me._PRACOVNIK1_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK1_POLEDNE, value) = False) Then
                Me._PRACOVNIK1_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK1_VECER", DbType:="VarChar(20)")>
    Public Property PRACOVNIK1_VECER() As String
        Get
            Return Me._PRACOVNIK1_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK1_VECER, value) = False) Then
                Me._PRACOVNIK1_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable integer for group 1's RANO slot. A NULL in the row leaves it Nothing, so check
    ''' HasValue before reading Value.
    ''' </summary>
    <Column(Storage:="_POCET1_RANO", DbType:="Int")>
    Public Property POCET1_RANO() As System.Nullable(Of Integer)
        Get
            Return Me._POCET1_RANO
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable.Equals again: an empty field and an empty value count as equal, so the
            ' store is skipped.
            If (Me._POCET1_RANO.Equals(value) = False) Then
                Me._POCET1_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET1_POLEDNE", DbType:="Int")>
    Public Property POCET1_POLEDNE() As System.Nullable(Of Integer)
        Get
            Return Me._POCET1_POLEDNE
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET1_POLEDNE.Equals(value) = False) Then
                Me._POCET1_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET1_VECER", DbType:="Int")>
    Public Property POCET1_VECER() As System.Nullable(Of Integer)
        Get
            Return Me._POCET1_VECER
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET1_VECER.Equals(value) = False) Then
                Me._POCET1_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code column feeding DEN2_RANO_TEXT, loaded through its Storage field like every mapped
    ''' column here.
    ''' </summary>
    <Column(Storage:="_DEN2_RANO", DbType:="VarChar(1)")>
    Public Property DEN2_RANO() As String
        Get
            Return Me._DEN2_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN2_RANO, value) = False) Then
                Me._DEN2_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN2_POLEDNE", DbType:="VarChar(1)")>
    Public Property DEN2_POLEDNE() As String
        Get
            Return Me._DEN2_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN2_POLEDNE, value) = False) Then
                Me._DEN2_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN2_VECER", DbType:="VarChar(1)")>
    Public Property DEN2_VECER() As String
        Get
            Return Me._DEN2_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN2_VECER, value) = False) Then
                Me._DEN2_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 2's 20-character column for the RANO slot; it has no text mapping.
    ''' </summary>
    <Column(Storage:="_PRACOVNIK2_RANO", DbType:="VarChar(20)")>
    Public Property PRACOVNIK2_RANO() As String
        Get
            Return Me._PRACOVNIK2_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK2_RANO, value) = False) Then
                Me._PRACOVNIK2_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK2_POLEDNE", DbType:="VarChar(20)")>
    Public Property PRACOVNIK2_POLEDNE() As String
        Get
            Return Me._PRACOVNIK2_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK2_POLEDNE, value) = False) Then
                Me._PRACOVNIK2_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK2_VECER", DbType:="VarChar(20)")>
    Public Property PRACOVNIK2_VECER() As String
        Get
            Return Me._PRACOVNIK2_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK2_VECER, value) = False) Then
                Me._PRACOVNIK2_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 2 nullable integer; a NULL and a 0 remain different values.
    ''' </summary>
    <Column(Storage:="_POCET2_RANO", DbType:="Int")>
    Public Property POCET2_RANO() As System.Nullable(Of Integer)
        Get
            Return Me._POCET2_RANO
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET2_RANO.Equals(value) = False) Then
                Me._POCET2_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET2_POLEDNE", DbType:="Int")>
    Public Property POCET2_POLEDNE() As System.Nullable(Of Integer)
        Get
            Return Me._POCET2_POLEDNE
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET2_POLEDNE.Equals(value) = False) Then
                Me._POCET2_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET2_VECER", DbType:="Int")>
    Public Property POCET2_VECER() As System.Nullable(Of Integer)
        Get
            Return Me._POCET2_VECER
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET2_VECER.Equals(value) = False) Then
                Me._POCET2_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code column feeding DEN3_RANO_TEXT.
    ''' </summary>
    <Column(Storage:="_DEN3_RANO", DbType:="VarChar(1)")>
    Public Property DEN3_RANO() As String
        Get
            Return Me._DEN3_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN3_RANO, value) = False) Then
                Me._DEN3_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN3_POLEDNE", DbType:="VarChar(1)")>
    Public Property DEN3_POLEDNE() As String
        Get
            Return Me._DEN3_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN3_POLEDNE, value) = False) Then
                Me._DEN3_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN3_VECER", DbType:="VarChar(1)")>
    Public Property DEN3_VECER() As String
        Get
            Return Me._DEN3_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN3_VECER, value) = False) Then
                Me._DEN3_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 3's 20-character RANO value, returned unchanged.
    ''' </summary>
    <Column(Storage:="_PRACOVNIK3_RANO", DbType:="VarChar(20)")>
    Public Property PRACOVNIK3_RANO() As String
        Get
            Return Me._PRACOVNIK3_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK3_RANO, value) = False) Then
                Me._PRACOVNIK3_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK3_POLEDNE", DbType:="VarChar(20)")>
    Public Property PRACOVNIK3_POLEDNE() As String
        Get
            Return Me._PRACOVNIK3_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK3_POLEDNE, value) = False) Then
                Me._PRACOVNIK3_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK3_VECER", DbType:="VarChar(20)")>
    Public Property PRACOVNIK3_VECER() As String
        Get
            Return Me._PRACOVNIK3_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK3_VECER, value) = False) Then
                Me._PRACOVNIK3_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 3 nullable integer, set only when the new value differs by Nullable.Equals.
    ''' </summary>
    <Column(Storage:="_POCET3_RANO", DbType:="Int")>
    Public Property POCET3_RANO() As System.Nullable(Of Integer)
        Get
            Return Me._POCET3_RANO
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET3_RANO.Equals(value) = False) Then
                Me._POCET3_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET3_POLEDNE", DbType:="Int")>
    Public Property POCET3_POLEDNE() As System.Nullable(Of Integer)
        Get
            Return Me._POCET3_POLEDNE
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET3_POLEDNE.Equals(value) = False) Then
                Me._POCET3_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET3_VECER", DbType:="Int")>
    Public Property POCET3_VECER() As System.Nullable(Of Integer)
        Get
            Return Me._POCET3_VECER
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET3_VECER.Equals(value) = False) Then
                Me._POCET3_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code column feeding DEN4_RANO_TEXT.
    ''' </summary>
    <Column(Storage:="_DEN4_RANO", DbType:="VarChar(1)")>
    Public Property DEN4_RANO() As String
        Get
            Return Me._DEN4_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN4_RANO, value) = False) Then
                Me._DEN4_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN4_POLEDNE", DbType:="VarChar(1)")>
    Public Property DEN4_POLEDNE() As String
        Get
            Return Me._DEN4_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN4_POLEDNE, value) = False) Then
                Me._DEN4_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN4_VECER", DbType:="VarChar(1)")>
    Public Property DEN4_VECER() As String
        Get
            Return Me._DEN4_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN4_VECER, value) = False) Then
                Me._DEN4_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 4's 20-character RANO value.
    ''' </summary>
    <Column(Storage:="_PRACOVNIK4_RANO", DbType:="VarChar(20)")>
    Public Property PRACOVNIK4_RANO() As String
        Get
            Return Me._PRACOVNIK4_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK4_RANO, value) = False) Then
                Me._PRACOVNIK4_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK4_POLEDNE", DbType:="VarChar(20)")>
    Public Property PRACOVNIK4_POLEDNE() As String
        Get
            Return Me._PRACOVNIK4_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK4_POLEDNE, value) = False) Then
                Me._PRACOVNIK4_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK4_VECER", DbType:="VarChar(20)")>
    Public Property PRACOVNIK4_VECER() As String
        Get
            Return Me._PRACOVNIK4_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK4_VECER, value) = False) Then
                Me._PRACOVNIK4_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 4 nullable integer, Int column.
    ''' </summary>
    <Column(Storage:="_POCET4_RANO", DbType:="Int")>
    Public Property POCET4_RANO() As System.Nullable(Of Integer)
        Get
            Return Me._POCET4_RANO
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET4_RANO.Equals(value) = False) Then
                Me._POCET4_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET4_POLEDNE", DbType:="Int")>
    Public Property POCET4_POLEDNE() As System.Nullable(Of Integer)
        Get
            Return Me._POCET4_POLEDNE
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET4_POLEDNE.Equals(value) = False) Then
                Me._POCET4_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET4_VECER", DbType:="Int")>
    Public Property POCET4_VECER() As System.Nullable(Of Integer)
        Get
            Return Me._POCET4_VECER
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET4_VECER.Equals(value) = False) Then
                Me._POCET4_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code column feeding DEN5_RANO_TEXT.
    ''' </summary>
    <Column(Storage:="_DEN5_RANO", DbType:="VarChar(1)")>
    Public Property DEN5_RANO() As String
        Get
            Return Me._DEN5_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN5_RANO, value) = False) Then
                Me._DEN5_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN5_POLEDNE", DbType:="VarChar(1)")>
    Public Property DEN5_POLEDNE() As String
        Get
            Return Me._DEN5_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN5_POLEDNE, value) = False) Then
                Me._DEN5_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN5_VECER", DbType:="VarChar(1)")>
    Public Property DEN5_VECER() As String
        Get
            Return Me._DEN5_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN5_VECER, value) = False) Then
                Me._DEN5_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 5's 20-character RANO value.
    ''' </summary>
    <Column(Storage:="_PRACOVNIK5_RANO", DbType:="VarChar(20)")>
    Public Property PRACOVNIK5_RANO() As String
        Get
            Return Me._PRACOVNIK5_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK5_RANO, value) = False) Then
                Me._PRACOVNIK5_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK5_POLEDNE", DbType:="VarChar(20)")>
    Public Property PRACOVNIK5_POLEDNE() As String
        Get
            Return Me._PRACOVNIK5_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK5_POLEDNE, value) = False) Then
                Me._PRACOVNIK5_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK5_VECER", DbType:="VarChar(20)")>
    Public Property PRACOVNIK5_VECER() As String
        Get
            Return Me._PRACOVNIK5_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK5_VECER, value) = False) Then
                Me._PRACOVNIK5_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 5 nullable integer.
    ''' </summary>
    <Column(Storage:="_POCET5_RANO", DbType:="Int")>
    Public Property POCET5_RANO() As System.Nullable(Of Integer)
        Get
            Return Me._POCET5_RANO
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET5_RANO.Equals(value) = False) Then
                Me._POCET5_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET5_POLEDNE", DbType:="Int")>
    Public Property POCET5_POLEDNE() As System.Nullable(Of Integer)
        Get
            Return Me._POCET5_POLEDNE
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET5_POLEDNE.Equals(value) = False) Then
                Me._POCET5_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET5_VECER", DbType:="Int")>
    Public Property POCET5_VECER() As System.Nullable(Of Integer)
        Get
            Return Me._POCET5_VECER
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET5_VECER.Equals(value) = False) Then
                Me._POCET5_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code column feeding DEN6_RANO_TEXT.
    ''' </summary>
    <Column(Storage:="_DEN6_RANO", DbType:="VarChar(1)")>
    Public Property DEN6_RANO() As String
        Get
            Return Me._DEN6_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN6_RANO, value) = False) Then
                Me._DEN6_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN6_POLEDNE", DbType:="VarChar(1)")>
    Public Property DEN6_POLEDNE() As String
        Get
            Return Me._DEN6_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN6_POLEDNE, value) = False) Then
                Me._DEN6_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN6_VECER", DbType:="VarChar(1)")>
    Public Property DEN6_VECER() As String
        Get
            Return Me._DEN6_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN6_VECER, value) = False) Then
                Me._DEN6_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 6's 20-character RANO value.
    ''' </summary>
    <Column(Storage:="_PRACOVNIK6_RANO", DbType:="VarChar(20)")>
    Public Property PRACOVNIK6_RANO() As String
        Get
            Return Me._PRACOVNIK6_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK6_RANO, value) = False) Then
                Me._PRACOVNIK6_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK6_POLEDNE", DbType:="VarChar(20)")>
    Public Property PRACOVNIK6_POLEDNE() As String
        Get
            Return Me._PRACOVNIK6_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK6_POLEDNE, value) = False) Then
                Me._PRACOVNIK6_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK6_VECER", DbType:="VarChar(20)")>
    Public Property PRACOVNIK6_VECER() As String
        Get
            Return Me._PRACOVNIK6_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK6_VECER, value) = False) Then
                Me._PRACOVNIK6_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 6 nullable integer.
    ''' </summary>
    <Column(Storage:="_POCET6_RANO", DbType:="Int")>
    Public Property POCET6_RANO() As System.Nullable(Of Integer)
        Get
            Return Me._POCET6_RANO
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET6_RANO.Equals(value) = False) Then
                Me._POCET6_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET6_POLEDNE", DbType:="Int")>
    Public Property POCET6_POLEDNE() As System.Nullable(Of Integer)
        Get
            Return Me._POCET6_POLEDNE
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET6_POLEDNE.Equals(value) = False) Then
                Me._POCET6_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET6_VECER", DbType:="Int")>
    Public Property POCET6_VECER() As System.Nullable(Of Integer)
        Get
            Return Me._POCET6_VECER
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET6_VECER.Equals(value) = False) Then
                Me._POCET6_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code column feeding DEN7_RANO_TEXT.
    ''' </summary>
    <Column(Storage:="_DEN7_RANO", DbType:="VarChar(1)")>
    Public Property DEN7_RANO() As String
        Get
            Return Me._DEN7_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN7_RANO, value) = False) Then
                Me._DEN7_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN7_POLEDNE", DbType:="VarChar(1)")>
    Public Property DEN7_POLEDNE() As String
        Get
            Return Me._DEN7_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN7_POLEDNE, value) = False) Then
                Me._DEN7_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEN7_VECER", DbType:="VarChar(1)")>
    Public Property DEN7_VECER() As String
        Get
            Return Me._DEN7_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._DEN7_VECER, value) = False) Then
                Me._DEN7_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 7's 20-character RANO value.
    ''' </summary>
    <Column(Storage:="_PRACOVNIK7_RANO", DbType:="VarChar(20)")>
    Public Property PRACOVNIK7_RANO() As String
        Get
            Return Me._PRACOVNIK7_RANO
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK7_RANO, value) = False) Then
                Me._PRACOVNIK7_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK7_POLEDNE", DbType:="VarChar(20)")>
    Public Property PRACOVNIK7_POLEDNE() As String
        Get
            Return Me._PRACOVNIK7_POLEDNE
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK7_POLEDNE, value) = False) Then
                Me._PRACOVNIK7_POLEDNE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK7_VECER", DbType:="VarChar(20)")>
    Public Property PRACOVNIK7_VECER() As String
        Get
            Return Me._PRACOVNIK7_VECER
        End Get
        Set(value As String)
            If (String.Equals(Me._PRACOVNIK7_VECER, value) = False) Then
                Me._PRACOVNIK7_VECER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group 7 nullable integer for the RANO slot.
    ''' </summary>
    <Column(Storage:="_POCET7_RANO", DbType:="Int")>
    Public Property POCET7_RANO() As System.Nullable(Of Integer)
        Get
            Return Me._POCET7_RANO
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET7_RANO.Equals(value) = False) Then
                Me._POCET7_RANO = value
            End If
        End Set
    End Property

    <Column(Storage:="_POCET7_POLEDNE", DbType:="Int")>
    Public Property POCET7_POLEDNE() As System.Nullable(Of Integer)
        Get
            Return Me._POCET7_POLEDNE
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._POCET7_POLEDNE.Equals(value) = False) Then
                Me._POCET7_POLEDNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last mapped column: group 7's VECER integer, which closes the 63 group columns.
    ''' </summary>
    <Column(Storage:="_POCET7_VECER", DbType:="Int")>
    Public Property POCET7_VECER() As System.Nullable(Of Integer)
        Get
            Return Me._POCET7_VECER
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Same guard as the other integers: Nothing against Nothing skips the store, and
            ' Nothing against 0 stores the 0.
            If (Me._POCET7_VECER.Equals(value) = False) Then
                Me._POCET7_VECER = value
            End If
        End Set
    End Property

End Class
