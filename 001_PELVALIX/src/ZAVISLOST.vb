' Maps one row of dbo.ZAVISLOST to a LINQ to SQL entity that holds a client's dependency degree
' (STUPEN), its start date and an exception flag, and turns them into display text. Every column
' setter raises PropertyChanging before and PropertyChanged after storing a real change. Changing
' STUPEN runs OnSTUPENChanged, which clears VYJIMKA for any degree other than 1. The KLIENT key
' and the KLIENTKLIENT reference are kept in step: once the reference is loaded or assigned, the
' key can only change through the reference.
Imports CS = System.ComponentModel.DataAnnotations
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports Utils
<CS.MetadataType(GetType(PELVALIX.Metadata.ZAVISLOST))>
<TableAttribute(Name:="dbo.ZAVISLOST")>
Partial Public Class ZAVISLOST
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _KLIENT As Integer
    Private _DATUM As Date
    Private _STUPEN As Integer
    Private _VYJIMKA As Boolean
    Private _KLIENTKLIENT As EntityRef(Of KLIENT)

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so listeners are not told which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Value 5 is shown as the 4+ variant, and any value outside 0 to 5 gives an empty string
    ''' rather than an error.
    ''' </summary>
    Public ReadOnly Property StupenSlovy() As String
        Get
            Select Case STUPEN
                Case 0
                    Return "nemá"
                Case 1
                    Return "1 - lehká"
                Case 2
                    Return "2 - středně těžká"
                Case 3
                    Return "3 - těžká"
                Case 4
                    Return "4 - úplná"
                Case 5
                    Return "4+ - úplná závislost (s péčí mimo pobytové služby)"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public ReadOnly Property VyjimkaSlovy() As String
        Get
            If VYJIMKA Then
                Return "Ano"
            Else
                Return "Ne"
            End If
        End Get
    End Property

    Public ReadOnly Property SmiMitVyjimku() As Boolean
        Get
            Return STUPEN = 1 'pouze lehká závislost
        End Get
    End Property

    Public Overrides Function ToString() As String
        Try
            Dim s = "Příspěvek na péči - Klient={0}, Datum od={1:d}, Stupeň={2}"
            ' Uses the client's PRAJM when the reference is available, otherwise the numeric key,
            ' e.g. Klient=42.
            If KLIENTKLIENT IsNot Nothing Then
                Return String.Format(s, KLIENTKLIENT.PRAJM, DATUM, STUPEN)
            Else
                Return String.Format(s, KLIENT, DATUM, STUPEN)
            End If
        Catch ex As Exception
            ' Any exception while building the text, including one from reaching the client
            ' reference, yields just the class name.
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL finds this method by name and signature and calls it for each changed entity on
    ''' submit.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' Runs for every action, deletes included, and before validation, so the checks see the
        ' date already passed through Prvniho.
        DATUM = DATUM.Prvniho  'vyžaduje PRVNÍHO
        ' Only inserts and updates are validated, and only while validuj is set.
        If (Not (action = Data.Linq.ChangeAction.None _
            Or action = Data.Linq.ChangeAction.Delete)) _
            AndAlso Me.validuj Then
            Me.ValidujDleAnotaci()
            Me.VyhodChyby()
        End If
    End Sub

    ''' <summary>
    ''' Because _STUPEN starts at 0, assigning 1 goes through the full setter, raising events and
    ''' running OnSTUPENChanged, which leaves VYJIMKA alone since the degree is 1.
    ''' </summary>
    Private Sub OnCreated()
        STUPEN = 1 'konstruktorem se nastaví na "lehká"
        VYJIMKA = False
        DATUM = Today.Prvniho   'na PRVNÍHO
    End Sub

    ''' <summary>
    ''' Runs after the STUPEN event; e.g. going from 1 to 3 with VYJIMKA True sets it False through
    ''' its setter, then SmiMitVyjimku is announced because it derives from STUPEN.
    ''' </summary>
    Private Sub OnSTUPENChanged()
        If STUPEN <> 1 Then
            VYJIMKA = False
        End If
        SendPropertyChanged("SmiMitVyjimku")
    End Sub

    Public Sub New()
        MyBase.New()
        Me._KLIENTKLIENT = CType(Nothing, EntityRef(Of KLIENT))
        OnCreated()
    End Sub

    ''' <summary>
    ''' The database produces the identity value, which is copied back into _ID after insert.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set(value As Integer)
            If Me._KLIENT <> value Then
                ' Once the client reference holds a value, the raw key must not drift from it, so
                ' the key is then changed only by assigning KLIENTKLIENT.
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM() As Date
        Get
            Return Me._DATUM
        End Get
        Set(value As Date)
            If Me._DATUM <> value Then
                Me.SendPropertyChanging()
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    <Column(Storage:="_STUPEN", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property STUPEN() As Integer
        Get
            Return Me._STUPEN
        End Get
        Set(value As Integer)
            If Me._STUPEN <> value Then
                Me.SendPropertyChanging()
                Me._STUPEN = value
                Me.SendPropertyChanged("STUPEN")
                Me.OnSTUPENChanged()
            End If
        End Set
    End Property

    <Column(Storage:="_VYJIMKA", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYJIMKA() As Boolean
        Get
            Return Me._VYJIMKA
        End Get
        Set(value As Boolean)
            If Me._VYJIMKA <> value Then
                Me.SendPropertyChanging()
                Me._VYJIMKA = value
                Me.SendPropertyChanged("VYJIMKA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With DeleteOnNull, setting the reference to Nothing makes LINQ to SQL delete this row on
    ''' submit.
    ''' </summary>
    <Association(Name:="FK_ZAVISLOST_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property KLIENTKLIENT() As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set(value As KLIENT)
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            ' Also proceeds when nothing was loaded or assigned yet, so assigning a fresh entity's
            ' reference always registers.
            If (Object.Equals(previousValue, value) = False) OrElse (Me._KLIENTKLIENT.HasLoadedOrAssignedValue = False) Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._KLIENTKLIENT.Entity = Nothing
                    ' Removing from the old client's collection and adding to the new one keeps
                    ' both sides consistent; _KLIENT is written directly, bypassing the KLIENT
                    ' setter's exception, and a cleared reference leaves key 0.
                    previousValue.ZAVISLOSTs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If value IsNot Nothing Then
                    value.ZAVISLOSTs.Add(Me)
                    Me._KLIENT = value.ID
                Else
                    Me._KLIENT = 0
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
