' Maps one row of dbo.CTECKA as a LINQ to SQL entity whose setters raise PropertyChanging and
' PropertyChanged only when a value differs. Its CTECKADATA and CTECKAPAROVANI rows are held in
' two EntitySets, whose handlers set each child's CTECKACTECKA reference. Identifikace builds a
' display label by querying the database through the inherited MyContext on every read, falling
' back to DeviceID.
Imports System.ComponentModel
Imports System.Data.Linq

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTECKA")>
Partial Public Class CTECKA
    Inherits BaseBusinessWithContext
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared empty-name arguments object is reused for every PropertyChanging raise.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _DeviceID As Integer

    Private _PosledniPripojeni As Nullable(Of Date)

    Private _CasVeCtecce As Nullable(Of Date)

    Private _CTECKADATAs As EntitySet(Of CTECKADATA)

    Private _CTECKAPAROVANIs As EntitySet(Of CTECKAPAROVANI)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Declared without a type, so it is Object: it yields DeviceID as an Integer in every fallback
    ''' and a String when a PRACOVNIK is found. Each read runs a SQL query, so a view that reads it
    ''' repeatedly pays a round trip every time.
    ''' </summary>
    Public ReadOnly Property Identifikace
        Get

            Try
                Dim musim_zjistit_pracovnika As String = Nothing

                'converze na cipar, musi projit, jinak by to bylo nic :-(
                Dim sql As String = String.Format("select top 1 cteckadata.BC_STRID from ctecka join cteckadata on ctecka.id = cteckadata.ctecka where (CTECKA.ID = {0} AND ZPRACOVANO = 0 AND ISNUMERIC(cteckadata.BC_STRID)=1 AND cteckadata.BC_STRID<>0) group by cteckadata.BC_STRID order by count(*) desc", Me.ID)

                ' From this object's CTECKADATA rows with ZPRACOVANO = 0 and a numeric, non-zero
                ' BC_STRID, the query returns the most frequent value. With "12", "12", "7" and
                ' "abc", "abc" is dropped and "12" wins two to one. When no row matches,
                ' FirstOrDefault gives Nothing.
                musim_zjistit_pracovnika = MyContext.ExecuteQuery(Of String)(sql).FirstOrDefault

                If musim_zjistit_pracovnika Is Nothing Then Return Me.DeviceID

                Dim os_cislo As Integer = 0

                ' TryParse leaves 0 when text passes ISNUMERIC but is not an Integer, such as
                ' "1.5", so the lookup then runs with 0.
                Integer.TryParse(musim_zjistit_pracovnika, os_cislo)

                Dim pracovnik As PRACOVNIK = mod9.FindPracovnik(os_cislo, Me.MyContext)

                ' A Nothing result from mod9.FindPracovnik falls back to DeviceID.
                If pracovnik Is Nothing Then Return Me.DeviceID

                ' PRAJM "B A" with DeviceID 3 gives "B A-3".
                Return String.Format("{0}-{1}", pracovnik.PRAJM, Me.DeviceID)

            Catch ex As Exception
                ' Any exception, including a failed query, also yields DeviceID.
                Return Me.DeviceID
            End Try
        End Get
    End Property

    Public Overrides Function ToString() As String
        ' String.Format with no arguments simply returns the fixed text.
        Return String.Format("Čtečka")
    End Function

    Public Sub New()
        MyBase.New()
        ' Each set calls its attach handler on add and its detach handler on remove.
        Me._CTECKADATAs = New EntitySet(Of CTECKADATA)(AddressOf Me.attach_CTECKADATAs, AddressOf Me.detach_CTECKADATAs)
        Me._CTECKAPAROVANIs = New EntitySet(Of CTECKAPAROVANI)(AddressOf Me.attach_CTECKAPAROVANIs, AddressOf Me.detach_CTECKAPAROVANIs)
    End Sub

    ''' <summary>
    ''' The database assigns this IDENTITY key, and AutoSync.OnInsert copies it back, so a new
    ''' object reads 0 until it is submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Comparing first means assigning the current value raises no events and does not mark
            ' the entity modified.
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DeviceID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DeviceID() As Integer
        Get
            Return Me._DeviceID
        End Get
        Set(value As Integer)
            If ((Me._DeviceID = value) = False) Then
                Me.SendPropertyChanging()
                Me._DeviceID = value
                Me.SendPropertyChanged("DeviceID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PosledniPripojeni", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PosledniPripojeni() As Nullable(Of Date)
        Get
            Return Me._PosledniPripojeni
        End Get
        Set(value As Nullable(Of Date))
            ' Nullable Equals treats two Nothing values as equal, so clearing an empty date raises
            ' nothing.
            If (Me._PosledniPripojeni.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._PosledniPripojeni = value
                Me.SendPropertyChanged("PosledniPripojeni")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CasVeCtecce", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property CasVeCtecce() As Nullable(Of Date)
        Get
            Return Me._CasVeCtecce
        End Get
        Set(value As Nullable(Of Date))
            If (Me._CasVeCtecce.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CasVeCtecce = value
                Me.SendPropertyChanged("CasVeCtecce")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKADATA_CTECKA", Storage:="_CTECKADATAs", ThisKey:="ID", OtherKey:="CTECKA", DeleteRule:="NO ACTION")>
    Public Property CTECKADATAs() As EntitySet(Of CTECKADATA)
        Get
            Return Me._CTECKADATAs
        End Get
        Set(value As EntitySet(Of CTECKADATA))
            ' Assign replaces the set's contents, keeping the constructor's handlers in place.
            Me._CTECKADATAs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAPAROVANI_CTECKA", Storage:="_CTECKAPAROVANIs", ThisKey:="ID", OtherKey:="CTECKA", DeleteRule:="NO ACTION")>
    Public Property CTECKAPAROVANIs() As EntitySet(Of CTECKAPAROVANI)
        Get
            Return Me._CTECKAPAROVANIs
        End Get
        Set(value As EntitySet(Of CTECKAPAROVANI))
            Me._CTECKAPAROVANIs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' The LINQ to SQL change tracker listens to this event to capture original values before the
    ''' first change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called when a CTECKADATA is added; the parent is marked as touched and the child's reference
    ''' is pointed here.
    ''' </summary>
    Private Sub attach_CTECKADATAs(ByVal entity As CTECKADATA)
        Me.SendPropertyChanging()
        entity.CTECKACTECKA = Me
    End Sub

    Private Sub detach_CTECKADATAs(ByVal entity As CTECKADATA)
        Me.SendPropertyChanging()
        entity.CTECKACTECKA = Nothing
    End Sub

    ''' <summary>
    ''' Same handshake for CTECKAPAROVANI; detach_CTECKAPAROVANIs clears the child's reference when
    ''' it is removed.
    ''' </summary>
    Private Sub attach_CTECKAPAROVANIs(ByVal entity As CTECKAPAROVANI)
        Me.SendPropertyChanging()
        entity.CTECKACTECKA = Me
    End Sub

    Private Sub detach_CTECKAPAROVANIs(ByVal entity As CTECKAPAROVANI)
        Me.SendPropertyChanging()
        entity.CTECKACTECKA = Nothing
    End Sub

End Class
