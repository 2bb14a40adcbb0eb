' Maps rows of dbo.OKPSLUZBY for LINQ to SQL: an identity key, a name and a PARAGRAF number, plus
' four child collections whose rows point back through their OKPSLUZBA column. Each EntitySet is
' built with attach and detach callbacks, and each callback assigns the child's OKPSLUZBY
' property. So adding or removing a child through a collection also sets or clears the child's
' side of the link. Scalar setters raise change events only when the value actually differs.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

<Table(Name:="dbo.OKPSLUZBY")> _
Public Class OKPSLUZBY
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Reused for every PropertyChanging this class raises; the empty name does not identify the
    ''' changing property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    Private _PARAGRAF As Integer

    Private _KSSes As EntitySet(Of KSS)

    Private _KSSOBLASTs As EntitySet(Of KSSOBLAST)

    Private _OKPs As EntitySet(Of ZENTETRO)

    Private _OKPFAKULTATIVNISLUZBies As EntitySet(Of OKPFAKULTATIVNISLUZBY)

    Public Sub New()
        ' The sets must exist before any row is loaded or added, because the association getters
        ' return them directly. The callbacks wired here keep the child side in step.
        Me._KSSes = New EntitySet(Of KSS)(New Action(Of KSS)(AddressOf Me.attach_KSSes), New Action(Of KSS)(AddressOf Me.detach_KSSes))
        Me._KSSOBLASTs = New EntitySet(Of KSSOBLAST)(New Action(Of KSSOBLAST)(AddressOf Me.attach_KSSOBLASTs), New Action(Of KSSOBLAST)(AddressOf Me.detach_KSSOBLASTs))
        Me._OKPs = New EntitySet(Of ZENTETRO)(New Action(Of ZENTETRO)(AddressOf Me.attach_OKPs), New Action(Of ZENTETRO)(AddressOf Me.detach_OKPs))
        Me._OKPFAKULTATIVNISLUZBies = New EntitySet(Of OKPFAKULTATIVNISLUZBY)(New Action(Of OKPFAKULTATIVNISLUZBY)(AddressOf Me.attach_OKPFAKULTATIVNISLUZBies), New Action(Of OKPFAKULTATIVNISLUZBY)(AddressOf Me.detach_OKPFAKULTATIVNISLUZBies))
    End Sub

    ''' <summary>
    ''' Database-generated identity that AutoSync.OnInsert reads back after insert; before that it
    ''' holds whatever was last assigned, 0 on a new instance.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
     Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
     Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and case-sensitive, so changing only letter case still
            ' raises events, while Nothing against Nothing counts as equal.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARAGRAF", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
     Public Property PARAGRAF() As Integer
        Get
            Return Me._PARAGRAF
        End Get
        Set(ByVal value As Integer)
            If ((Me._PARAGRAF = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._PARAGRAF = value
                Me.SendPropertyChanged("PARAGRAF")
            End If

        End Set
    End Property

    ''' <summary>
    ''' One-to-many from this ID to each KSS row's OKPSLUZBA column; the other three collections
    ''' follow the same pattern.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSS_OKPSLUZBA", Storage:="_KSSes", ThisKey:="ID", OtherKey:="OKPSLUZBA", DeleteRule:="NO ACTION")> _
    Public Property KSSes() As EntitySet(Of KSS)
        Get
            Return Me._KSSes
        End Get
        Set(ByVal value As EntitySet(Of KSS))
            ' Assign replaces the contents of the existing set rather than the set object, so the
            ' callbacks wired in New still run for each child added or removed.
            Me._KSSes.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSOBLAST_OKPSLUZBY", Storage:="_KSSOBLASTs", ThisKey:="ID", OtherKey:="OKPSLUZBA", DeleteRule:="NO ACTION")> _
     Public Property KSSOBLASTs() As EntitySet(Of KSSOBLAST)
        Get
            Return Me._KSSOBLASTs
        End Get
        Set(ByVal value As EntitySet(Of KSSOBLAST))
            Me._KSSOBLASTs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' OKPs holds ZENTETRO rows whose OKPSLUZBA column equals this ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ZENTETRO_OKPSLUZBA", Storage:="_OKPs", ThisKey:="ID", OtherKey:="OKPSLUZBA", DeleteRule:="NO ACTION")> _
     Public Property OKPs() As EntitySet(Of ZENTETRO)
        Get
            Return Me._OKPs
        End Get
        Set(ByVal value As EntitySet(Of ZENTETRO))
            Me._OKPs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_OKPFAKULTATIVNISLUZBY_OKPSLUZBA", Storage:="_OKPFAKULTATIVNISLUZBies", ThisKey:="ID", OtherKey:="OKPSLUZBA", DeleteRule:="NO ACTION")> _
    Public Property OKPFAKULTATIVNISLUZBies() As EntitySet(Of OKPFAKULTATIVNISLUZBY)
        Get
            Return Me._OKPFAKULTATIVNISLUZBies
        End Get
        Set(ByVal value As EntitySet(Of OKPFAKULTATIVNISLUZBY))
            Me._OKPFAKULTATIVNISLUZBies.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a KSS is added to KSSes. Raising PropertyChanging first lets change tracking see
    ''' this row as touched, and assigning the child's reference keeps the child's side matching the
    ''' collection.
    ''' </summary>
    Private Sub attach_KSSes(ByVal entity As KSS)
        Me.SendPropertyChanging()
        entity.OKPSLUZBY = Me
    End Sub

    ''' <summary>
    ''' Runs on removal; clearing the child's reference is how the removed row drops its link to
    ''' this row.
    ''' </summary>
    Private Sub detach_KSSes(ByVal entity As KSS)
        Me.SendPropertyChanging()
        entity.OKPSLUZBY = Nothing
    End Sub

    Private Sub attach_KSSOBLASTs(ByVal entity As KSSOBLAST)
        Me.SendPropertyChanging()
        entity.OKPSLUZBY = Me
    End Sub

    Private Sub detach_KSSOBLASTs(ByVal entity As KSSOBLAST)
        Me.SendPropertyChanging()
        entity.OKPSLUZBY = Nothing
    End Sub

    Private Sub attach_OKPs(ByVal entity As ZENTETRO)
        Me.SendPropertyChanging()
        entity.OKPSLUZBY = Me
    End Sub

    Private Sub detach_OKPs(ByVal entity As ZENTETRO)
        Me.SendPropertyChanging()
        entity.OKPSLUZBY = Nothing
    End Sub

    ''' <summary>
    ''' Assigning Me runs the child's OKPSLUZBY setter, which removes it from any previous parent's
    ''' set, adds it to this one and copies this ID into its OKPSLUZBA key.
    ''' </summary>
    Private Sub attach_OKPFAKULTATIVNISLUZBies(ByVal entity As OKPFAKULTATIVNISLUZBY)
        Me.SendPropertyChanging()
        entity.OKPSLUZBY = Me
    End Sub

    ''' <summary>
    ''' Clearing the child's reference sets its OKPSLUZBA key to 0 through the child's setter, since
    ''' that key is a non-nullable Integer.
    ''' </summary>
    Private Sub detach_OKPFAKULTATIVNISLUZBies(ByVal entity As OKPFAKULTATIVNISLUZBY)
        Me.SendPropertyChanging()
        entity.OKPSLUZBY = Nothing
    End Sub
End Class
