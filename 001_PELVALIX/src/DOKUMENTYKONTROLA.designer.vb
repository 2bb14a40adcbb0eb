Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports PELVALIX.Metadata


<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Global.PELVALIX.Metadata.DOKUMENTYKONTROLA))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DOKUMENTYKONTROLA")>
Partial Public Class DOKUMENTYKONTROLA
    Inherits PELVALIX.BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _KONTROLA As Integer

    Private _POPIS As String

    Private _SOUBOR As String

    Private _VELIKOST As Long

    Private _DOKUMENT As System.Data.Linq.Binary

    Private _VLOZENO As System.Nullable(Of Date)

    Private _ORIGINALPC As String

    Private _ORIGINALURL As String

    Private _MD5HASH As String

    Private _S3 As Boolean

    Private _ETAG As String

    Private _KONTROLAKONTROLA As System.Data.Linq.EntityRef(Of KONTROLA)

    Public Overrides Function ToString() As String
        Try
            If KONTROLAKONTROLA IsNot Nothing Then Return String.Format("Dokument záznamu - {0}, Záznam={1}, Vloženo={2:d}, Velikost={3:N0} kB", POPIS, KONTROLAKONTROLA.KLIENTKLIENT.PRAJM, VLOZENO, VELIKOST)
            Return String.Format("Dokument záznamu - {0}, Záznam={1}, Vloženo={2:d}, Velikost={3:N0} kB", POPIS, [KONTROLA], VLOZENO, VELIKOST)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If Not ((action = System.Data.Linq.ChangeAction.None) Or (action = System.Data.Linq.ChangeAction.Delete)) AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Public Sub New()
        MyBase.New()
        Me._KONTROLAKONTROLA = Nothing
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTROLA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property [KONTROLA]() As Integer
        Get
            Return Me._KONTROLA
        End Get
        Set(ByVal value As Integer)
            If ((Me._KONTROLA = value) = False) Then
                If Me._KONTROLAKONTROLA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KONTROLA = value
                Me.SendPropertyChanged("KONTROLA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="NVarChar(260)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POPIS, value) = False) Then
                Me.SendPropertyChanging()
                Me._POPIS = value
                Me.SendPropertyChanged("POPIS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SOUBOR", DbType:="NVarChar(260) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property SOUBOR() As String
        Get
            Return Me._SOUBOR
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SOUBOR, value) = False) Then
                Me.SendPropertyChanging()
                Me._SOUBOR = value
                Me.SendPropertyChanged("SOUBOR")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VELIKOST", DbType:="BigInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property VELIKOST() As Long
        Get
            Return Me._VELIKOST
        End Get
        Set(ByVal value As Long)
            If ((Me._VELIKOST = value) = False) Then
                Me.SendPropertyChanging()
                Me._VELIKOST = value
                Me.SendPropertyChanged("VELIKOST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOKUMENT", DbType:="VarBinary(MAX) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DOKUMENT() As System.Data.Linq.Binary
        Get
            Return Me._DOKUMENT
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            If (Object.Equals(Me._DOKUMENT, value) = False) Then
                Me.SendPropertyChanging()
                Me._DOKUMENT = value
                Me.SendPropertyChanged("DOKUMENT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VLOZENO", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property VLOZENO() As System.Nullable(Of Date)
        Get
            Return Me._VLOZENO
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If Not Me._VLOZENO.Equals(value) Then
                Me.SendPropertyChanging()
                Me._VLOZENO = value
                Me.SendPropertyChanged("VLOZENO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINALPC", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ORIGINALPC() As String
        Get
            Return Me._ORIGINALPC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ORIGINALPC, value) = False) Then
                Me.SendPropertyChanging()
                Me._ORIGINALPC = value
                Me.SendPropertyChanged("ORIGINALPC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINALURL", DbType:="NVarChar(260) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ORIGINALURL() As String
        Get
            Return Me._ORIGINALURL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ORIGINALURL, value) = False) Then
                Me.SendPropertyChanging()
                Me._ORIGINALURL = value
                Me.SendPropertyChanged("ORIGINALURL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MD5HASH", DbType:="NVarChar(32) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property MD5HASH() As String
        Get
            Return Me._MD5HASH
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MD5HASH, value) = False) Then
                Me.SendPropertyChanging()
                Me._MD5HASH = value
                Me.SendPropertyChanged("MD5HASH")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S3", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property S3() As Boolean
        Get
            Return Me._S3
        End Get
        Set(ByVal value As Boolean)
            If ((Me._S3 = value) = False) Then
                Me.SendPropertyChanging()
                Me._S3 = value
                Me.SendPropertyChanged("S3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ETAG", DbType:="NVarChar(48) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ETAG() As String
        Get
            Return Me._ETAG
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ETAG, value) = False) Then
                Me.SendPropertyChanging()
                Me._ETAG = value
                Me.SendPropertyChanged("ETAG")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYKONTROLA_KONTROLA", Storage:="_KONTROLAKONTROLA", ThisKey:="KONTROLA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property KONTROLAKONTROLA() As KONTROLA
        Get
            Return Me._KONTROLAKONTROLA.Entity
        End Get
        Set(ByVal value As KONTROLA)
            Dim previousValue As KONTROLA = Me._KONTROLAKONTROLA.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._KONTROLAKONTROLA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._KONTROLAKONTROLA.Entity = Nothing
                    previousValue.DOKUMENTYKONTROLAs.Remove(Me)
                End If
                Me._KONTROLAKONTROLA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.DOKUMENTYKONTROLAs.Add(Me)
                    Me._KONTROLA = value.ID
                Else
                    Me._KONTROLA = Nothing
                End If
                Me.SendPropertyChanged("KONTROLAKONTROLA")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
