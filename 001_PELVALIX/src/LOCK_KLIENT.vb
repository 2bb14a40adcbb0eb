' Maps one row of dbo.LOCK_KLIENT through LINQ to SQL. Each row holds a client key, a lock-type
' key and an inclusive date range DATUMOD..DATUMDO, and MESIC reads and writes that range as a
' single month value. Property setters raise changing/changed notifications, and the two
' association setters keep the integer keys and the parent entities' LOCK_KLIENTs collections in
' step. Before an insert or update, OnValidate rejects a range that overlaps another row for the
' same client and type, and rejects a range in which the client has no PECE rows.
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Linq.Expressions
Imports DevExpress.XtraScheduler
Imports System.ComponentModel

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.LOCK_KLIENT)),
 Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LOCK_KLIENT")>
Partial Public Class LOCK_KLIENT
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging raise; its empty name means
    ''' listeners are not told which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _KLIENT As Integer

    Private _DATUMOD As Date

    Private _DATUMDO As Date

    Private _TYPZAMKU As Integer

    Private _KLIENTKLIENT As EntityRef(Of KLIENT)

    Private _TYPYZAMKU As EntityRef(Of TYPYZAMKU)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' MESIC has no column mapping, so it is never stored; validation errors are attached to it,
    ''' and setting it replaces both ends of the range at once.
    ''' </summary>
    Public Property MESIC As Date
        Get
            Return DATUMOD.Prvniho
        End Get
        Set
            DATUMOD = Value.Prvniho
            DATUMDO = Value.Posledniho
        End Set
    End Property

    Public Overrides Function ToString() As String
        Try
            Const template = "Zámek agendy péče (klient) - Klient={0}, Datum od={1:d}, Datum do={2:d}"
            ' Uses the client's PRAJM only when the related KLIENT entity is available, otherwise
            ' falls back to the raw integer key.
            If KLIENTKLIENT IsNot Nothing Then Return String.Format(template, KLIENTKLIENT.PRAJM, DATUMOD, DATUMDO)
            Return String.Format(template, KLIENT, DATUMOD, DATUMDO)
        Catch ex As Exception
            ' Any failure while formatting degrades to the type name, so ToString itself never
            ' throws.
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(action As ChangeAction)
        ' Only inserts and updates are checked; None and Delete pass without validation.
        If action <> ChangeAction.None And action <> ChangeAction.Delete Then
            ' When validuj is false, all checks below are skipped, including the overlap test.
            If validuj Then
                ValidujDleAnotaci()
                Dim con = GetContext(False)

                ' Two inclusive ranges intersect when each starts on or before the other's end.
                ' For example, an existing 1–31 March row and a new 15 March–15 April row
                ' conflict, because 1 March <= 15 April and 31 March >= 15 March. Excluding Me.ID
                ' stops an updated row from colliding with its own stored copy.
                If (From l In con.LOCK_KLIENTs Where l.ID <> Me.ID And l.KLIENT = Me.KLIENT And l.TYPZAMKU = Me.TYPZAMKU And (l.DATUMOD <= Me.DATUMDO And l.DATUMDO >= Me.DATUMOD) Select l.ID).Count > 0 Then
                    PridejValidacniChybu("Zámek péče pro tohoto klienta a období již existuje.", NameOf(MESIC))
                End If

                ' Walks PECE to UKONY to ROZHODNUTI to find care rows belonging to this client.
                ' The check passes if at least one PECE.DATUM falls inside the range, both ends
                ' inclusive.
                If Not (From p In con.PECEs Join uk In con.UKONies On p.UKONY Equals uk.ID Join uh In con.ROZHODNUTIs On uk.ROZHODNUTI Equals uh.ID Where uh.KLIENT = Me.KLIENT And p.DATUM >= Me.DATUMOD And p.DATUM <= Me.DATUMDO).Any Then
                    PridejValidacniChybu("V tomto měsíci nemá klient žádnou péči.", NameOf(MESIC))
                End If


                ' Both checks only add errors, so a row failing both reports both messages before
                ' VyhodChyby is reached.
                VyhodChyby()

            End If

        End If
    End Sub

    Private Sub OnCreated()
        ' Every new instance starts with a range derived from the current date, and a caller or
        ' MESIC can overwrite it afterwards.
        Me.DATUMOD = Now.Prvniho
        Me.DATUMDO = Now.Posledniho
    End Sub

    Public Sub New()
        MyBase.New()
        ' EntityRef is a structure, so this default has no loaded or assigned value, which lets
        ' the KLIENT and TYPZAMKU setters run without throwing until an entity is attached.
        Me._KLIENTKLIENT = CType(Nothing, EntityRef(Of KLIENT))
        Me._TYPYZAMKU = CType(Nothing, EntityRef(Of TYPYZAMKU))
        OnCreated()
    End Sub

    ''' <summary>
    ''' The database generates the identity, and AutoSync.OnInsert copies it back into _ID after
    ''' insert. Before that, ID stays 0 unless it is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set(value As Integer)
            If Me._KLIENT <> value Then
                ' Once a KLIENT entity is loaded or assigned, the key can only change through
                ' KLIENTKLIENT; changing it here would leave the key and the entity out of step.
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With UpdateCheck.Never, none of these columns take part in the concurrency check on update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMOD() As Date
        Get
            Return Me._DATUMOD
        End Get
        Set(value As Date)
            If Me._DATUMOD <> value Then
                Me.SendPropertyChanging()
                Me._DATUMOD = value
                Me.SendPropertyChanged("DATUMOD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMDO() As Date
        Get
            Return Me._DATUMDO
        End Get
        Set(value As Date)
            If Me._DATUMDO <> value Then
                Me.SendPropertyChanging()
                Me._DATUMDO = value
                Me.SendPropertyChanged("DATUMDO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPZAMKU", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property TYPZAMKU() As Integer
        Get
            Return Me._TYPZAMKU
        End Get
        Set(value As Integer)
            If Me._TYPZAMKU <> value Then
                If Me._TYPYZAMKU.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._TYPZAMKU = value
                Me.SendPropertyChanged("TYPZAMKU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_LOCK_KLIENT_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=True)>
    Public Property KLIENTKLIENT() As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set(value As KLIENT)
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            ' The setter also proceeds when the reference was never loaded, so assigning the same
            ' object for the first time still registers it.
            If Not Object.Equals(previousValue, value) OrElse Not Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                ' The entity is detached from the old parent's collection before the new one is
                ' attached, so it is never listed under two clients.
                If previousValue IsNot Nothing Then
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.LOCK_KLIENTs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If value IsNot Nothing Then
                    value.LOCK_KLIENTs.Add(Me)
                    ' Writes _KLIENT directly, because the KLIENT setter would throw now that the
                    ' reference holds a value. A Nothing client sets the key to 0.
                    Me._KLIENT = value.ID
                Else
                    Me._KLIENT = Nothing
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_LOCK_KLIENT_TYPYZAMKU", Storage:="_TYPYZAMKU", ThisKey:="TYPZAMKU", OtherKey:="ID", IsForeignKey:=True)>
    Public Property TYPYZAMKU() As TYPYZAMKU
        Get
            Return Me._TYPYZAMKU.Entity
        End Get
        Set(value As TYPYZAMKU)
            Dim previousValue As TYPYZAMKU = Me._TYPYZAMKU.Entity
            ' Follows the same detach, attach and key-sync sequence as KLIENTKLIENT, but for the
            ' lock type and _TYPZAMKU.
            If Not Object.Equals(previousValue, value) OrElse Not Me._TYPYZAMKU.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._TYPYZAMKU.Entity = Nothing
                    previousValue.LOCK_KLIENTs.Remove(Me)
                End If
                Me._TYPYZAMKU.Entity = value
                If value IsNot Nothing Then
                    value.LOCK_KLIENTs.Add(Me)
                    Me._TYPZAMKU = value.ID
                Else
                    Me._TYPZAMKU = Nothing
                End If
                Me.SendPropertyChanged("TYPYZAMKU")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        ' A new args object carrying the property name is built for each change, unlike the shared
        ' instance used for PropertyChanging.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
