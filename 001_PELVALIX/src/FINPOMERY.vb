' Maps each row of the dbo.FINPOMERY table to an object for LINQ to SQL, with one property per
' column and two references to DUCHOD and ROZHODNUTI rows. Every column setter takes the same
' path: compare with the stored value, and only on a real change raise PropertyChanging, write the
' backing field, then raise PropertyChanged with the property name. This order lets a change
' tracker copy the original state before the write. The integer columns TYPDUCHODU and ROZHODNUTI
' share their backing fields with the association properties TYPDUCHODUDUCHOD and
' ROZHODNUTIROZHODNUTI, which keep the key, the EntityRef and the other side's FINPOMERies
' collection in step. Once an association has been loaded or assigned, its key can change only
' through the association property.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' The Table attribute binds the class to dbo.FINPOMERY, so LINQ to SQL builds these objects from
''' query results and turns their recorded changes into INSERT and UPDATE statements.
''' </summary>
<Table([Name]:="dbo.FINPOMERY")>  _
Public Class FINPOMERY
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so no allocation happens per change; listeners learn only that some property of this row is
    ''' about to change, not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Nullable fields let Nothing stand for a database NULL; a new instance starts with every
    ''' nullable column at Nothing until a setter or the loader fills it.
    ''' </summary>
    Private _CLENSPB As System.Nullable(Of Boolean)
    
    Private _COJEDALSIPRIJEM1 As String
    
    Private _COJEDALSIPRIJEM2 As String
    
    Private _COJEDALSIPRIJEM3 As String
    
    Private _COJEDALSIVYDAJ1 As String
    
    Private _COJEDALSIVYDAJ2 As String
    
    Private _COJEDALSIVYDAJ3 As String
    
    Private _DALSIPRIJEM1 As System.Nullable(Of Decimal)
    
    Private _DALSIPRIJEM2 As System.Nullable(Of Decimal)
    
    Private _DALSIPRIJEM3 As System.Nullable(Of Decimal)
    
    Private _DALSIVYDAJ1 As System.Nullable(Of Decimal)
    
    Private _DALSIVYDAJ2 As System.Nullable(Of Decimal)
    
    Private _DALSIVYDAJ3 As System.Nullable(Of Decimal)
    
    Private _DIETAPRISPEVEK As System.Nullable(Of Decimal)
    
    Private _DUCHOD As System.Nullable(Of Decimal)
    
    Private _FINPOMERYPARTNERA As System.Nullable(Of Integer)
    
    Private _NAJEM As System.Nullable(Of Decimal)
    
    Private _PLBEZMOCNOST As System.Nullable(Of Decimal)
    
    Private _PLPRISPEVKY As System.Nullable(Of Decimal)
    
    Private _PRIJEM As System.Nullable(Of Decimal)
    
    Private _ROZHODNUTI As System.Nullable(Of Integer)
    
    Private _SOCPOTREBNOST As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' Byte matches the TinyInt column, so values are limited to 0 through 255 by the type itself.
    ''' </summary>
    Private _SPOLPOSUZ As System.Nullable(Of Byte)
    
    Private _TYPDUCHODU As System.Nullable(Of Integer)
    
    Private _ZMDOMACNOST As System.Nullable(Of Decimal)
    
    Private _ZMVYZIVA As System.Nullable(Of Decimal)
    
    Private _ZTPPRISPEVEK As System.Nullable(Of Decimal)
    
    Private _ID As Integer
    
    ''' <summary>
    ''' Unlike the nullable fields, this Boolean maps to a NOT NULL column and starts as False on a
    ''' new instance.
    ''' </summary>
    Private _NEZADAVAT As Boolean
    
    ''' <summary>
    ''' Holds the lazily loaded or explicitly assigned DUCHOD row; TYPDUCHODU is the key column that
    ''' points at it.
    ''' </summary>
    Private _TYPDUCHODUDUCHOD As EntityRef(Of DUCHOD)
    
    Private _ROZHODNUTIROZHODNUTI As EntityRef(Of ROZHODNUTI)
    
    ''' <summary>
    ''' Both EntityRef fields are structures, so casting Nothing gives their default value: no
    ''' entity and HasLoadedOrAssignedValue False, which the key setters and association setters
    ''' test later.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TYPDUCHODUDUCHOD = CType(Nothing,EntityRef(Of DUCHOD))
        Me._ROZHODNUTIROZHODNUTI = CType(Nothing,EntityRef(Of ROZHODNUTI))
    End Sub
    
    ''' <summary>
    ''' UpdateCheck.Never, used on every column here, keeps the column out of optimistic concurrency
    ''' checks, so an update is not rejected because another user changed this column in the
    ''' meantime.
    ''' </summary>
    <Column(Storage:="_CLENSPB", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CLENSPB() As System.Nullable(Of Boolean)
        Get
            Return Me._CLENSPB
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing against a value as
            ' unequal; for example, with the field Nothing and value False the test fails the
            ' equality, so the change and both events go ahead.
            If (Not (Me._CLENSPB.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._CLENSPB = value
                Me.SendPropertyChanged("CLENSPB")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The 20-character limit from NVarChar(20) is stated only in the mapping; the setter stores
    ''' any length it is given.
    ''' </summary>
    <Column(Storage:="_COJEDALSIPRIJEM1", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property COJEDALSIPRIJEM1() As String
        Get
            Return Me._COJEDALSIPRIJEM1
        End Get
        Set
            ' The shared String.Equals compares ordinally and accepts Nothing on either side:
            ' "abc" against "abc" raises no events, while "abc" against "ABC" counts as a change.
            If (String.Equals(Me._COJEDALSIPRIJEM1, value) = false) Then
                Me.SendPropertyChanging
                Me._COJEDALSIPRIJEM1 = value
                Me.SendPropertyChanged("COJEDALSIPRIJEM1")
            End If
        End Set
    End Property
    
    <Column(Storage:="_COJEDALSIPRIJEM2", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property COJEDALSIPRIJEM2() As String
        Get
            Return Me._COJEDALSIPRIJEM2
        End Get
        Set
            If (String.Equals(Me._COJEDALSIPRIJEM2, value) = false) Then
                Me.SendPropertyChanging
                Me._COJEDALSIPRIJEM2 = value
                Me.SendPropertyChanged("COJEDALSIPRIJEM2")
            End If
        End Set
    End Property
    
    <Column(Storage:="_COJEDALSIPRIJEM3", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property COJEDALSIPRIJEM3() As String
        Get
            Return Me._COJEDALSIPRIJEM3
        End Get
        Set
            If (String.Equals(Me._COJEDALSIPRIJEM3, value) = false) Then
                Me.SendPropertyChanging
                Me._COJEDALSIPRIJEM3 = value
                Me.SendPropertyChanged("COJEDALSIPRIJEM3")
            End If
        End Set
    End Property
    
    <Column(Storage:="_COJEDALSIVYDAJ1", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property COJEDALSIVYDAJ1() As String
        Get
            Return Me._COJEDALSIVYDAJ1
        End Get
        Set
            If (String.Equals(Me._COJEDALSIVYDAJ1, value) = false) Then
                Me.SendPropertyChanging
                Me._COJEDALSIVYDAJ1 = value
                Me.SendPropertyChanged("COJEDALSIVYDAJ1")
            End If
        End Set
    End Property
    
    <Column(Storage:="_COJEDALSIVYDAJ2", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property COJEDALSIVYDAJ2() As String
        Get
            Return Me._COJEDALSIVYDAJ2
        End Get
        Set
            If (String.Equals(Me._COJEDALSIVYDAJ2, value) = false) Then
                Me.SendPropertyChanging
                Me._COJEDALSIVYDAJ2 = value
                Me.SendPropertyChanged("COJEDALSIVYDAJ2")
            End If
        End Set
    End Property
    
    <Column(Storage:="_COJEDALSIVYDAJ3", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property COJEDALSIVYDAJ3() As String
        Get
            Return Me._COJEDALSIVYDAJ3
        End Get
        Set
            If (String.Equals(Me._COJEDALSIVYDAJ3, value) = false) Then
                Me.SendPropertyChanging
                Me._COJEDALSIVYDAJ3 = value
                Me.SendPropertyChanged("COJEDALSIVYDAJ3")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money columns map to Decimal, so amounts keep exact decimal digits rather than binary
    ''' floating-point rounding.
    ''' </summary>
    <Column(Storage:="_DALSIPRIJEM1", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DALSIPRIJEM1() As System.Nullable(Of Decimal)
        Get
            Return Me._DALSIPRIJEM1
        End Get
        Set
            If (Not (Me._DALSIPRIJEM1.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._DALSIPRIJEM1 = value
                Me.SendPropertyChanged("DALSIPRIJEM1")
            End If
        End Set
    End Property
    
    <Column(Storage:="_DALSIPRIJEM2", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DALSIPRIJEM2() As System.Nullable(Of Decimal)
        Get
            Return Me._DALSIPRIJEM2
        End Get
        Set
            If (Not (Me._DALSIPRIJEM2.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._DALSIPRIJEM2 = value
                Me.SendPropertyChanged("DALSIPRIJEM2")
            End If
        End Set
    End Property
    
    <Column(Storage:="_DALSIPRIJEM3", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DALSIPRIJEM3() As System.Nullable(Of Decimal)
        Get
            Return Me._DALSIPRIJEM3
        End Get
        Set
            If (Not (Me._DALSIPRIJEM3.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._DALSIPRIJEM3 = value
                Me.SendPropertyChanged("DALSIPRIJEM3")
            End If
        End Set
    End Property
    
    <Column(Storage:="_DALSIVYDAJ1", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DALSIVYDAJ1() As System.Nullable(Of Decimal)
        Get
            Return Me._DALSIVYDAJ1
        End Get
        Set
            If (Not (Me._DALSIVYDAJ1.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._DALSIVYDAJ1 = value
                Me.SendPropertyChanged("DALSIVYDAJ1")
            End If
        End Set
    End Property
    
    <Column(Storage:="_DALSIVYDAJ2", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DALSIVYDAJ2() As System.Nullable(Of Decimal)
        Get
            Return Me._DALSIVYDAJ2
        End Get
        Set
            If (Not (Me._DALSIVYDAJ2.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._DALSIVYDAJ2 = value
                Me.SendPropertyChanged("DALSIVYDAJ2")
            End If
        End Set
    End Property
    
    <Column(Storage:="_DALSIVYDAJ3", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DALSIVYDAJ3() As System.Nullable(Of Decimal)
        Get
            Return Me._DALSIVYDAJ3
        End Get
        Set
            If (Not (Me._DALSIVYDAJ3.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._DALSIVYDAJ3 = value
                Me.SendPropertyChanged("DALSIVYDAJ3")
            End If
        End Set
    End Property
    
    <Column(Storage:="_DIETAPRISPEVEK", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DIETAPRISPEVEK() As System.Nullable(Of Decimal)
        Get
            Return Me._DIETAPRISPEVEK
        End Get
        Set
            If (Not (Me._DIETAPRISPEVEK.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._DIETAPRISPEVEK = value
                Me.SendPropertyChanged("DIETAPRISPEVEK")
            End If
        End Set
    End Property
    
    <Column(Storage:="_DUCHOD", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DUCHOD() As System.Nullable(Of Decimal)
        Get
            Return Me._DUCHOD
        End Get
        Set
            If (Not (Me._DUCHOD.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._DUCHOD = value
                Me.SendPropertyChanged("DUCHOD")
            End If
        End Set
    End Property
    
    <Column(Storage:="_FINPOMERYPARTNERA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FINPOMERYPARTNERA() As System.Nullable(Of Integer)
        Get
            Return Me._FINPOMERYPARTNERA
        End Get
        Set
            If (Not (Me._FINPOMERYPARTNERA.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._FINPOMERYPARTNERA = value
                Me.SendPropertyChanged("FINPOMERYPARTNERA")
            End If
        End Set
    End Property
    
    <Column(Storage:="_NAJEM", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NAJEM() As System.Nullable(Of Decimal)
        Get
            Return Me._NAJEM
        End Get
        Set
            If (Not (Me._NAJEM.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._NAJEM = value
                Me.SendPropertyChanged("NAJEM")
            End If
        End Set
    End Property
    
    <Column(Storage:="_PLBEZMOCNOST", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PLBEZMOCNOST() As System.Nullable(Of Decimal)
        Get
            Return Me._PLBEZMOCNOST
        End Get
        Set
            If (Not (Me._PLBEZMOCNOST.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._PLBEZMOCNOST = value
                Me.SendPropertyChanged("PLBEZMOCNOST")
            End If
        End Set
    End Property
    
    <Column(Storage:="_PLPRISPEVKY", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PLPRISPEVKY() As System.Nullable(Of Decimal)
        Get
            Return Me._PLPRISPEVKY
        End Get
        Set
            If (Not (Me._PLPRISPEVKY.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._PLPRISPEVKY = value
                Me.SendPropertyChanged("PLPRISPEVKY")
            End If
        End Set
    End Property
    
    <Column(Storage:="_PRIJEM", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PRIJEM() As System.Nullable(Of Decimal)
        Get
            Return Me._PRIJEM
        End Get
        Set
            If (Not (Me._PRIJEM.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._PRIJEM = value
                Me.SendPropertyChanged("PRIJEM")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Foreign key column for ROZHODNUTIROZHODNUTI; the setter below guards it against drifting
    ''' from the referenced row.
    ''' </summary>
    <Column(Storage:="_ROZHODNUTI", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ROZHODNUTI() As System.Nullable(Of Integer)
        Get
            Return Me._ROZHODNUTI
        End Get
        Set
            ' The equality test runs before the guard, so writing the key's current value again is
            ' a no-op and never throws, even when the association is loaded.
            If (Not (Me._ROZHODNUTI.Equals(value) = true)) Then
                ' Once the ROZHODNUTI row has been loaded or assigned, changing the key alone
                ' would leave the key and the held entity disagreeing, so it throws; change the
                ' reference through ROZHODNUTIROZHODNUTI instead, which rewrites the key itself.
                If Me._ROZHODNUTIROZHODNUTI.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._ROZHODNUTI = value
                Me.SendPropertyChanged("ROZHODNUTI")
            End If
        End Set
    End Property
    
    <Column(Storage:="_SOCPOTREBNOST", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SOCPOTREBNOST() As System.Nullable(Of Decimal)
        Get
            Return Me._SOCPOTREBNOST
        End Get
        Set
            If (Not (Me._SOCPOTREBNOST.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._SOCPOTREBNOST = value
                Me.SendPropertyChanged("SOCPOTREBNOST")
            End If
        End Set
    End Property
    
    <Column(Storage:="_SPOLPOSUZ", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SPOLPOSUZ() As System.Nullable(Of Byte)
        Get
            Return Me._SPOLPOSUZ
        End Get
        Set
            If (Not (Me._SPOLPOSUZ.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._SPOLPOSUZ = value
                Me.SendPropertyChanged("SPOLPOSUZ")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Foreign key column for TYPDUCHODUDUCHOD; example: after assigning a DUCHOD whose ID is 7,
    ''' this holds 7, setting it to 7 again does nothing, and setting it to 8 throws.
    ''' </summary>
    <Column(Storage:="_TYPDUCHODU", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TYPDUCHODU() As System.Nullable(Of Integer)
        Get
            Return Me._TYPDUCHODU
        End Get
        Set
            If (Not (Me._TYPDUCHODU.Equals(value) = true)) Then
                If Me._TYPDUCHODUDUCHOD.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._TYPDUCHODU = value
                Me.SendPropertyChanged("TYPDUCHODU")
            End If
        End Set
    End Property
    
    <Column(Storage:="_ZMDOMACNOST", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ZMDOMACNOST() As System.Nullable(Of Decimal)
        Get
            Return Me._ZMDOMACNOST
        End Get
        Set
            If (Not (Me._ZMDOMACNOST.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._ZMDOMACNOST = value
                Me.SendPropertyChanged("ZMDOMACNOST")
            End If
        End Set
    End Property
    
    <Column(Storage:="_ZMVYZIVA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ZMVYZIVA() As System.Nullable(Of Decimal)
        Get
            Return Me._ZMVYZIVA
        End Get
        Set
            If (Not (Me._ZMVYZIVA.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._ZMVYZIVA = value
                Me.SendPropertyChanged("ZMVYZIVA")
            End If
        End Set
    End Property
    
    <Column(Storage:="_ZTPPRISPEVEK", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ZTPPRISPEVEK() As System.Nullable(Of Decimal)
        Get
            Return Me._ZTPPRISPEVEK
        End Get
        Set
            If (Not (Me._ZTPPRISPEVEK.Equals(value) = true)) Then
                Me.SendPropertyChanging
                Me._ZTPPRISPEVEK = value
                Me.SendPropertyChanged("ZTPPRISPEVEK")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The database assigns this identity on insert and AutoSync.OnInsert copies it back into _ID
    ''' afterwards, so a new unsaved instance reads 0 here until it is submitted.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Plain Integer comparison; the events fire only when the number actually differs.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped to a NOT NULL bit, so this column has no Nothing state and always stores True or
    ''' False.
    ''' </summary>
    <Column(Storage:="_NEZADAVAT", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NEZADAVAT() As Boolean
        Get
            Return Me._NEZADAVAT
        End Get
        Set
            If ((Me._NEZADAVAT = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NEZADAVAT = value
                Me.SendPropertyChanged("NEZADAVAT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ThisKey TYPDUCHODU and OtherKey ID pair this row's key column with the DUCHOD primary key;
    ''' the getter returns whatever the EntityRef holds, which may load it on first access.
    ''' </summary>
    <Association(Name:="FK_FINPOMERY_DUCHOD", Storage:="_TYPDUCHODUDUCHOD", ThisKey:="TYPDUCHODU", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property TYPDUCHODUDUCHOD() As DUCHOD
        Get
            Return Me._TYPDUCHODUDUCHOD.Entity
        End Get
        Set
            ' The old entity is captured first because the EntityRef is overwritten below and the
            ' old row still has to drop this object from its FINPOMERies collection.
            Dim previousValue As DUCHOD = Me._TYPDUCHODUDUCHOD.Entity
            ' The second condition lets an assignment through even when the value matches, as long
            ' as nothing was loaded or assigned yet, so assigning Nothing to an unloaded reference
            ' still marks it as assigned and clears the key.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TYPDUCHODUDUCHOD.HasLoadedOrAssignedValue = false)) Then
                ' Raised before anything is touched so a change tracker sees the original key and
                ' reference.
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before Remove runs, so any code reached from that
                    ' collection which sets this property back to Nothing meets an already-empty,
                    ' assigned reference and the test above stops it from running the setter
                    ' again.
                    Me._TYPDUCHODUDUCHOD.Entity = Nothing
                    previousValue.FINPOMERies.Remove(Me)
                End If
                ' The new entity is stored before Add so the reference is already in place when
                ' the other side's collection is updated.
                Me._TYPDUCHODUDUCHOD.Entity = value
                If (Not (value) Is Nothing) Then
                    value.FINPOMERies.Add(Me)
                    ' The key field is written directly, not through TYPDUCHODU, because that
                    ' setter would throw now that the reference counts as assigned; no separate
                    ' PropertyChanged is raised for TYPDUCHODU.
                    Me._TYPDUCHODU = value.ID
                Else
                    ' Removing the reference also sets the key to NULL, so saving writes a NULL
                    ' foreign key rather than the old ID.
                    Me._TYPDUCHODU = CType(Nothing,Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("TYPDUCHODUDUCHOD")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as TYPDUCHODUDUCHOD, pairing the ROZHODNUTI column with the ROZHODNUTI primary
    ''' key.
    ''' </summary>
    <Association(Name:="FK_FINPOMERY_ROZHODNUTI", Storage:="_ROZHODNUTIROZHODNUTI", ThisKey:="ROZHODNUTI", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property ROZHODNUTIROZHODNUTI() As ROZHODNUTI
        Get
            Return Me._ROZHODNUTIROZHODNUTI.Entity
        End Get
        Set
            Dim previousValue As ROZHODNUTI = Me._ROZHODNUTIROZHODNUTI.Entity
            ' Passes when the reference changes, or when it has never been loaded or assigned,
            ' even if the value matches.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._ROZHODNUTIROZHODNUTI.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing the old reference first means anything triggered by Remove sees
                    ' this object already detached from the previous row.
                    Me._ROZHODNUTIROZHODNUTI.Entity = Nothing
                    previousValue.FINPOMERies.Remove(Me)
                End If
                Me._ROZHODNUTIROZHODNUTI.Entity = value
                If (Not (value) Is Nothing) Then
                    value.FINPOMERies.Add(Me)
                    ' Example: assigning a ROZHODNUTI whose ID is 12 sets the key to 12 without
                    ' going through the throwing key setter, and the row is added to that object's
                    ' FINPOMERies.
                    Me._ROZHODNUTI = value.ID
                Else
                    Me._ROZHODNUTI = CType(Nothing,Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("ROZHODNUTIROZHODNUTI")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raised before a column or reference is written; LINQ to SQL uses it to copy original values
    ''' for change tracking.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    ''' <summary>
    ''' Raised after a write with the name of the changed property, for bindings and other
    ''' observers.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so a derived class can add behaviour; every setter calls it only after it has
    ''' found a real change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' Raised only when a handler is attached, and always with the shared empty-name
            ' arguments, so no property name reaches the handler.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called after the field is written, so handlers that read the property receive the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A fresh arguments object carries the exact property name passed in, which must match
            ' the public property name for data bindings to refresh.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
