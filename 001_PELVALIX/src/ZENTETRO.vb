' Maps a row of dbo.ZENTETRO with nullable numeric, text and Float columns, a nullable link to one
' OKPSLUZBY parent and a set of PUSOBNOST child rows. The parent link is held twice, as the
' OKPSLUZBA key column and as the OKPSLUZBY reference, and the reference setter keeps both in step
' with the parent's OKPs collection. setOpravneniKraje works outside change tracking: it deletes
' and inserts PUSOBNOST rows by direct SQL through a context from GetContext, logs each change
' with VytvorLogManualne, and reports which insertions succeeded.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


''' <summary>
''' Maps a row of dbo.ZENTETRO. Every column uses UpdateCheck.Never, so updates carry no concurrency
''' check and the last submitted value wins.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ZENTETRO")>
Public Class ZENTETRO
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _ICO As Nullable(Of Integer)

    Private _IDENTIFIKATORSLUZBY As Nullable(Of Integer)

    Private _OKPSLUZBA As Nullable(Of Integer)

    Private _ULICE As String

    Private _MESTO As String

    Private _PSC As String

    Private _LAT As Nullable(Of Double)

    Private _LNG As Nullable(Of Double)

    Private _ADRESA_VALID As Nullable(Of Boolean)

    Private _OKPSLUZBY As EntityRef(Of OKPSLUZBY)

    Private _PUSOBNOSTs As EntitySet(Of PUSOBNOST)

    Public Sub New()
        MyBase.New()
        ' The EntityRef starts with no loaded or assigned value, which the OKPSLUZBA and OKPSLUZBY
        ' setters both test.
        Me._OKPSLUZBY = CType(Nothing, EntityRef(Of OKPSLUZBY))
        Me._PUSOBNOSTs = New EntitySet(Of PUSOBNOST)(AddressOf Me.attach_PUSOBNOSTs, AddressOf Me.detach_PUSOBNOSTs)
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ICO", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ICO() As Nullable(Of Integer)
        Get
            Return Me._ICO
        End Get
        Set(value As Nullable(Of Integer))
            ' Nullable.Equals compares HasValue as well as the value, so going from null to 0
            ' counts as a change.
            If (Me._ICO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ICO = value
                Me.SendPropertyChanged("ICO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDENTIFIKATORSLUZBY", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property IDENTIFIKATORSLUZBY() As Nullable(Of Integer)
        Get
            Return Me._IDENTIFIKATORSLUZBY
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._IDENTIFIKATORSLUZBY.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDENTIFIKATORSLUZBY = value
                Me.SendPropertyChanged("IDENTIFIKATORSLUZBY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPSLUZBA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property OKPSLUZBA() As Nullable(Of Integer)
        Get
            Return Me._OKPSLUZBA
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._OKPSLUZBA.Equals(value) = False) Then
                ' Once the OKPSLUZBY reference is loaded or assigned, the key cannot be changed
                ' directly and this throws ForeignKeyReferenceAlreadyHasValueException; change the
                ' link through OKPSLUZBY instead, which writes _OKPSLUZBA itself.
                If Me._OKPSLUZBY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._OKPSLUZBA = value
                Me.SendPropertyChanged("OKPSLUZBA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me.SendPropertyChanging()
                Me._ULICE = value
                Me.SendPropertyChanged("ULICE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._MESTO = value
                Me.SendPropertyChanged("MESTO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="VarChar(5)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me.SendPropertyChanging()
                Me._PSC = value
                Me.SendPropertyChanged("PSC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>
    Public Property LAT() As Nullable(Of Double)
        Get
            Return Me._LAT
        End Get
        Set(value As Nullable(Of Double))
            ' Nullable(Of Double).Equals uses Double.Equals, so NaN equals NaN and reassigning NaN
            ' is not reported as a change.
            If (Me._LAT.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LAT = value
                Me.SendPropertyChanged("LAT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>
    Public Property LNG() As Nullable(Of Double)
        Get
            Return Me._LNG
        End Get
        Set(value As Nullable(Of Double))
            If (Me._LNG.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LNG = value
                Me.SendPropertyChanged("LNG")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA_VALID", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property ADRESA_VALID() As Nullable(Of Boolean)
        Get
            Return Me._ADRESA_VALID
        End Get
        Set(value As Nullable(Of Boolean))
            If (Me._ADRESA_VALID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ADRESA_VALID = value
                Me.SendPropertyChanged("ADRESA_VALID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this side as the one holding the key: OKPSLUZBA stores the parent's ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ZENTETRO_OKPSLUZBA", Storage:="_OKPSLUZBY", ThisKey:="OKPSLUZBA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property OKPSLUZBY() As OKPSLUZBY
        Get
            Return Me._OKPSLUZBY.Entity
        End Get
        Set(value As OKPSLUZBY)
            Dim previousValue As OKPSLUZBY = Me._OKPSLUZBY.Entity
            ' The second test lets the first assignment proceed even when the value equals the
            ' current one, e.g. Nothing on a new record whose reference was never set, so the
            ' reference becomes marked as assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._OKPSLUZBY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old reference is cleared before this record leaves the old parent's OKPs,
                ' and the new parent then gains it, so both parents' collections match the
                ' reference.
                If ((previousValue Is Nothing) = False) Then
                    Me._OKPSLUZBY.Entity = Nothing
                    previousValue.OKPs.Remove(Me)
                End If
                Me._OKPSLUZBY.Entity = value
                If ((value Is Nothing) = False) Then
                    value.OKPs.Add(Me)
                    ' The key is written to the field, not through the OKPSLUZBA property, whose
                    ' guard would throw now that the reference is assigned; a parent with ID 7
                    ' gives OKPSLUZBA = 7, and Nothing gives a null key.
                    Me._OKPSLUZBA = New Nullable(Of Integer)(value.ID)
                Else
                    Me._OKPSLUZBA = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("OKPSLUZBY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With NO ACTION, the database refuses to delete an ZENTETRO that still has PUSOBNOST rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PUSOBNOST_ZENTETRO", Storage:="_PUSOBNOSTs", ThisKey:="ID", OtherKey:="ZENTETRO", DeleteRule:="NO ACTION")>
    Public Property PUSOBNOSTs() As EntitySet(Of PUSOBNOST)
        Get
            Return Me._PUSOBNOSTs
        End Get
        Set(value As EntitySet(Of PUSOBNOST))
            Me._PUSOBNOSTs.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    Private Sub attach_PUSOBNOSTs(ByVal entity As PUSOBNOST)
        Me.SendPropertyChanging()
        ' Setting the child's reference keeps its ZENTETRO key pointing at this record.
        entity.OKPOKP = Me
    End Sub

    Private Sub detach_PUSOBNOSTs(ByVal entity As PUSOBNOST)
        Me.SendPropertyChanging()
        entity.OKPOKP = Nothing
    End Sub

    ''' <summary>
    ''' Deletes a PUSOBNOST row for each region in zakazane, then inserts one for each in povolene,
    ''' keyed by this record's ID, and returns the povolene values whose insert succeeded, in input
    ''' order. The SQL runs through ExecuteCommand with {0} and {1} sent as parameters, so the
    ''' PUSOBNOSTs set on this entity is not updated. Null arrays throw when iterated; empty arrays
    ''' issue no commands and give an empty result.
    ''' </summary>
    Function setOpravneniKraje(povolene() As Integer, zakazane() As Integer) As Integer()
        Dim out As New List(Of Integer)

        Dim context = GetContext(False)

        ' Deletes run first, so a region listed in both arrays is removed and then inserted again.
        For Each kraj In zakazane
            ' No handler here: an SqlException from a delete leaves the method, after earlier
            ' deletes in the loop have already run.
            context.ExecuteCommand("DELETE FROM PUSOBNOST WHERE ZENTETRO = {0} AND KRAJ = {1}", ID, kraj)

            Dim zprava As String

            ' If formatting the log message fails, the table name is logged instead.
            Try
                zprava = String.Format("Odebrání kraje - ZENTETRO={0}, Kraj={1}", ID, kraj)
            Catch ex As Exception
                zprava = "PUSOBNOST"
            End Try

            VytvorLogManualne(context, "PUSOBNOST", ChangeAction.Delete, zprava, 0)
        Next

        For Each kraj In povolene
            ' An SqlException from the insert or from the logging call, such as a constraint
            ' violation, skips the region silently and leaves it out of the result; with povolene
            ' {1, 2, 3} and a failure on 2, the result is {1, 3}.
            Try
                context.ExecuteCommand("INSERT INTO PUSOBNOST (ZENTETRO, KRAJ) VALUES ({0}, {1})", ID, kraj)
                Dim zprava As String

                Try
                    zprava = String.Format("Přiřazení kraje - ZENTETRO={0}, Kraj={1}", ID, kraj)
                Catch ex As Exception
                    zprava = "PUSOBNOST"
                End Try

                VytvorLogManualne(context, "PUSOBNOST", ChangeAction.Insert, zprava, 0)

                ' A region is added only after both its insert and its log entry complete.
                out.Add(kraj)
            Catch ex As Global.System.Data.SqlClient.SqlException

            End Try
        Next

        Return out.ToArray
    End Function

End Class
