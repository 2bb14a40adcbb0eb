' Maps dbo.UKON_KATEGORIE, a category with an identity key and a required name, to a LINQ to SQL
' entity whose UKONDOKATEGORIEs collection holds its link rows. SetKategoriUkony edits those link
' rows with direct SQL on a context from mod9.GetContext, removing memberships first and then
' adding them. It writes one log entry per affected link through modLog. The collection's attach
' and detach callbacks keep each link row's back-reference pointing at this category.
Imports PELVALIX.mod9
Imports System.ComponentModel
Imports System.Data.Linq
''' <summary>
''' Překryté metody z entity úkonů.
''' </summary>
<System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.UKON_KATEGORIE))>
<System.Data.Linq.Mapping.Table(Name:="dbo.UKON_KATEGORIE")>
Partial Public Class UKON_KATEGORIE
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _NAZEV As String
    Private _UKONDOKATEGORIEs As EntitySet(Of UKONDOKATEGORIE)
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Přiřadí do kategorie povolené a odebere z ní zakázané úkony, pokud jsou mezi modifikovanými.
    ''' </summary>
    ''' <param name="povolene">ID úkonů, které se mají do kategorie přiřadit.</param>
    ''' <param name="zakazane">ID úkonů, které se mají z kategorie odebrat.</param>
    ''' <param name="modifikovane">ID úkonů, u kterých se změna provádí.</param>
    Public Sub SetKategoriUkony(ByVal povolene() As Integer, ByVal zakazane() As Integer, ByVal modifikovane() As Integer)
        ' The SQL below runs at once through this context rather than through change tracking, so
        ' it does not update the UKONDOKATEGORIEs collection already held by this instance.
        Dim dbc As PELVALIX.DDataContext = mod9.GetContext(False)
        ' Removals run before additions, so an ID in both arrays and in modifikovane is deleted
        ' and then inserted again. Example: povolene {1,2}, zakazane {3} and modifikovane {2,3}
        ' delete link 3, insert link 2 and leave 1 untouched.
        For Each zkategorie In zakazane
            If modifikovane.Contains(zkategorie) Then
                ' The {0} and {1} placeholders are sent as command parameters, not spliced into
                ' the SQL text, and KATEGORIE is this category's own ID.
                dbc.ExecuteCommand("DELETE FROM UKONDOKATEGORIE WHERE KATEGORIE = {0} AND UKON = {1}", ID, zkategorie)
                Dim txt As String
                Try
                    txt = String.Format("Odebrání úkonu z kategorie - Kategorie={0}, Úkon={1}", ID, zkategorie)
                Catch ex As Exception
                    txt = "UKONDOKATEGORIE"
                End Try
                ' Each delete is logged as ChangeAction.Delete whether or not a row matched,
                ' because the affected-row count is not checked.
                modLog.VytvorLogManualne(dbc, "UKONDOKATEGORIE", ChangeAction.Delete, txt, 0)
            End If
        Next
        For Each vkategorie In povolene
            ' Any SqlException other than 2627 or 2601 propagates and ends the loop. This method
            ' does not undo statements that have already run.
            If modifikovane.Contains(vkategorie) Then
                Try
                    ' A duplicate-key SqlException from this insert is caught, and the log entry
                    ' below is then written although no row was added.
                    dbc.ExecuteCommand("INSERT INTO UKONDOKATEGORIE (KATEGORIE, UKON) VALUES ({0}, {1})", ID, vkategorie)
                Catch ex As System.Data.SqlClient.SqlException When ex.Number = 2627 OrElse ex.Number = 2601
                    'pokud pokusíme vložit duplicitní hodnotu - to nastane vždy při vloženi úkonu, když je kategorie exkluzívní nebo nastavujeme ukony v kategorii a část je již v ní přířazená
                End Try

                Dim txt As String
                Try
                    txt = String.Format("Přiřazení úkonu do kategorie - Kategorie={0}, Úkon={1}", ID, vkategorie)
                Catch ex As Exception
                    txt = "UKONDOKATEGORIE"
                End Try
                modLog.VytvorLogManualne(dbc, "UKONDOKATEGORIE", ChangeAction.Insert, txt, 0)
            End If
        Next
    End Sub


    Public Overrides Function ToString() As String
        Try
            Return String.Format("Kategorie úkonů - {0}", NAZEV)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        ' A new category starts with an empty name so that the NOT NULL NAZEV column has a value.
        Me.NAZEV = ""
    End Sub

    Public Sub New()
        MyBase.New()
        ' The callbacks run when link rows are added to or removed from the set, setting or
        ' clearing each row's UKON_KATEGORIE reference to this category.
        Me._UKONDOKATEGORIEs = New EntitySet(Of UKONDOKATEGORIE)(AddressOf Me.attach_UKONDOKATEGORIEs, AddressOf Me.detach_UKONDOKATEGORIEs)
        OnCreated()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_ID", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>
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

    <System.Data.Linq.Mapping.Column(Storage:="_NAZEV", DbType:="VarChar(100) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so Nothing over Nothing
            ' counts as unchanged.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_UKONDOKATEGORIE_KATEGORIE", Storage:="_UKONDOKATEGORIEs", ThisKey:="ID", OtherKey:="KATEGORIE", DeleteRule:="NO ACTION")>
    Public Property UKONDOKATEGORIEs() As EntitySet(Of UKONDOKATEGORIE)
        Get
            Return Me._UKONDOKATEGORIEs
        End Get
        Set(ByVal value As EntitySet(Of UKONDOKATEGORIE))
            ' Assign copies the given rows into the existing set instead of replacing the set
            ' object, so the callbacks wired in the constructor stay in place.
            Me._UKONDOKATEGORIEs.Assign(value)
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    Private Sub attach_UKONDOKATEGORIEs(ByVal entity As UKONDOKATEGORIE)
        ' PropertyChanging is raised on the category before the link row's reference is changed.
        Me.SendPropertyChanging()
        entity.UKON_KATEGORIE = Me
    End Sub

    Private Sub detach_UKONDOKATEGORIEs(ByVal entity As UKONDOKATEGORIE)
        Me.SendPropertyChanging()
        entity.UKON_KATEGORIE = Nothing
    End Sub
End Class
