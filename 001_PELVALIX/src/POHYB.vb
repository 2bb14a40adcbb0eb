' Maps rows of dbo.POHYB to a change-tracked LINQ to SQL entity. Each column property writes its
' field only on a real change, raising PropertyChanging before and PropertyChanged after so the
' DataContext can detect edits. ZBOZI holds the foreign key and ZBOZIZBOZI the related ZBOZI
' entity. Assigning the entity moves this row between the old and new parents' POHYBs collections
' and rewrites the key. Cislo and Rok are computed by the database from DOKLAD and read back after
' saving.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.POHYB")>
Public Class POHYB
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _DATUM As Date

    Private _DOKLAD As String

    Private _CENA As Nullable(Of Decimal)

    Private _PUJCOVNE As Nullable(Of Decimal)

    Private _POCET As Decimal

    Private _ZBOZI As Integer

    Private _LEGENDA As String

    Private _KLIENT As Nullable(Of Integer)

    Private _Cislo As Nullable(Of Integer)

    Private _Rok As Nullable(Of Integer)

    Private _ZBOZIZBOZI As EntityRef(Of ZBOZI)

    Public Sub New()
        MyBase.New
        ' Starts as an empty, unassigned EntityRef, so ZBOZI can be set directly until ZBOZIZBOZI
        ' is loaded or assigned.
        Me._ZBOZIZBOZI = CType(Nothing, EntityRef(Of ZBOZI))
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps whole minutes, so any seconds held here are rounded off by the database
    ''' when the row is stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="SmallDateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM As Date
        Get
            Return Me._DATUM
        End Get
        Set
            If ((Me._DATUM = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False marks the column as NOT NULL in the mapping; DOKLAD is also the source text
    ''' for the computed Cislo and Rok, so its format decides their values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOKLAD", DbType:="VarChar(10) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property DOKLAD As String
        Get
            Return Me._DOKLAD
        End Get
        Set
            If (String.Equals(Me._DOKLAD, value) = False) Then
                Me.SendPropertyChanging()
                Me._DOKLAD = value
                Me.SendPropertyChanged("DOKLAD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property CENA As Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set
            If (Me._CENA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENA = value
                Me.SendPropertyChanged("CENA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUJCOVNE", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property PUJCOVNE As Nullable(Of Decimal)
        Get
            Return Me._PUJCOVNE
        End Get
        Set
            If (Me._PUJCOVNE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._PUJCOVNE = value
                Me.SendPropertyChanged("PUJCOVNE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL money keeps four decimal places, so a POCET with more digits is rounded when stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property POCET As Decimal
        Get
            Return Me._POCET
        End Get
        Set
            If ((Me._POCET = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZBOZI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZBOZI As Integer
        Get
            Return Me._ZBOZI
        End Get
        Set
            If ((Me._ZBOZI = value) _
                = False) Then
                ' Once ZBOZIZBOZI has been loaded or assigned, changing the raw key throws
                ' ForeignKeyReferenceAlreadyHasValueException; assign ZBOZIZBOZI instead.
                If Me._ZBOZIZBOZI.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ZBOZI = value
                Me.SendPropertyChanged("ZBOZI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEGENDA", DbType:="VarChar(80)", UpdateCheck:=UpdateCheck.Never)>
    Public Property LEGENDA As String
        Get
            Return Me._LEGENDA
        End Get
        Set
            If (String.Equals(Me._LEGENDA, value) = False) Then
                Me.SendPropertyChanging()
                Me._LEGENDA = value
                Me.SendPropertyChanged("LEGENDA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENT As Nullable(Of Integer)
        Get
            Return Me._KLIENT
        End Get
        Set
            If (Me._KLIENT.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Computed in the database: NULL when DOKLAD has no '/', else the text from its second
    ''' character up to just before the '/', converted if numeric. For DOKLAD 'P15/7', CHARINDEX
    ''' gives 4, SUBSTRING(doklad, 2, 2) yields '15' and Cislo is 15. IsDbGenerated keeps LINQ to
    ''' SQL from writing it, and AutoSync.Always reloads it after each insert and update, replacing
    ''' any value set here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cislo", Storage:="_Cislo", AutoSync:=AutoSync.Always, DbType:="Int", IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never,
        Expression:="(case when (charindex('/',[doklad]) = 0) then null else (case when (i" &
            "snumeric(substring([doklad],2,(charindex('/',[doklad]) - 2))) = 1) then (convert" &
            "(int,substring([doklad],2,(charindex('/',[doklad]) - 2)))) end) end)")>
    Public Property Cislo As Nullable(Of Integer)
        Get
            Return Me._Cislo
        End Get
        Set
            If (Me._Cislo.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Cislo = value
                Me.SendPropertyChanged("Cislo")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Converts up to ten characters after the '/' if numeric, so 'P15/7' gives Rok 7. With no '/',
    ''' CHARINDEX returns 0, the substring starts at position 1 and the whole DOKLAD is tested:
    ''' '123' gives Rok 123 while Cislo stays NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rok", Storage:="_Rok", AutoSync:=AutoSync.Always, DbType:="Int", IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never,
        Expression:="(case when (isnumeric(substring([doklad],(charindex('/',[doklad]) + 1),10)) = 1) then (convert(int,substring([doklad],(charindex('/',[doklad]) + 1),10))) end)")>
    Public Property Rok As Nullable(Of Integer)
        Get
            Return Me._Rok
        End Get
        Set
            If (Me._Rok.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Rok = value
                Me.SendPropertyChanged("Rok")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_POHYB_ZBOZI", Storage:="_ZBOZIZBOZI", ThisKey:="ZBOZI", OtherKey:="ID", IsForeignKey:=True)>
    Public Property ZBOZIZBOZI As ZBOZI
        Get
            Return Me._ZBOZIZBOZI.Entity
        End Get
        Set
            Dim previousValue As ZBOZI = Me._ZBOZIZBOZI.Entity
            ' Runs for a different entity, or on the first assignment even of Nothing, which marks
            ' the reference as assigned and locks the raw ZBOZI key.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._ZBOZIZBOZI.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before this row leaves the old ZBOZI's POHYBs, so
                ' during the removal this side already points at no parent.
                If (Not (previousValue) Is Nothing) Then
                    Me._ZBOZIZBOZI.Entity = Nothing
                    previousValue.POHYBs.Remove(Me)
                End If
                Me._ZBOZIZBOZI.Entity = value
                If (Not (value) Is Nothing) Then
                    ' The key goes straight into _ZBOZI, since the ZBOZI setter would now throw;
                    ' no separate ZBOZI notice is raised.
                    value.POHYBs.Add(Me)
                    Me._ZBOZI = value.ID
                Else
                    ' ZBOZI cannot hold NULL, so clearing the reference sets the key to 0, and the
                    ' row would be saved with ZBOZI 0.
                    Me._ZBOZI = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("ZBOZIZBOZI")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Fires only when a handler is attached; the DataContext's tracker listens here to snapshot
    ''' original values before the first edit.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
