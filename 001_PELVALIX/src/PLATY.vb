' Maps one row of dbo.PLATY to an object for LINQ to SQL: three nullable TinyInt columns, twelve
' nullable Money columns and a database-generated integer key. Every setter compares the incoming
' value with its backing field. Only when they differ does it raise PropertyChanging, store the
' value and raise PropertyChanged with the property name, so a change tracker sees the object
' before the field is overwritten. OnValidate connects inserts and updates to validation helpers
' inherited from BaseBusiness. The MetadataType attribute points data-annotation lookups at
' PELVALIX.Metadata.PLATY rather than at this class.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.PLATY))>
<Table(Name:="dbo.PLATY")>
Partial Public Class PLATY
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Every column field is Nullable, so a NULL in the database loads as Nothing; a new instance
    ''' starts with all of them as Nothing and _ID at 0 until an insert assigns it.
    ''' </summary>
    Private _PRAXEDO As System.Nullable(Of Byte)
    Private _PRAXEOD As System.Nullable(Of Byte)
    Private _STUPEN As System.Nullable(Of Byte)
    Private _TRIDA1 As System.Nullable(Of Decimal)
    Private _TRIDA10 As System.Nullable(Of Decimal)
    Private _TRIDA11 As System.Nullable(Of Decimal)
    Private _TRIDA12 As System.Nullable(Of Decimal)
    Private _TRIDA2 As System.Nullable(Of Decimal)
    Private _TRIDA3 As System.Nullable(Of Decimal)
    Private _TRIDA4 As System.Nullable(Of Decimal)
    Private _TRIDA5 As System.Nullable(Of Decimal)
    Private _TRIDA6 As System.Nullable(Of Decimal)
    Private _TRIDA7 As System.Nullable(Of Decimal)
    Private _TRIDA8 As System.Nullable(Of Decimal)
    Private _TRIDA9 As System.Nullable(Of Decimal)
    Private _ID As Integer

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so no object is allocated per change; subscribers therefore cannot tell from these args
    ''' which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Builds a readable label from three columns, falling back to the bare type name if formatting
    ''' throws.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            ' PRAXEOD fills {0} and PRAXEDO fills {1}, the reverse of their declaration order; a
            ' property holding Nothing formats as an empty string rather than failing.
            Return String.Format("Plat pracovníků - Praxe od={0}, Praxe do={1}, Stupen={2}", Me.PRAXEOD, Me.PRAXEDO, Me.STUPEN)
        Catch ex As Exception
        End Try
        ' Reached only when String.Format threw and the exception was swallowed, so ToString never
        ' propagates an error to callers such as list or debugger displays.
        Return Me.GetType.Name
    End Function

    ''' <summary>
    ''' LINQ to SQL looks up a method with this name and signature and calls it with the pending
    ''' change before submitting, so it must keep this exact name and parameter type.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' Validation runs only for Insert and Update and only while the inherited validuj flag is
        ' True; a delete or an unchanged entity skips it.
        If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) AndAlso validuj Then
            ' ValidujDleAnotaci is called before VyhodChyby, so whatever the first call records is
            ' in place when the second runs.
            Me.ValidujDleAnotaci()
            Me.VyhodChyby()
        End If
    End Sub

    ''' <summary>
    ''' Hook called at the end of the constructor; it sets nothing here, so every column of a new
    ''' PLATY stays Nothing.
    ''' </summary>
    Private Sub OnCreated()
    End Sub

    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    ''' <summary>
    ''' UpdateCheck.Never leaves this column out of the optimistic-concurrency WHERE clause that
    ''' LINQ to SQL builds for updates, and every column in this class is mapped the same way.
    ''' </summary>
    <Column(Storage:="_PRAXEDO", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRAXEDO() As System.Nullable(Of Byte)
        Get
            Return Me._PRAXEDO
        End Get
        Set(value As System.Nullable(Of Byte))
            ' Nullable.Equals treats two Nothing values as equal, Nothing against a number as
            ' unequal, and otherwise compares the values, so assigning Nothing to an already-empty
            ' column raises no events.
            If Not Me._PRAXEDO.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PRAXEDO = value
                Me.SendPropertyChanged("PRAXEDO")
            End If
        End Set
    End Property

    <Column(Storage:="_PRAXEOD", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRAXEOD() As System.Nullable(Of Byte)
        Get
            Return Me._PRAXEOD
        End Get
        Set(value As System.Nullable(Of Byte))
            If Not Me._PRAXEOD.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PRAXEOD = value
                Me.SendPropertyChanged("PRAXEOD")
            End If
        End Set
    End Property

    <Column(Storage:="_STUPEN", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property STUPEN() As System.Nullable(Of Byte)
        Get
            Return Me._STUPEN
        End Get
        Set(value As System.Nullable(Of Byte))
            If Not Me._STUPEN.Equals(value) Then
                Me.SendPropertyChanging()
                Me._STUPEN = value
                Me.SendPropertyChanged("STUPEN")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money columns map to Decimal; the twelve TRIDA properties share the same comparison and
    ''' notification pattern as the byte columns.
    ''' </summary>
    <Column(Storage:="_TRIDA1", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA1() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA1
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' Decimal equality ignores scale: with _TRIDA1 at 5.00, assigning 5.0 compares equal,
            ' so the field keeps 5.00 and no change is reported.
            If Not Me._TRIDA1.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA1 = value
                Me.SendPropertyChanged("TRIDA1")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA10", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA10() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA10
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA10.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA10 = value
                Me.SendPropertyChanged("TRIDA10")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA11", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA11() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA11
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA11.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA11 = value
                Me.SendPropertyChanged("TRIDA11")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA12", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA12() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA12
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA12.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA12 = value
                Me.SendPropertyChanged("TRIDA12")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA2", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA2() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA2
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA2.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA2 = value
                Me.SendPropertyChanged("TRIDA2")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA3", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA3() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA3
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA3.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA3 = value
                Me.SendPropertyChanged("TRIDA3")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA4", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA4() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA4
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA4.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA4 = value
                Me.SendPropertyChanged("TRIDA4")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA5", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA5() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA5
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA5.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA5 = value
                Me.SendPropertyChanged("TRIDA5")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA6", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA6() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA6
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA6.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA6 = value
                Me.SendPropertyChanged("TRIDA6")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA7", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA7() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA7
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA7.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA7 = value
                Me.SendPropertyChanged("TRIDA7")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA8", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA8() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA8
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA8.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA8 = value
                Me.SendPropertyChanged("TRIDA8")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA9", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA9() As System.Nullable(Of Decimal)
        Get
            Return Me._TRIDA9
        End Get
        Set(value As System.Nullable(Of Decimal))
            If Not Me._TRIDA9.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TRIDA9 = value
                Me.SendPropertyChanged("TRIDA9")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The key is filled by the database IDENTITY and read back after an insert because of
    ''' AutoSync.OnInsert; setting it by hand before insert has no effect on the value the database
    ''' generates.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' A plain Integer comparison suffices because ID is not nullable.
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before a field is overwritten so a listener can record the old state; the check skips
    ''' RaiseEvent work when nobody has subscribed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If Me.PropertyChangingEvent IsNot Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, this builds new args carrying the property name, so subscribers
    ''' can tell which column changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If Me.PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
