Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' The Table mapping ties this class to dbo.NASTAVENI. A DataContext builds one instance per
''' row. Because the class implements INotifyPropertyChanging, the DataContext tracks edits
''' through the events raised at the end of the class rather than keeping a copy of every loaded
''' record. Every column except ID is a nullable VarChar, so a NULL column arrives as Nothing.
''' Any number, flag or date kept here is text that the caller has to convert.
''' </summary>
<Table(Name:="dbo.NASTAVENI")> _
Public Class NASTAVENI
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One instance serves every record and every property. Its property name is empty, so a
    ''' PropertyChanging listener learns only that this record is about to change, not which
    ''' column. The LINQ to SQL change tracker needs no more than that, because on the first
    ''' notification it copies the current values of the whole record as the originals.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    ''' <summary>
    ''' Backing field for the database-generated key. It stays 0 on a new instance until an
    ''' insert is submitted and AutoSync writes the identity value back.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' Leaves every field at its default: all strings are Nothing and ID is 0. A record
    ''' inserted straight after construction writes NULL to every column it has not been given.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Storage makes LINQ to SQL read and write the private field directly when it loads or
    ''' refreshes a row. Loading therefore raises no change events; only assignments through the
    ''' property do. UpdateCheck.Never keeps this column out of the WHERE clause of generated
    ''' UPDATE statements. If another workstation saves the same row in the meantime, no
    ''' conflict is reported and the later submit overwrites the column. Every column in the
    ''' class carries both settings. The column is limited to 100 characters and nothing here
    ''' checks the length, so an over-long value surfaces as a database error at submit time,
    ''' not when assigned.
    ''' </summary>
    <Column(Name:="pocitac", Storage:="_Pocitac", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Pocitac() As String
        Get
            ' Returns the backing field as it is, with no default put in its place. A row whose
            ' pocitac column is NULL yields Nothing here, so code that compares the result or
            ' calls a string method on it has to handle Nothing first.
            Return Me._Pocitac
        End Get
        Set(ByVal value As String)
            ' Both sides of the OrElse test the same ordinal, case-sensitive comparison, so
            ' the block runs exactly when the new value differs from the stored one. Two
            ' Nothing values count as equal, but Nothing and an empty string do not. Writing
            ' an empty string over a NULL column therefore marks the record as changed, and
            ' the next submit saves it. A change of letter case alone also counts as a change.
            If ((String.Equals(Me._Pocitac, value) = False) _
                        OrElse (Not (String.Equals(Me._Pocitac, value) = True))) Then
                ' Must come before the assignment: the change tracker takes its snapshot of
                ' original values on this call. If the field changed first, the snapshot would
                ' already hold the new value. The record would then not be seen as modified,
                ' and SubmitChanges would not write the edit. Every setter in the class
                ' follows this order.
                Me.SendPropertyChanging()
                ' The reference is stored exactly as passed, with no trimming, case folding or
                ' length check. "abc " with a trailing space keeps the space, and a later
                ' assignment of "abc" counts as a change under the test above.
                Me._Pocitac = value
                ' Raised only after the field holds the new value, so a handler that reads the
                ' property back gets the updated text.
                Me.SendPropertyChanged("Pocitac")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This field's name has to equal the Storage string in the Column attribute, because LINQ to
    ''' SQL finds the field by that string when it fills the record from a row. Renaming one without
    ''' the other breaks the mapping for this column.
    ''' </summary>
    Private _Pocitac As String

    ''' <summary>
    ''' The column type caps this value at 60 characters. As elsewhere in the class, a longer
    ''' value is accepted by the setter and only fails when changes are submitted.
    ''' </summary>
    <Column(Name:="mailme", Storage:="_Mailme", DbType:="VarChar(60)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Mailme() As String
        Get
            ' Like every string getter here, this passes through whatever was loaded. Nothing and
            ' an empty string are different results, so a caller that treats both as "no value"
            ' has to test for both.
            Return Me._Mailme
        End Get
        Set(ByVal value As String)
            ' Worked case: stored "x" and new "x" make String.Equals True, so the left operand is
            ' False and the right one, Not True, is False as well. The block is skipped, no event
            ' fires, and this assignment does not mark the record as modified.
            If ((String.Equals(Me._Mailme, value) = False) _
                        OrElse (Not (String.Equals(Me._Mailme, value) = True))) Then
                ' The snapshot is taken once per record. If Mailme goes from "x" to "y" and later
                ' from "y" to "z", this call on the second edit takes no new snapshot, so the
                ' original value held for the record is still "x".
                Me.SendPropertyChanging()
                ' The field changes between the two notifications. A PropertyChanging handler that
                ' reads the property still sees the old text, and a PropertyChanged handler sees
                ' the new text.
                Me._Mailme = value
                ' The argument is the property name, not the column name. Here the two differ only
                ' in case, Mailme against mailme, and listeners compare against the string passed
                ' here, so they must look for "Mailme".
                Me.SendPropertyChanged("Mailme")
            End If
        End Set
    End Property
    Private _Mailme As String

    ''' <summary>
    ''' IsPrimaryKey makes ID the identity the DataContext uses to recognise the same row across
    ''' queries, so two queries for one row return the same instance. With IsDbGenerated, the
    ''' value is left out of the INSERT. AutoSync.OnInsert then reads the generated value back
    ''' into _ID, so whatever was assigned before the insert is not stored.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=True, IsPrimaryKey:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            ' ID is an Integer and can never be Nothing. Every instance created with New and not
            ' yet inserted reports 0, so two unsaved records cannot be told apart by ID. Each gets
            ' its own value only when SubmitChanges inserts it.
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' The Then branch is empty, so an unchanged value does nothing and a different one
            ' goes through the Else branch. LINQ to SQL refuses to change the key of a record
            ' it already tracks. Assigning a new value here to a loaded record makes the next
            ' SubmitChanges throw instead of updating the row.
            If ((Me._ID = value) _
                        OrElse (Me._ID = value)) Then
            Else
                ' Reached only for a different value, for example _ID 0 and value 7 on a new
                ' instance. On such an unsaved record the assignment does not change the row
                ' written, because the INSERT leaves this column out and AutoSync replaces the
                ' field afterwards.
                Me.SendPropertyChanging()
                Me._ID = value
                ' Listeners bound to ID receive this name after any differing assignment. That
                ' includes an assignment on a loaded record that the next SubmitChanges will
                ' refuse.
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property


    ''' <summary>
    ''' No Name is given, so the column takes the property's name. This and most columns below
    ''' are VarChar(20) and use the same setter pattern and ordering as Pocitac.
    ''' </summary>
    <Column(Storage:="_F2", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property F2() As String
        Get
            Return Me._F2
        End Get
        Set(ByVal value As String)
            ' The ordinal comparison counts spaces as well. Stored "abc" and new "abc " differ, so
            ' the assignment marks the record modified, even though SQL Server ignores trailing
            ' spaces when it compares VarChar values.
            If ((String.Equals(Me._F2, value) = False) _
                        OrElse (Not (String.Equals(Me._F2, value) = True))) Then
                Me.SendPropertyChanging()
                ' The new value lives only in this instance until SubmitChanges runs on the owning
                ' DataContext. Another DataContext, or another workstation, that reads the table
                ' before then still gets the old F2.
                Me._F2 = value
                Me.SendPropertyChanged("F2")
            End If
        End Set
    End Property
    Private _F2 As String

    ''' <summary>
    ''' Without Name, the column is looked up as F4, spelled exactly like the property. Renaming the
    ''' property alone therefore also renames the column the mapping expects.
    ''' </summary>
    <Column(Storage:="_F4", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property F4() As String
        Get
            Return Me._F4
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._F4, value) = False) _
                        OrElse (Not (String.Equals(Me._F4, value) = True))) Then
                ' If a PropertyChanging handler throws, the exception leaves the setter here,
                ' before the field is assigned. F4 then keeps its old value and PropertyChanged is
                ' not raised.
                Me.SendPropertyChanging()
                Me._F4 = value
                Me.SendPropertyChanged("F4")
            End If
        End Set
    End Property
    Private _F4 As String

    ''' <summary>
    ''' The brackets make this an escaped identifier. Without a Name setting the column is
    ''' mapped under the property name without them.
    ''' </summary>
    <Column(Storage:="_ENTER", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property [ENTER]() As String
        Get
            ' Returns the field even on an instance that no DataContext has seen, such as one made
            ' with New. In that case the result is Nothing until something assigns the property.
            Return Me._ENTER
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._ENTER, value) = False) _
                        OrElse (Not (String.Equals(Me._ENTER, value) = True))) Then
                Me.SendPropertyChanging()
                Me._ENTER = value
                ' The string is ENTER without the brackets, which are only escape syntax. Binding
                ' and reflection know the property by that plain name, and a name written with
                ' brackets here would match no property.
                Me.SendPropertyChanged("ENTER")
            End If
        End Set
    End Property
    Private _ENTER As String

    ''' <summary>
    ''' The properties in this class need not follow the order of the columns in the table, because
    ''' the SQL that LINQ to SQL generates names each column explicitly.
    ''' </summary>
    <Column(Storage:="_F6", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property F6() As String
        Get
            Return Me._F6
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._F6, value) = False) _
                        OrElse (Not (String.Equals(Me._F6, value) = True))) Then
                Me.SendPropertyChanging()
                ' If the record is new and not yet handed to a DataContext, no tracker is
                ' listening here. The value is still stored, and it goes into the INSERT once the
                ' record is submitted.
                Me._F6 = value
                Me.SendPropertyChanged("F6")
            End If
        End Set
    End Property
    Private _F6 As String

    <Column(Storage:="_F7", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property F7() As String
        Get
            Return Me._F7
        End Get
        Set(ByVal value As String)
            ' Assigning the same text twice in a row raises events only the first time. If F7 held
            ' Nothing, setting it to "1" and then to "1" again gives one PropertyChanging and
            ' PropertyChanged pair, not two.
            If ((String.Equals(Me._F7, value) = False) _
                        OrElse (Not (String.Equals(Me._F7, value) = True))) Then
                Me.SendPropertyChanging()
                Me._F7 = value
                ' A handler that reads several properties during this event sees F7 already
                ' updated, but any assignment the caller makes after this one has not been applied
                ' yet.
                Me.SendPropertyChanged("F7")
            End If
        End Set
    End Property
    Private _F7 As String

    <Column(Storage:="_F8", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property F8() As String
        Get
            Return Me._F8
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._F8, value) = False) _
                        OrElse (Not (String.Equals(Me._F8, value) = True))) Then
                Me.SendPropertyChanging()
                ' When the record came from a DataContext with ObjectTrackingEnabled set to False,
                ' no tracker listens to these events, so nothing records this edit for a later
                ' submit.
                Me._F8 = value
                Me.SendPropertyChanged("F8")
            End If
        End Set
    End Property
    Private _F8 As String

    ''' <summary>
    ''' DEL is not a Visual Basic keyword, so the brackets only escape the name and change nothing.
    ''' The property is DEL and, with no Name given, so is the column.
    ''' </summary>
    <Column(Storage:="_DEL", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property [DEL]() As String
        Get
            Return Me._DEL
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._DEL, value) = False) _
                        OrElse (Not (String.Equals(Me._DEL, value) = True))) Then
                Me.SendPropertyChanging()
                Me._DEL = value
                ' As with ENTER, the event carries "DEL" without the brackets.
                Me.SendPropertyChanged("DEL")
            End If
        End Set
    End Property
    Private _DEL As String

    ''' <summary>
    ''' To is a Visual Basic keyword, so the property has to be written in brackets. The Name
    ''' setting maps it to the column to.
    ''' </summary>
    <Column(Name:="to", Storage:="_To", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property [To]() As String
        Get
            Return Me._To
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._To, value) = False) _
                        OrElse (Not (String.Equals(Me._To, value) = True))) Then
                Me.SendPropertyChanging()
                ' The field needs no brackets, unlike the property: the leading underscore already
                ' keeps _To from clashing with the keyword.
                Me._To = value
                ' The name sent is "To", the property name without escape brackets, while the
                ' column is to in lower case.
                Me.SendPropertyChanged("To")
            End If
        End Set
    End Property
    Private _To As String

    ''' <summary>
    ''' Stored as text like every other setting. Callers that need a flag or a number convert it
    ''' themselves and must handle Nothing on a row where it was never saved.
    ''' </summary>
    <Column(Name:="maximize", Storage:="_Maximize", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Maximize() As String
        Get
            ' Stored "True" and a new "true" are different strings under the ordinal test in the
            ' setter. Such an assignment marks the record changed, even though a Boolean parse of
            ' either gives the same result.
            Return Me._Maximize
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Maximize, value) = False) _
                        OrElse (Not (String.Equals(Me._Maximize, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Maximize = value
                Me.SendPropertyChanged("Maximize")
            End If
        End Set
    End Property
    Private _Maximize As String

    ''' <summary>
    ''' Position and size values from here through CHeight are text columns, not integers. A
    ''' value that does not parse as a number is kept and saved as it is, since nothing here
    ''' checks the format.
    ''' </summary>
    <Column(Storage:="_ALeft", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ALeft() As String
        Get
            ' Integer.Parse throws ArgumentNullException on Nothing. A caller that converts ALeft
            ' from a row where it was never saved therefore has to check for Nothing or use a
            ' conversion that accepts it.
            Return Me._ALeft
        End Get
        Set(ByVal value As String)
            ' The test compares text, not numbers. Stored "5" and new "05" parse to the same
            ' integer but are different strings, so the block runs, both events fire, and the next
            ' submit writes "05".
            If ((String.Equals(Me._ALeft, value) = False) _
                        OrElse (Not (String.Equals(Me._ALeft, value) = True))) Then
                Me.SendPropertyChanging()
                Me._ALeft = value
                Me.SendPropertyChanged("ALeft")
            End If
        End Set
    End Property
    Private _ALeft As String

    ''' <summary>
    ''' The generated UPDATE sets only the columns changed in this instance. If two workstations
    ''' load the same row and one changes ATop while the other changes ALeft, both changes survive.
    ''' Only edits to the same column overwrite each other.
    ''' </summary>
    <Column(Storage:="_ATop", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ATop() As String
        Get
            Return Me._ATop
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._ATop, value) = False) _
                        OrElse (Not (String.Equals(Me._ATop, value) = True))) Then
                Me.SendPropertyChanging()
                ' Stored as given, so the text keeps whatever number format the caller produced. A
                ' reader with different culture settings gets back the same characters, not a
                ' number reformatted for its culture.
                Me._ATop = value
                Me.SendPropertyChanged("ATop")
            End If
        End Set
    End Property
    Private _ATop As String

    ''' <summary>
    ''' With no Name, the column is AVLeft, taken unchanged from the property name.
    ''' </summary>
    <Column(Storage:="_AVLeft", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AVLeft() As String
        Get
            Return Me._AVLeft
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._AVLeft, value) = False) _
                        OrElse (Not (String.Equals(Me._AVLeft, value) = True))) Then
                Me.SendPropertyChanging()
                Me._AVLeft = value
                Me.SendPropertyChanged("AVLeft")
            End If
        End Set
    End Property
    Private _AVLeft As String

    <Column(Storage:="_AVTop", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AVTop() As String
        Get
            ' Nothing here links AVTop to ATop or to any other position column. Each one is read
            ' and written on its own.
            Return Me._AVTop
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._AVTop, value) = False) _
                        OrElse (Not (String.Equals(Me._AVTop, value) = True))) Then
                Me.SendPropertyChanging()
                Me._AVTop = value
                Me.SendPropertyChanged("AVTop")
            End If
        End Set
    End Property
    Private _AVTop As String

    <Column(Storage:="_CLeft", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CLeft() As String
        Get
            Return Me._CLeft
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._CLeft, value) = False) _
                        OrElse (Not (String.Equals(Me._CLeft, value) = True))) Then
                Me.SendPropertyChanging()
                ' Each position column is a separate field with its own event name. Setting CLeft
                ' raises events only for "CLeft" and leaves CTop and the rest untouched.
                Me._CLeft = value
                Me.SendPropertyChanged("CLeft")
            End If
        End Set
    End Property
    Private _CLeft As String

    <Column(Storage:="_CTop", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CTop() As String
        Get
            Return Me._CTop
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._CTop, value) = False) _
                        OrElse (Not (String.Equals(Me._CTop, value) = True))) Then
                Me.SendPropertyChanging()
                Me._CTop = value
                Me.SendPropertyChanged("CTop")
            End If
        End Set
    End Property
    Private _CTop As String

    <Column(Storage:="_AHeight", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AHeight() As String
        Get
            ' Comparing these values as text does not follow numeric order. Ordinally "100" comes
            ' before "99" because '1' sorts before '9', so sizes have to be converted before they
            ' are compared.
            Return Me._AHeight
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._AHeight, value) = False) _
                        OrElse (Not (String.Equals(Me._AHeight, value) = True))) Then
                Me.SendPropertyChanging()
                Me._AHeight = value
                Me.SendPropertyChanged("AHeight")
            End If
        End Set
    End Property
    Private _AHeight As String

    <Column(Storage:="_AVHeight", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AVHeight() As String
        Get
            Return Me._AVHeight
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._AVHeight, value) = False) _
                        OrElse (Not (String.Equals(Me._AVHeight, value) = True))) Then
                Me.SendPropertyChanging()
                ' Any text up to the column width is kept, for example "abc" or "-1". This class
                ' sets no minimum, maximum or sign rule for AVHeight.
                Me._AVHeight = value
                Me.SendPropertyChanged("AVHeight")
            End If
        End Set
    End Property
    Private _AVHeight As String

    <Column(Storage:="_CHeight", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CHeight() As String
        Get
            Return Me._CHeight
        End Get
        Set(ByVal value As String)
            ' An empty string is a change from Nothing here, so clearing a field in a form that
            ' yields "" still causes CHeight to be written on the next submit.
            If ((String.Equals(Me._CHeight, value) = False) _
                        OrElse (Not (String.Equals(Me._CHeight, value) = True))) Then
                Me.SendPropertyChanging()
                Me._CHeight = value
                Me.SendPropertyChanged("CHeight")
            End If
        End Set
    End Property
    Private _CHeight As String

    ''' <summary>
    ''' Only the 20-character cap and the setter pattern apply here; this class gives the value
    ''' no format or range.
    ''' </summary>
    <Column(Storage:="_VS", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VS() As String
        Get
            Return Me._VS
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._VS, value) = False) _
                        OrElse (Not (String.Equals(Me._VS, value) = True))) Then
                Me.SendPropertyChanging()
                ' Setting VS raises events only for "VS". NE, PRVS and PRNE keep their own fields
                ' and are not affected.
                Me._VS = value
                Me.SendPropertyChanged("VS")
            End If
        End Set
    End Property
    Private _VS As String

    <Column(Storage:="_NE", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NE() As String
        Get
            Return Me._NE
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._NE, value) = False) _
                        OrElse (Not (String.Equals(Me._NE, value) = True))) Then
                Me.SendPropertyChanging()
                ' Because this setter returns without raising anything when the value is
                ' unchanged, a form that writes back every field on save marks the record modified
                ' only for the columns whose text actually differs.
                Me._NE = value
                Me.SendPropertyChanged("NE")
            End If
        End Set
    End Property
    Private _NE As String

    <Column(Storage:="_PRVS", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRVS() As String
        Get
            Return Me._PRVS
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._PRVS, value) = False) _
                        OrElse (Not (String.Equals(Me._PRVS, value) = True))) Then
                Me.SendPropertyChanging()
                ' Once the field holds the new text, a getter call from any code sees it at once,
                ' before any submit. The database keeps the old PRVS until SubmitChanges succeeds.
                Me._PRVS = value
                Me.SendPropertyChanged("PRVS")
            End If
        End Set
    End Property
    Private _PRVS As String

    <Column(Storage:="_PRNE", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRNE() As String
        Get
            Return Me._PRNE
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._PRNE, value) = False) _
                        OrElse (Not (String.Equals(Me._PRNE, value) = True))) Then
                Me.SendPropertyChanging()
                ' The record is not marked deleted or dirty in any other way by this setter. It
                ' only records a change to PRNE, and only when the text differs.
                Me._PRNE = value
                Me.SendPropertyChanged("PRNE")
            End If
        End Set
    End Property
    Private _PRNE As String

    <Column(Storage:="_OD", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property OD() As String
        Get
            Return Me._OD
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._OD, value) = False) _
                        OrElse (Not (String.Equals(Me._OD, value) = True))) Then
                Me.SendPropertyChanging()
                ' For OD, as for every column, a value longer than VarChar(20) is not cut down
                ' here. The getter returns the full string until a submit rejects it.
                Me._OD = value
                Me.SendPropertyChanged("OD")
            End If
        End Set
    End Property
    Private _OD As String


    ''' <summary>
    ''' The invoice-related columns through CisloFa keep the 20-character cap. That is shorter
    ''' than some of the free text they may be given, and a value that does not fit is rejected
    ''' only when changes are submitted.
    ''' </summary>
    <Column(Storage:="_NazevFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NazevFa() As String
        Get
            Return Me._NazevFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._NazevFa, value) = False) _
                        OrElse (Not (String.Equals(Me._NazevFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' VarChar is a non-Unicode type, so on save the server converts this text to the
                ' column's code page. A character that the code page lacks does not come back as
                ' written when the row is read again.
                Me._NazevFa = value
                Me.SendPropertyChanged("NazevFa")
            End If
        End Set
    End Property
    Private _NazevFa As String

    <Column(Storage:="_UliceFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property UliceFa() As String
        Get
            ' Returns the last assigned text even if it has not been submitted. The caller cannot
            ' tell from this getter alone whether UliceFa matches the database.
            Return Me._UliceFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._UliceFa, value) = False) _
                        OrElse (Not (String.Equals(Me._UliceFa, value) = True))) Then
                Me.SendPropertyChanging()
                Me._UliceFa = value
                Me.SendPropertyChanged("UliceFa")
            End If
        End Set
    End Property
    Private _UliceFa As String

    <Column(Storage:="_PSCFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PSCFa() As String
        Get
            Return Me._PSCFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._PSCFa, value) = False) _
                        OrElse (Not (String.Equals(Me._PSCFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' As text, leading zeros and inner spaces are kept as typed: "01234" stays
                ' "01234", and "012 34" keeps its space. Nothing here normalises the form, so
                ' differently typed equal values compare as different.
                Me._PSCFa = value
                Me.SendPropertyChanged("PSCFa")
            End If
        End Set
    End Property
    Private _PSCFa As String

    <Column(Storage:="_MestoFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property MestoFa() As String
        Get
            Return Me._MestoFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._MestoFa, value) = False) _
                        OrElse (Not (String.Equals(Me._MestoFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' The assignment replaces the whole string. No part of the old MestoFa is kept or
                ' merged with the new value.
                Me._MestoFa = value
                Me.SendPropertyChanged("MestoFa")
            End If
        End Set
    End Property
    Private _MestoFa As String

    <Column(Storage:="_ICOFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ICOFa() As String
        Get
            Return Me._ICOFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._ICOFa, value) = False) _
                        OrElse (Not (String.Equals(Me._ICOFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' The setter accepts any characters, letters and punctuation included. This class
                ' checks no digit count or character set for ICOFa.
                Me._ICOFa = value
                Me.SendPropertyChanged("ICOFa")
            End If
        End Set
    End Property
    Private _ICOFa As String

    <Column(Storage:="_DICFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DICFa() As String
        Get
            Return Me._DICFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._DICFa, value) = False) _
                        OrElse (Not (String.Equals(Me._DICFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' Like ICOFa, DICFa is a column of its own. Setting one does not fill in or clear
                ' the other.
                Me._DICFa = value
                Me.SendPropertyChanged("DICFa")
            End If
        End Set
    End Property
    Private _DICFa As String

    <Column(Storage:="_BankaFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property BankaFa() As String
        Get
            Return Me._BankaFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._BankaFa, value) = False) _
                        OrElse (Not (String.Equals(Me._BankaFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' A value made only of spaces is kept as typed and counts as different from both
                ' Nothing and "".
                Me._BankaFa = value
                Me.SendPropertyChanged("BankaFa")
            End If
        End Set
    End Property
    Private _BankaFa As String

    <Column(Storage:="_UcetFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property UcetFa() As String
        Get
            Return Me._UcetFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._UcetFa, value) = False) _
                        OrElse (Not (String.Equals(Me._UcetFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' Stored exactly as entered, separators included. Two spellings of the same value
                ' with and without a dash are different strings to this setter.
                Me._UcetFa = value
                Me.SendPropertyChanged("UcetFa")
            End If
        End Set
    End Property
    Private _UcetFa As String

    <Column(Storage:="_KSFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property KSFa() As String
        Get
            Return Me._KSFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._KSFa, value) = False) _
                        OrElse (Not (String.Equals(Me._KSFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' Whatever the text looks like, it is saved as text. Digits such as "0308" keep
                ' their leading zero because the column is VarChar, not a number.
                Me._KSFa = value
                Me.SendPropertyChanged("KSFa")
            End If
        End Set
    End Property
    Private _KSFa As String

    <Column(Storage:="_SplatnostFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SplatnostFa() As String
        Get
            Return Me._SplatnostFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._SplatnostFa, value) = False) _
                        OrElse (Not (String.Equals(Me._SplatnostFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' Whatever format or unit this text uses is up to its readers. The class stores
                ' the characters and nothing else.
                Me._SplatnostFa = value
                Me.SendPropertyChanged("SplatnostFa")
            End If
        End Set
    End Property
    Private _SplatnostFa As String

    <Column(Storage:="_TextFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TextFa() As String
        Get
            Return Me._TextFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._TextFa, value) = False) _
                        OrElse (Not (String.Equals(Me._TextFa, value) = True))) Then
                Me.SendPropertyChanging()
                ' SubmitChanges runs its statements in a transaction when no other transaction is
                ' open. A 21-character TextFa that fails there therefore stops every other pending
                ' change in the same call from being saved.
                Me._TextFa = value
                Me.SendPropertyChanged("TextFa")
            End If
        End Set
    End Property
    Private _TextFa As String

    <Column(Storage:="_CisloFa", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CisloFa() As String
        Get
            ' The getter returns text, not a number. A caller that derives a new value from it has
            ' to parse, compute and format again. Parsing "0099", adding 1 and formatting with no
            ' padding gives "100", so the original width is lost.
            Return Me._CisloFa
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._CisloFa, value) = False) _
                        OrElse (Not (String.Equals(Me._CisloFa, value) = True))) Then
                Me.SendPropertyChanging()
                Me._CisloFa = value
                Me.SendPropertyChanged("CisloFa")
            End If
        End Set
    End Property
    Private _CisloFa As String

    ''' <summary>
    ''' The explicit Name maps this property to the lower-case column naza. From here on most
    ''' columns carry such a Name, and the property name differs from it only in the first
    ''' letter.
    ''' </summary>
    <Column(Name:="naza", Storage:="_Naza", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Naza() As String
        Get
            Return Me._Naza
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Naza, value) = False) _
                        OrElse (Not (String.Equals(Me._Naza, value) = True))) Then
                Me.SendPropertyChanging()
                ' Like every setter, this one keeps no history. After two edits only the latest
                ' text and the snapshot taken on the first edit exist.
                Me._Naza = value
                Me.SendPropertyChanged("Naza")
            End If
        End Set
    End Property
    Private _Naza As String

    <Column(Name:="intro", Storage:="_Intro", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
           Public Property Intro() As String
        Get
            Return Me._Intro
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Intro, value) = False) _
                        OrElse (Not (String.Equals(Me._Intro, value) = True))) Then
                Me.SendPropertyChanging()
                ' A new instance that never has Intro assigned inserts NULL for intro. A loaded
                ' one keeps its current column value unless this setter changes it.
                Me._Intro = value
                Me.SendPropertyChanged("Intro")
            End If
        End Set
    End Property
    Private _Intro As String

    <Column(Name:="outro", Storage:="_Outro", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Outro() As String
        Get
            Return Me._Outro
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Outro, value) = False) _
                        OrElse (Not (String.Equals(Me._Outro, value) = True))) Then
                Me.SendPropertyChanging()
                ' Outro is a separate column from Intro. Nothing here copies text between them or
                ' keeps them consistent.
                Me._Outro = value
                Me.SendPropertyChanged("Outro")
            End If
        End Set
    End Property
    Private _Outro As String

    <Column(Name:="typ", Storage:="_Typ", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Typ() As String
        Get
            Return Me._Typ
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Typ, value) = False) _
                        OrElse (Not (String.Equals(Me._Typ, value) = True))) Then
                Me.SendPropertyChanging()
                ' Any text up to 20 characters is accepted. The class defines no fixed list of
                ' allowed values for Typ.
                Me._Typ = value
                Me.SendPropertyChanged("Typ")
            End If
        End Set
    End Property
    Private _Typ As String

    <Column(Name:="vltrasy", Storage:="_Vltrasy", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Vltrasy() As String
        Get
            Return Me._Vltrasy
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Vltrasy, value) = False) _
                        OrElse (Not (String.Equals(Me._Vltrasy, value) = True))) Then
                Me.SendPropertyChanging()
                ' If two DataContexts load this row, each holds its own instance. Assigning here
                ' changes only this context's copy, and the other keeps the old Vltrasy until it
                ' queries again.
                Me._Vltrasy = value
                Me.SendPropertyChanged("Vltrasy")
            End If
        End Set
    End Property
    Private _Vltrasy As String


    ''' <summary>
    ''' At 300 characters this is the widest column in the table. Values shorter than the cap
    ''' pass through unchanged, since nothing here trims or pads them.
    ''' </summary>
    <Column(Name:="stvrzenka", Storage:="_Stvrzenka", DbType:="VarChar(300)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Stvrzenka() As String
        Get
            Return Me._Stvrzenka
        End Get
        Set(ByVal value As String)
            ' Line breaks count toward the 300-character limit, and a CR LF pair takes two of
            ' them. A text of 150 short lines can therefore fail at submit even if its visible
            ' characters fit.
            If ((String.Equals(Me._Stvrzenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Stvrzenka, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Stvrzenka = value
                Me.SendPropertyChanged("Stvrzenka")
            End If
        End Set
    End Property
    Private _Stvrzenka As String


    ''' <summary>
    ''' Kept as text. Nothing here converts it to a date, so parsing and the expected format are
    ''' up to the code that reads it.
    ''' </summary>
    <Column(Name:="datum", Storage:="_Datum", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Datum() As String
        Get
            ' The same characters can be read as different dates under different cultures. "01/02"
            ' is day first in one culture and month first in another, and nothing here fixes which
            ' one applies.
            Return Me._Datum
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Datum, value) = False) _
                        OrElse (Not (String.Equals(Me._Datum, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Datum = value
                Me.SendPropertyChanged("Datum")
            End If
        End Set
    End Property
    Private _Datum As String

    ''' <summary>
    ''' On is a Visual Basic keyword, so the property is written in brackets and mapped to the
    ''' column on.
    ''' </summary>
    <Column(Name:="on", Storage:="_On", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property [On]() As String
        Get
            Return Me._On
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._On, value) = False) _
                        OrElse (Not (String.Equals(Me._On, value) = True))) Then
                Me.SendPropertyChanging()
                Me._On = value
                ' Listeners receive "On" without the brackets, the same name that reflection
                ' reports for the property.
                Me.SendPropertyChanged("On")
            End If
        End Set
    End Property
    Private _On As String

    <Column(Name:="onprac", Storage:="_Onprac", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Onprac() As String
        Get
            Return Me._Onprac
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Onprac, value) = False) _
                        OrElse (Not (String.Equals(Me._Onprac, value) = True))) Then
                Me.SendPropertyChanging()
                ' Onprac is mapped to its own column, onprac. It shares no field with On despite
                ' the similar names.
                Me._Onprac = value
                Me.SendPropertyChanged("Onprac")
            End If
        End Set
    End Property
    Private _Onprac As String

    <Column(Name:="uhrady", Storage:="_Uhrady", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Uhrady() As String
        Get
            Return Me._Uhrady
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Uhrady, value) = False) _
                        OrElse (Not (String.Equals(Me._Uhrady, value) = True))) Then
                Me.SendPropertyChanging()
                ' As with every setter here, an event handler attached to this record runs
                ' synchronously inside this assignment, before the setter returns to its caller.
                Me._Uhrady = value
                Me.SendPropertyChanged("Uhrady")
            End If
        End Set
    End Property
    Private _Uhrady As String

    <Column(Name:="pece", Storage:="_Pece", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Pece() As String
        Get
            Return Me._Pece
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Pece, value) = False) _
                        OrElse (Not (String.Equals(Me._Pece, value) = True))) Then
                Me.SendPropertyChanging()
                ' The record stays in the DataContext's identity cache with this change. A later
                ' query for the same row in that context returns this instance with the edited
                ' Pece, not a fresh copy from the database.
                Me._Pece = value
                Me.SendPropertyChanged("Pece")
            End If
        End Set
    End Property
    Private _Pece As String

    <Column(Name:="obedy", Storage:="_Obedy", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Obedy() As String
        Get
            Return Me._Obedy
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Obedy, value) = False) _
                        OrElse (Not (String.Equals(Me._Obedy, value) = True))) Then
                Me.SendPropertyChanging()
                ' When Obedy is changed in a form bound to this record, PropertyChanged lets the
                ' binding pick up the new text without the record being reloaded.
                Me._Obedy = value
                Me.SendPropertyChanged("Obedy")
            End If
        End Set
    End Property
    Private _Obedy As String


    ''' <summary>
    ''' Hlav1, Hlav2 and Hlav3 are three separate columns. Nothing here keeps them in step, so
    ''' updating one leaves the other two as they were.
    ''' </summary>
    <Column(Name:="hlav1", Storage:="_Hlav1", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Hlav1() As String
        Get
            Return Me._Hlav1
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Hlav1, value) = False) _
                        OrElse (Not (String.Equals(Me._Hlav1, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Hlav1 = value
                Me.SendPropertyChanged("Hlav1")
            End If
        End Set
    End Property
    Private _Hlav1 As String


    <Column(Name:="hlav2", Storage:="_Hlav2", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Hlav2() As String
        Get
            Return Me._Hlav2
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Hlav2, value) = False) _
                        OrElse (Not (String.Equals(Me._Hlav2, value) = True))) Then
                Me.SendPropertyChanging()
                ' A number in a property name does not index anything here. Each such property is
                ' an ordinary, independently mapped column.
                Me._Hlav2 = value
                Me.SendPropertyChanged("Hlav2")
            End If
        End Set
    End Property
    Private _Hlav2 As String


    <Column(Name:="hlav3", Storage:="_Hlav3", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Hlav3() As String
        Get
            Return Me._Hlav3
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Hlav3, value) = False) _
                        OrElse (Not (String.Equals(Me._Hlav3, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Hlav3 = value
                Me.SendPropertyChanged("Hlav3")
            End If
        End Set
    End Property
    Private _Hlav3 As String


    ''' <summary>
    ''' Reditel1 and Reditel2 are independent columns, as are Reditelka1 and Reditelka2 further
    ''' down. No code in the class relates them.
    ''' </summary>
    <Column(Name:="reditel1", Storage:="_Reditel1", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Reditel1() As String
        Get
            Return Me._Reditel1
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Reditel1, value) = False) _
                        OrElse (Not (String.Equals(Me._Reditel1, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Reditel1 = value
                Me.SendPropertyChanged("Reditel1")
            End If
        End Set
    End Property
    Private _Reditel1 As String


    <Column(Name:="reditel2", Storage:="_Reditel2", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Reditel2() As String
        Get
            Return Me._Reditel2
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Reditel2, value) = False) _
                        OrElse (Not (String.Equals(Me._Reditel2, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Reditel2 = value
                Me.SendPropertyChanged("Reditel2")
            End If
        End Set
    End Property
    Private _Reditel2 As String
    ''' <summary>
    ''' The same independence applies to Schvalil1 and Schvalil2. Each has its own field, column
    ''' name and event name.
    ''' </summary>
    <Column(Name:="schvalil1", Storage:="_Schvalil1", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Schvalil1() As String
        Get
            Return Me._Schvalil1
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Schvalil1, value) = False) _
                        OrElse (Not (String.Equals(Me._Schvalil1, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Schvalil1 = value
                Me.SendPropertyChanged("Schvalil1")
            End If
        End Set
    End Property
    Private _Schvalil1 As String


    <Column(Name:="schvalil2", Storage:="_Schvalil2", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Schvalil2() As String
        Get
            Return Me._Schvalil2
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Schvalil2, value) = False) _
                        OrElse (Not (String.Equals(Me._Schvalil2, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Schvalil2 = value
                Me.SendPropertyChanged("Schvalil2")
            End If
        End Set
    End Property
    Private _Schvalil2 As String


    <Column(Name:="reditelka1", Storage:="_Reditelka1", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Reditelka1() As String
        Get
            Return Me._Reditelka1
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Reditelka1, value) = False) _
                        OrElse (Not (String.Equals(Me._Reditelka1, value) = True))) Then
                Me.SendPropertyChanging()
                ' An assignment with different case only, such as "ab" over "AB", still counts as
                ' a change and is written on the next submit.
                Me._Reditelka1 = value
                Me.SendPropertyChanged("Reditelka1")
            End If
        End Set
    End Property
    Private _Reditelka1 As String


    <Column(Name:="reditelka2", Storage:="_Reditelka2", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Reditelka2() As String
        Get
            Return Me._Reditelka2
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Reditelka2, value) = False) _
                        OrElse (Not (String.Equals(Me._Reditelka2, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Reditelka2 = value
                Me.SendPropertyChanged("Reditelka2")
            End If
        End Set
    End Property
    Private _Reditelka2 As String

    <Column(Name:="cislosetreni", Storage:="_Cislosetreni", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Cislosetreni() As String
        Get
            Return Me._Cislosetreni
        End Get
        Set(ByVal value As String)
            ' Kept as text, so a value such as "12" and one such as "012" are stored and compared
            ' as different strings.
            If ((String.Equals(Me._Cislosetreni, value) = False) _
                        OrElse (Not (String.Equals(Me._Cislosetreni, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Cislosetreni = value
                Me.SendPropertyChanged("Cislosetreni")
            End If
        End Set
    End Property
    Private _Cislosetreni As String
    <Column(Name:="cstyp", Storage:="_Cstyp", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Cstyp() As String
        Get
            Return Me._Cstyp
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Cstyp, value) = False) _
                        OrElse (Not (String.Equals(Me._Cstyp, value) = True))) Then
                Me.SendPropertyChanging()
                ' Cstyp is the first of a group of four columns ending at Csss. The class treats
                ' each as a separate setting with no shared logic.
                Me._Cstyp = value
                Me.SendPropertyChanged("Cstyp")
            End If
        End Set
    End Property
    Private _Cstyp As String


    <Column(Name:="csvs", Storage:="_Csvs", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Csvs() As String
        Get
            Return Me._Csvs
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Csvs, value) = False) _
                        OrElse (Not (String.Equals(Me._Csvs, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Csvs = value
                Me.SendPropertyChanged("Csvs")
            End If
        End Set
    End Property
    Private _Csvs As String

    <Column(Name:="csusess", Storage:="_Csusess", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Csusess() As String
        Get
            Return Me._Csusess
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Csusess, value) = False) _
                        OrElse (Not (String.Equals(Me._Csusess, value) = True))) Then
                Me.SendPropertyChanging()
                ' Reading back right after this assignment returns the new Csusess even before
                ' PropertyChanged has reached all listeners, because the field is already set.
                Me._Csusess = value
                Me.SendPropertyChanged("Csusess")
            End If
        End Set
    End Property
    Private _Csusess As String


    <Column(Name:="csss", Storage:="_Csss", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Csss() As String
        Get
            Return Me._Csss
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Csss, value) = False) _
                        OrElse (Not (String.Equals(Me._Csss, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Csss = value
                Me.SendPropertyChanged("Csss")
            End If
        End Set
    End Property
    Private _Csss As String


    <Column(Name:="ooaskfortemplate", Storage:="_Ooaskfortemplate", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Ooaskfortemplate() As String
        Get
            Return Me._Ooaskfortemplate
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Ooaskfortemplate, value) = False) _
                        OrElse (Not (String.Equals(Me._Ooaskfortemplate, value) = True))) Then
                Me.SendPropertyChanging()
                ' Whatever text is assigned here is saved as is. The class does not interpret
                ' Ooaskfortemplate as a flag or a number.
                Me._Ooaskfortemplate = value
                Me.SendPropertyChanged("Ooaskfortemplate")
            End If
        End Set
    End Property
    Private _Ooaskfortemplate As String


    <Column(Name:="moznostiTab", Storage:="_MoznostiTab", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property MoznostiTab() As String
        Get
            Return Me._MoznostiTab
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._MoznostiTab, value) = False) _
                        OrElse (Not (String.Equals(Me._MoznostiTab, value) = True))) Then
                Me.SendPropertyChanging()
                ' The mapped column name moznostiTab keeps the lower-case first letter and the
                ' upper-case T as written. Generated SQL uses the name exactly as given in the
                ' attribute.
                Me._MoznostiTab = value
                Me.SendPropertyChanged("MoznostiTab")
            End If
        End Set
    End Property
    Private _MoznostiTab As String

    <Column(Name:="platna", Storage:="_Platna", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Platna() As String
        Get
            Return Me._Platna
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Platna, value) = False) _
                        OrElse (Not (String.Equals(Me._Platna, value) = True))) Then
                Me.SendPropertyChanging()
                ' Platna, like the other text settings, is not parsed here. A caller that stores a
                ' flag has to write and read the same spelling for it to compare equal.
                Me._Platna = value
                Me.SendPropertyChanged("Platna")
            End If
        End Set
    End Property
    Private _Platna As String

    <Column(Name:="jideldatum", Storage:="_Jideldatum", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Jideldatum() As String
        Get
            ' This is one more date-like text column. A reader that parses it has to allow for
            ' Nothing and for text in a format it does not expect.
            Return Me._Jideldatum
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Jideldatum, value) = False) _
                        OrElse (Not (String.Equals(Me._Jideldatum, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Jideldatum = value
                Me.SendPropertyChanged("Jideldatum")
            End If
        End Set
    End Property
    Private _Jideldatum As String

    <Column(Name:="pokladnasort", Storage:="_Pokladnasort", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Pokladnasort() As String
        Get
            Return Me._Pokladnasort
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Pokladnasort, value) = False) _
                        OrElse (Not (String.Equals(Me._Pokladnasort, value) = True))) Then
                Me.SendPropertyChanging()
                ' Pokladnasort and Pokladnafilter are stored side by side but independently.
                ' Nothing checks one against the other.
                Me._Pokladnasort = value
                Me.SendPropertyChanged("Pokladnasort")
            End If
        End Set
    End Property
    Private _Pokladnasort As String

    <Column(Name:="pokladnafilter", Storage:="_Pokladnafilter", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Pokladnafilter() As String
        Get
            Return Me._Pokladnafilter
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Pokladnafilter, value) = False) _
                        OrElse (Not (String.Equals(Me._Pokladnafilter, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Pokladnafilter = value
                Me.SendPropertyChanged("Pokladnafilter")
            End If
        End Set
    End Property
    Private _Pokladnafilter As String
    ''' <summary>
    ''' Each end of this date range is a separate text column. Nothing here converts the values
    ''' or checks that the start is not after the end.
    ''' </summary>
    <Column(Name:="frmUkonyPoOkrscichDatumOd", Storage:="_FrmUkonyPoOkrscichDatumOd", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FrmUkonyPoOkrscichDatumOd() As String
        Get
            Return Me._FrmUkonyPoOkrscichDatumOd
        End Get
        Set(ByVal value As String)
            ' The setter accepts a start value even if the stored end is earlier. Assigning Od
            ' then Do, or Do then Od, gives the same final record.
            If ((String.Equals(Me._FrmUkonyPoOkrscichDatumOd, value) = False) _
                        OrElse (Not (String.Equals(Me._FrmUkonyPoOkrscichDatumOd, value) = True))) Then
                Me.SendPropertyChanging()
                Me._FrmUkonyPoOkrscichDatumOd = value
                Me.SendPropertyChanged("FrmUkonyPoOkrscichDatumOd")
            End If
        End Set
    End Property
    Private _FrmUkonyPoOkrscichDatumOd As String

    <Column(Name:="frmUkonyPoOkrscichDatumDo", Storage:="_FrmUkonyPoOkrscichDatumDo", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FrmUkonyPoOkrscichDatumDo() As String
        Get
            Return Me._FrmUkonyPoOkrscichDatumDo
        End Get
        Set(ByVal value As String)
            ' Each end of the range raises its own events. Changing both ends produces two
            ' PropertyChanging calls, and only the first one takes the record's snapshot.
            If ((String.Equals(Me._FrmUkonyPoOkrscichDatumDo, value) = False) _
                        OrElse (Not (String.Equals(Me._FrmUkonyPoOkrscichDatumDo, value) = True))) Then
                Me.SendPropertyChanging()
                Me._FrmUkonyPoOkrscichDatumDo = value
                Me.SendPropertyChanged("FrmUkonyPoOkrscichDatumDo")
            End If
        End Set
    End Property
    Private _FrmUkonyPoOkrscichDatumDo As String


    <Column(Name:="frmUkonyPoOkrscichchkalsi", Storage:="_FrmUkonyPoOkrscichchkalsi", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FrmUkonyPoOkrscichchkalsi() As String
        Get
            Return Me._FrmUkonyPoOkrscichchkalsi
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._FrmUkonyPoOkrscichchkalsi, value) = False) _
                        OrElse (Not (String.Equals(Me._FrmUkonyPoOkrscichchkalsi, value) = True))) Then
                Me.SendPropertyChanging()
                ' The value is whatever text the caller assigns, and no conversion to Boolean
                ' happens here for FrmUkonyPoOkrscichchkalsi.
                Me._FrmUkonyPoOkrscichchkalsi = value
                Me.SendPropertyChanged("FrmUkonyPoOkrscichchkalsi")
            End If
        End Set
    End Property
    Private _FrmUkonyPoOkrscichchkalsi As String

    <Column(Name:="kartashow", Storage:="_Kartashow", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Kartashow() As String
        Get
            Return Me._Kartashow
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Kartashow, value) = False) _
                        OrElse (Not (String.Equals(Me._Kartashow, value) = True))) Then
                Me.SendPropertyChanging()
                ' Assigning Nothing over a stored value is a change, because String.Equals of text
                ' and Nothing is False. The next submit then writes NULL to kartashow.
                Me._Kartashow = value
                Me.SendPropertyChanged("Kartashow")
            End If
        End Set
    End Property
    Private _Kartashow As String
    <Column(Name:="rozhTisk", Storage:="_RozhTisk", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property RozhTisk() As String
        Get
            Return Me._RozhTisk
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._RozhTisk, value) = False) _
                        OrElse (Not (String.Equals(Me._RozhTisk, value) = True))) Then
                Me.SendPropertyChanging()
                ' RozhTisk follows directly after the Kartashow field, but the two are unrelated
                ' mappings with separate columns.
                Me._RozhTisk = value
                Me.SendPropertyChanged("RozhTisk")
            End If
        End Set
    End Property
    Private _RozhTisk As String

    ''' <summary>
    ''' A second date range kept as two independent text columns. The same rules apply as for
    ''' the range above: no conversion and no ordering check.
    ''' </summary>
    <Column(Name:="frmObdobiLibDatumOd", Storage:="_FrmObdobiLibDatumOd", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FrmObdobiLibDatumOd() As String
        Get
            Return Me._FrmObdobiLibDatumOd
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._FrmObdobiLibDatumOd, value) = False) _
                        OrElse (Not (String.Equals(Me._FrmObdobiLibDatumOd, value) = True))) Then
                Me.SendPropertyChanging()
                ' As with the other range, the start is stored as it is. An empty or unparsable
                ' value is saved just as it was assigned.
                Me._FrmObdobiLibDatumOd = value
                Me.SendPropertyChanged("FrmObdobiLibDatumOd")
            End If
        End Set
    End Property
    Private _FrmObdobiLibDatumOd As String

    <Column(Name:="frmObdobiLibDatumDo", Storage:="_FrmObdobiLibDatumDo", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FrmObdobiLibDatumDo() As String
        Get
            Return Me._FrmObdobiLibDatumDo
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._FrmObdobiLibDatumDo, value) = False) _
                        OrElse (Not (String.Equals(Me._FrmObdobiLibDatumDo, value) = True))) Then
                Me.SendPropertyChanging()
                ' Changing the end of this range does not affect FrmUkonyPoOkrscichDatumDo. The
                ' two ranges are separate column pairs.
                Me._FrmObdobiLibDatumDo = value
                Me.SendPropertyChanged("FrmObdobiLibDatumDo")
            End If
        End Set
    End Property
    Private _FrmObdobiLibDatumDo As String

    ''' <summary>
    ''' The columns through Ucetslozenka keep their own set of values, separate from the
    ''' similarly named columns above. Changing one set does not change the other.
    ''' </summary>
    <Column(Name:="cstypslozenka", Storage:="_Cstypslozenka", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Cstypslozenka() As String
        Get
            Return Me._Cstypslozenka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Cstypslozenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Cstypslozenka, value) = True))) Then
                Me.SendPropertyChanging()
                ' Any assignment here affects only cstypslozenka. The record keeps Cstyp at its
                ' own value.
                Me._Cstypslozenka = value
                Me.SendPropertyChanged("Cstypslozenka")
            End If
        End Set
    End Property
    Private _Cstypslozenka As String


    <Column(Name:="csvsslozenka", Storage:="_Csvsslozenka", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Csvsslozenka() As String
        Get
            Return Me._Csvsslozenka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Csvsslozenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Csvsslozenka, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Csvsslozenka = value
                Me.SendPropertyChanged("Csvsslozenka")
            End If
        End Set
    End Property
    Private _Csvsslozenka As String

    <Column(Name:="csusessslozenka", Storage:="_Csusessslozenka", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Csusessslozenka() As String
        Get
            Return Me._Csusessslozenka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Csusessslozenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Csusessslozenka, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Csusessslozenka = value
                Me.SendPropertyChanged("Csusessslozenka")
            End If
        End Set
    End Property
    Private _Csusessslozenka As String


    <Column(Name:="csssslozenka", Storage:="_Csssslozenka", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Csssslozenka() As String
        Get
            Return Me._Csssslozenka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Csssslozenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Csssslozenka, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Csssslozenka = value
                Me.SendPropertyChanged("Csssslozenka")
            End If
        End Set
    End Property
    Private _Csssslozenka As String

    ''' <summary>
    ''' The three address lines allow 50 characters each, more than the neighbouring
    ''' 20-character columns. A line that does not fit fails at submit time.
    ''' </summary>
    <Column(Name:="adresa1slozenka", Storage:="_Adresa1slozenka", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Adresa1slozenka() As String
        Get
            ' Three 50-character columns are used here rather than one wider one. A caller that
            ' splits longer text across them has to cut it itself, and a 51-character line fails
            ' at submit even if the other two lines are empty.
            Return Me._Adresa1slozenka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Adresa1slozenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Adresa1slozenka, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Adresa1slozenka = value
                Me.SendPropertyChanged("Adresa1slozenka")
            End If
        End Set
    End Property
    Private _Adresa1slozenka As String


    <Column(Name:="adresa2slozenka", Storage:="_Adresa2slozenka", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Adresa2slozenka() As String
        Get
            Return Me._Adresa2slozenka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Adresa2slozenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Adresa2slozenka, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Adresa2slozenka = value
                Me.SendPropertyChanged("Adresa2slozenka")
            End If
        End Set
    End Property
    Private _Adresa2slozenka As String


    <Column(Name:="adresa3slozenka", Storage:="_Adresa3slozenka", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Adresa3slozenka() As String
        Get
            Return Me._Adresa3slozenka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Adresa3slozenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Adresa3slozenka, value) = True))) Then
                Me.SendPropertyChanging()
                ' Each address line can be Nothing independently. A reader joining the three lines
                ' has to skip or replace the ones that are Nothing.
                Me._Adresa3slozenka = value
                Me.SendPropertyChanged("Adresa3slozenka")
            End If
        End Set
    End Property
    Private _Adresa3slozenka As String


    <Column(Name:="ucetslozenka", Storage:="_Ucetslozenka", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Ucetslozenka() As String
        Get
            Return Me._Ucetslozenka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Ucetslozenka, value) = False) _
                        OrElse (Not (String.Equals(Me._Ucetslozenka, value) = True))) Then
                Me.SendPropertyChanging()
                ' Ucetslozenka is separate from UcetFa and Fucet. Each of the three keeps its own
                ' text.
                Me._Ucetslozenka = value
                Me.SendPropertyChanged("Ucetslozenka")
            End If
        End Set
    End Property
    Private _Ucetslozenka As String


    ''' <summary>
    ''' No Name is given, so the column is LastUpdateCheck. It is kept as text, and any
    ''' comparison with the current time has to parse it first.
    ''' </summary>
    <Column(Storage:="_LastUpdateCheck", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property LastUpdateCheck() As String
        Get
            ' A row never saved with this column gives Nothing. Parsing Nothing fails, so code
            ' comparing it with the current time has to handle Nothing as a separate case.
            Return Me._LastUpdateCheck
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._LastUpdateCheck, value) = False) _
                        OrElse (Not (String.Equals(Me._LastUpdateCheck, value) = True))) Then
                Me.SendPropertyChanging()
                Me._LastUpdateCheck = value
                Me.SendPropertyChanged("LastUpdateCheck")
            End If
        End Set
    End Property
    Private _LastUpdateCheck As String


#Region " Běžné vlastnosti aktualizací"
    ''' <summary>
    ''' A text column with no version format applied here. Comparing two such strings ordinally
    ''' does not order numeric parts by value.
    ''' </summary>
    <Column(Name:="verze", Storage:="_Verze", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Verze() As String
        Get
            Return Me._Verze
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Verze, value) = False) _
                        OrElse (Not (String.Equals(Me._Verze, value) = True))) Then
                Me.SendPropertyChanging()
                ' Saving a new Verze does not touch LastUpdateCheck or Verze4. Each has to be
                ' assigned on its own if several are meant to change together.
                Me._Verze = value
                Me.SendPropertyChanged("Verze")
            End If
        End Set
    End Property
    Private _Verze As String

    ''' <summary>
    ''' With no Name, the column is SkupinaUkonuCombo, exactly as the property is spelled.
    ''' </summary>
    <Column(Storage:="_SkupinaUkonuCombo", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SkupinaUkonuCombo() As String
        Get
            Return Me._SkupinaUkonuCombo
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._SkupinaUkonuCombo, value) = False) _
                        OrElse (Not (String.Equals(Me._SkupinaUkonuCombo, value) = True))) Then
                Me.SendPropertyChanging()
                Me._SkupinaUkonuCombo = value
                Me.SendPropertyChanged("SkupinaUkonuCombo")
            End If
        End Set
    End Property
    Private _SkupinaUkonuCombo As String

    <Column(Name:="razeniplachty", Storage:="_Razeniplachty", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Razeniplachty() As String
        Get
            Return Me._Razeniplachty
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Razeniplachty, value) = False) _
                        OrElse (Not (String.Equals(Me._Razeniplachty, value) = True))) Then
                Me.SendPropertyChanging()
                ' Like all settings here, Razeniplachty holds only text. Any order it may describe
                ' is interpreted elsewhere, not in this class.
                Me._Razeniplachty = value
                Me.SendPropertyChanged("Razeniplachty")
            End If
        End Set
    End Property
    Private _Razeniplachty As String

    ''' <summary>
    ''' A separate text column from Verze. Updating one leaves the other as it was.
    ''' </summary>
    <Column(Name:="verze4", Storage:="_Verze4", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Verze4() As String
        Get
            Return Me._Verze4
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Verze4, value) = False) _
                        OrElse (Not (String.Equals(Me._Verze4, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Verze4 = value
                Me.SendPropertyChanged("Verze4")
            End If
        End Set
    End Property
    Private _Verze4 As String

    <Column(Name:="podporalogin", Storage:="_Podporalogin", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Podporalogin() As String
        Get
            Return Me._Podporalogin
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Podporalogin, value) = False) _
                        OrElse (Not (String.Equals(Me._Podporalogin, value) = True))) Then
                Me.SendPropertyChanging()
                ' The value is stored and returned unchanged. This class applies no transformation
                ' to Podporalogin before it reaches the column.
                Me._Podporalogin = value
                Me.SendPropertyChanged("Podporalogin")
            End If
        End Set
    End Property
    Private _Podporalogin As String
    <Column(Name:="netisknoutpredal", Storage:="_Netisknoutpredal", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Netisknoutpredal() As String
        Get
            Return Me._Netisknoutpredal
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Netisknoutpredal, value) = False) _
                        OrElse (Not (String.Equals(Me._Netisknoutpredal, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Netisknoutpredal = value
                Me.SendPropertyChanged("Netisknoutpredal")
            End If
        End Set
    End Property
    Private _Netisknoutpredal As String

    ''' <summary>
    ''' Netisknoutpredal and Tisknoutpredal are two columns. Setting one does not clear or change
    ''' the other, so both can hold values at the same time.
    ''' </summary>
    <Column(Name:="tisknoutpredal", Storage:="_Tisknoutpredal", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Tisknoutpredal() As String
        Get
            Return Me._Tisknoutpredal
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Tisknoutpredal, value) = False) _
                        OrElse (Not (String.Equals(Me._Tisknoutpredal, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Tisknoutpredal = value
                Me.SendPropertyChanged("Tisknoutpredal")
            End If
        End Set
    End Property
    Private _Tisknoutpredal As String
    ''' <summary>
    ''' Allows 100 characters, unlike the 20-character columns around it.
    ''' </summary>
    <Column(Name:="nadpisstvrzenky", Storage:="_Nadpisstvrzenky", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Nadpisstvrzenky() As String
        Get
            Return Me._Nadpisstvrzenky
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Nadpisstvrzenky, value) = False) _
                        OrElse (Not (String.Equals(Me._Nadpisstvrzenky, value) = True))) Then
                Me.SendPropertyChanging()
                ' At 100 characters this column is wider than its 20-character neighbours, so text
                ' that fits here may not fit when copied into one of them.
                Me._Nadpisstvrzenky = value
                Me.SendPropertyChanged("Nadpisstvrzenky")
            End If
        End Set
    End Property
    Private _Nadpisstvrzenky As String
#End Region
#Region " Info o práci"
    ''' <summary>
    ''' These columns repeat the 20-character limit and the shared setter pattern. They are
    ''' independent of the similarly named invoice columns above, so each set has to be saved on
    ''' its own.
    ''' </summary>
    <Column(Name:="fnazev", Storage:="_Fnazev", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fnazev() As String
        Get
            Return Me._Fnazev
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fnazev, value) = False) _
                        OrElse (Not (String.Equals(Me._Fnazev, value) = True))) Then
                Me.SendPropertyChanging()
                ' Fnazev starts a group of columns whose names begin with F. Each has its own
                ' field, and none is derived from another.
                Me._Fnazev = value
                Me.SendPropertyChanged("Fnazev")
            End If
        End Set
    End Property
    Private _Fnazev As String

    <Column(Name:="fjmeno", Storage:="_Fjmeno", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fjmeno() As String
        Get
            Return Me._Fjmeno
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fjmeno, value) = False) _
                        OrElse (Not (String.Equals(Me._Fjmeno, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Fjmeno = value
                Me.SendPropertyChanged("Fjmeno")
            End If
        End Set
    End Property
    Private _Fjmeno As String

    <Column(Name:="fprijmeni", Storage:="_Fprijmeni", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fprijmeni() As String
        Get
            Return Me._Fprijmeni
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fprijmeni, value) = False) _
                        OrElse (Not (String.Equals(Me._Fprijmeni, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Fprijmeni = value
                Me.SendPropertyChanged("Fprijmeni")
            End If
        End Set
    End Property
    Private _Fprijmeni As String
    <Column(Name:="fulice", Storage:="_Fulice", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fulice() As String
        Get
            Return Me._Fulice
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fulice, value) = False) _
                        OrElse (Not (String.Equals(Me._Fulice, value) = True))) Then
                Me.SendPropertyChanging()
                ' Fulice is declared directly after the Fprijmeni field with no blank line between
                ' them. The mappings are still separate, and the layout has no effect.
                Me._Fulice = value
                Me.SendPropertyChanged("Fulice")
            End If
        End Set
    End Property
    Private _Fulice As String
    <Column(Name:="fpsc", Storage:="_Fpsc", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fpsc() As String
        Get
            Return Me._Fpsc
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fpsc, value) = False) _
                        OrElse (Not (String.Equals(Me._Fpsc, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Fpsc = value
                Me.SendPropertyChanged("Fpsc")
            End If
        End Set
    End Property
    Private _Fpsc As String
    <Column(Name:="fmesto", Storage:="_Fmesto", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fmesto() As String
        Get
            Return Me._Fmesto
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fmesto, value) = False) _
                        OrElse (Not (String.Equals(Me._Fmesto, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Fmesto = value
                Me.SendPropertyChanged("Fmesto")
            End If
        End Set
    End Property
    Private _Fmesto As String

    <Column(Name:="fico", Storage:="_Fico", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fico() As String
        Get
            Return Me._Fico
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fico, value) = False) _
                        OrElse (Not (String.Equals(Me._Fico, value) = True))) Then
                Me.SendPropertyChanging()
                ' Stored as text, so a value like "00123" keeps its leading zeros and is compared
                ' character by character in this setter.
                Me._Fico = value
                Me.SendPropertyChanged("Fico")
            End If
        End Set
    End Property
    Private _Fico As String
    <Column(Name:="fdic", Storage:="_Fdic", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fdic() As String
        Get
            Return Me._Fdic
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fdic, value) = False) _
                        OrElse (Not (String.Equals(Me._Fdic, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Fdic = value
                Me.SendPropertyChanged("Fdic")
            End If
        End Set
    End Property
    Private _Fdic As String
    <Column(Name:="fbanka", Storage:="_Fbanka", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fbanka() As String
        Get
            Return Me._Fbanka
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fbanka, value) = False) _
                        OrElse (Not (String.Equals(Me._Fbanka, value) = True))) Then
                Me.SendPropertyChanging()
                Me._Fbanka = value
                Me.SendPropertyChanged("Fbanka")
            End If
        End Set
    End Property
    Private _Fbanka As String
    <Column(Name:="fucet", Storage:="_Fucet", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Fucet() As String
        Get
            Return Me._Fucet
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Fucet, value) = False) _
                        OrElse (Not (String.Equals(Me._Fucet, value) = True))) Then
                Me.SendPropertyChanging()
                ' Fucet is the last column in this group. As with the others, an edit here reaches
                ' the database only after SubmitChanges succeeds.
                Me._Fucet = value
                Me.SendPropertyChanged("Fucet")
            End If
        End Set
    End Property
    Private _Fucet As String
#End Region

#Region " Denní plán"


    ''' <summary>
    ''' Kept as text like the other date-like columns, with no conversion or range check here.
    ''' </summary>
    <Column(Name:="denniplandatum", Storage:="_Denniplandatum", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
           Public Property Denniplandatum() As String
        Get
            Return Me._Denniplandatum
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Denniplandatum, value) = False) _
                        OrElse (Not (String.Equals(Me._Denniplandatum, value) = True))) Then
                Me.SendPropertyChanging()
                ' Only this date-like column is written when it changes. Poznamkaktrase below is
                ' not touched by this setter.
                Me._Denniplandatum = value
                Me.SendPropertyChanged("Denniplandatum")
            End If
        End Set
    End Property
    Private _Denniplandatum As String

    <Column(Name:="poznamkaktrase", Storage:="_Poznamkaktrase", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Poznamkaktrase() As String
        Get
            Return Me._Poznamkaktrase
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._Poznamkaktrase, value) = False) _
                        OrElse (Not (String.Equals(Me._Poznamkaktrase, value) = True))) Then
                Me.SendPropertyChanging()
                ' Limited to 20 characters by the column type. Longer text stays in memory until a
                ' submit fails on it.
                Me._Poznamkaktrase = value
                Me.SendPropertyChanged("Poznamkaktrase")
            End If
        End Set
    End Property
    Private _Poznamkaktrase As String
#End Region

    ''' <summary>
    ''' The LINQ to SQL change tracker subscribes to this event when the record is attached, and
    ''' it relies on it to notice edits.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Bound controls and any other listeners subscribe here to learn which property has a new
    ''' value.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a subclass can add behaviour. An override still has to raise
    ''' PropertyChanging before the field changes, or the change tracker stops noticing edits to
    ''' this record.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field Visual Basic generates for the
        ' event. It is Nothing while nobody subscribes, for example on an instance that is
        ' neither attached to a DataContext nor bound, and then nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' RaiseEvent calls the handlers synchronously, in the order they subscribed. An
            ' exception from any handler leaves the setter before the field is assigned, so the
            ' property keeps its old value and later handlers are not called.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Each call creates fresh event arguments carrying the name the setter passed. Listeners
    ''' receive that exact string as the name of the changed property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Same guard as above: with no subscriber the arguments are not created and no event
        ' is raised.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' By this point the field already holds the new value and the tracker has its
            ' snapshot. If a handler throws here, the setter fails, but the edit stays pending and
            ' is written on the next submit.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
