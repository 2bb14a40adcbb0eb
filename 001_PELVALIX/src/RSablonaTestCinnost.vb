' Maps two SQL Server tables, dbo.RSABLONA and dbo.TEST_CINNOST, to LINQ to SQL entity classes,
' one row per instance. Each column property raises PropertyChanging before it writes its backing
' field and PropertyChanged after, and only when the value really differs. A DataContext uses
' these events to track which objects need an UPDATE at SubmitChanges. Each parent keeps its child
' rows in EntitySet collections whose attach and detach callbacks set the back reference on each
' child. That keeps both ends of a foreign key in step in memory before anything is saved.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Entity for dbo.RSABLONA. Its ID is the key that KLIENT, PARAGRAF, ROZHODNUTI and ZPUSOBPLACENI
''' rows point to through their own RSABLONA column.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.RSABLONA")>  _
Public Class RSABLONA
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
    ''' <summary>
    ''' One shared instance with an empty property name, reused for every PropertyChanging raise.
    ''' Listeners learn only that this object is about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Nullable, so Nothing here stands for NULL in the Int column, distinct from zero.
	''' </summary>
	Private _CISLO As System.Nullable(Of Integer)
	
	Private _CJEDNACI As String
	
	Private _EMAIL As String
	
	Private _FAX As String
	
	Private _FILENAME As String
	
	Private _HLAVICKA1 As String
	
	Private _HLAVICKA2 As String
	
	Private _HLAVICKA3 As String
	
	Private _HLAVICKA4 As String
	
	Private _ID As Integer
	
	Private _NAZEV As String
	
	Private _ODVOLANI As String
	
	Private _PathToLogo As String
	
	Private _PODPIS1 As String
	
	Private _SPISOVAZN As String
	
	Private _TEL As String
	
	''' <summary>
	''' Three states for the Bit column: True, False, or Nothing for NULL.
	''' </summary>
	Private _TISKNOUTDATUMPREVZETI As System.Nullable(Of Boolean)
	
	Private _UPOZORNENI As String
	
	Private _V As String
	
	Private _VYRIZUJE As String
	
	Private _VYRIZUJE2 As String
	
	Private _Podpis2 As String
	
	''' <summary>
	''' The four collection fields are created once in the constructor and never replaced. The
	''' association setters below only change their contents.
	''' </summary>
	Private _KLIENTs As EntitySet(Of KLIENT)
	
	Private _PARAGRAFs As EntitySet(Of PARAGRAF)
	
	Private _ROZHODNUTIs As EntitySet(Of ROZHODNUTI)
	
	Private _ZPUSOBPLACENIs As EntitySet(Of ZPUSOBPLACENI)
	
	''' <summary>
	''' Each EntitySet gets this object's attach and detach handlers. Adding a child to a collection
	''' therefore also sets the child's reference back to this template, and removing it clears that
	''' reference.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
		Me._PARAGRAFs = New EntitySet(Of PARAGRAF)(AddressOf Me.attach_PARAGRAFs, AddressOf Me.detach_PARAGRAFs)
		Me._ROZHODNUTIs = New EntitySet(Of ROZHODNUTI)(AddressOf Me.attach_ROZHODNUTIs, AddressOf Me.detach_ROZHODNUTIs)
		Me._ZPUSOBPLACENIs = New EntitySet(Of ZPUSOBPLACENI)(AddressOf Me.attach_ZPUSOBPLACENIs, AddressOf Me.detach_ZPUSOBPLACENIs)
	End Sub
	
	''' <summary>
	''' UpdateCheck.Never keeps this column out of the WHERE clause of generated UPDATEs. A row
	''' changed by someone else since loading is overwritten without a conflict; every column in
	''' both classes is mapped this way. Nullable Equals treats Nothing against Nothing as equal, so
	''' setting Nothing twice raises no events.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLO", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CISLO() As System.Nullable(Of Integer)
		Get
			Return Me._CISLO
		End Get
		Set
			If (Me._CISLO.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CISLO = value
				Me.SendPropertyChanged("CISLO")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' String.Equals compares ordinally and accepts Nothing on either side. "abc" to "ABC" counts
	''' as a change, and so does Nothing to an empty string. The setter does not check the
	''' 40-character limit, so only the database enforces it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CJEDNACI() As String
		Get
			Return Me._CJEDNACI
		End Get
		Set
			If (String.Equals(Me._CJEDNACI, value) = false) Then
				Me.SendPropertyChanging
				Me._CJEDNACI = value
				Me.SendPropertyChanged("CJEDNACI")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EMAIL", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property EMAIL() As String
		Get
			Return Me._EMAIL
		End Get
		Set
			If (String.Equals(Me._EMAIL, value) = false) Then
				Me.SendPropertyChanging
				Me._EMAIL = value
				Me.SendPropertyChanged("EMAIL")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAX", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property FAX() As String
		Get
			Return Me._FAX
		End Get
		Set
			If (String.Equals(Me._FAX, value) = false) Then
				Me.SendPropertyChanging
				Me._FAX = value
				Me.SendPropertyChanged("FAX")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property FILENAME() As String
		Get
			Return Me._FILENAME
		End Get
		Set
			If (String.Equals(Me._FILENAME, value) = false) Then
				Me.SendPropertyChanging
				Me._FILENAME = value
				Me.SendPropertyChanged("FILENAME")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HLAVICKA1", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property HLAVICKA1() As String
		Get
			Return Me._HLAVICKA1
		End Get
		Set
			If (String.Equals(Me._HLAVICKA1, value) = false) Then
				Me.SendPropertyChanging
				Me._HLAVICKA1 = value
				Me.SendPropertyChanged("HLAVICKA1")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HLAVICKA2", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property HLAVICKA2() As String
		Get
			Return Me._HLAVICKA2
		End Get
		Set
			If (String.Equals(Me._HLAVICKA2, value) = false) Then
				Me.SendPropertyChanging
				Me._HLAVICKA2 = value
				Me.SendPropertyChanged("HLAVICKA2")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HLAVICKA3", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property HLAVICKA3() As String
		Get
			Return Me._HLAVICKA3
		End Get
		Set
			If (String.Equals(Me._HLAVICKA3, value) = false) Then
				Me.SendPropertyChanging
				Me._HLAVICKA3 = value
				Me.SendPropertyChanged("HLAVICKA3")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HLAVICKA4", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property HLAVICKA4() As String
		Get
			Return Me._HLAVICKA4
		End Get
		Set
			If (String.Equals(Me._HLAVICKA4, value) = false) Then
				Me.SendPropertyChanging
				Me._HLAVICKA4 = value
				Me.SendPropertyChanged("HLAVICKA4")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Primary key filled by the database identity. It stays 0 on a new object until SubmitChanges
	''' inserts the row, and AutoSync.OnInsert then reads the generated value back into this
	''' property.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			' Value-type comparison. Assigning the same number is a no-op, so the tracker does not
			' mark the row dirty.
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' NText has no declared length here, unlike the NVarChar columns, so long texts fit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODVOLANI", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ODVOLANI() As String
		Get
			Return Me._ODVOLANI
		End Get
		Set
			If (String.Equals(Me._ODVOLANI, value) = false) Then
				Me.SendPropertyChanging
				Me._ODVOLANI = value
				Me.SendPropertyChanged("ODVOLANI")
			End If
			
		End Set
	End Property
	
    ''' <summary>
    ''' Holds up to 255 characters, the widest NVarChar in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PathToLogo", DbType:="NVarChar(255)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PathToLogo() As String
		Get
			Return Me._PathToLogo
		End Get
		Set
			If (String.Equals(Me._PathToLogo, value) = false) Then
				Me.SendPropertyChanging
				Me._PathToLogo = value
				Me.SendPropertyChanged("PathToLogo")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODPIS1", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PODPIS1() As String
		Get
			Return Me._PODPIS1
		End Get
		Set
			If (String.Equals(Me._PODPIS1, value) = false) Then
				Me.SendPropertyChanging
				Me._PODPIS1 = value
				Me.SendPropertyChanged("PODPIS1")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPISOVAZN", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SPISOVAZN() As String
		Get
			Return Me._SPISOVAZN
		End Get
		Set
			If (String.Equals(Me._SPISOVAZN, value) = false) Then
				Me.SendPropertyChanging
				Me._SPISOVAZN = value
				Me.SendPropertyChanged("SPISOVAZN")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEL", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TEL() As String
		Get
			Return Me._TEL
		End Get
		Set
			If (String.Equals(Me._TEL, value) = false) Then
				Me.SendPropertyChanging
				Me._TEL = value
				Me.SendPropertyChanged("TEL")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Same Nullable comparison as CISLO: a change between Nothing and False counts, because
	''' HasValue differs.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TISKNOUTDATUMPREVZETI", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TISKNOUTDATUMPREVZETI() As System.Nullable(Of Boolean)
		Get
			Return Me._TISKNOUTDATUMPREVZETI
		End Get
		Set
			If (Me._TISKNOUTDATUMPREVZETI.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TISKNOUTDATUMPREVZETI = value
				Me.SendPropertyChanged("TISKNOUTDATUMPREVZETI")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UPOZORNENI", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UPOZORNENI() As String
		Get
			Return Me._UPOZORNENI
		End Get
		Set
			If (String.Equals(Me._UPOZORNENI, value) = false) Then
				Me.SendPropertyChanging
				Me._UPOZORNENI = value
				Me.SendPropertyChanged("UPOZORNENI")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Maps the NVarChar(30) column V.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_V", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property V() As String
		Get
			Return Me._V
		End Get
		Set
			If (String.Equals(Me._V, value) = false) Then
				Me.SendPropertyChanging
				Me._V = value
				Me.SendPropertyChanged("V")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYRIZUJE", DbType:="NVarChar(25)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property VYRIZUJE() As String
		Get
			Return Me._VYRIZUJE
		End Get
		Set
			If (String.Equals(Me._VYRIZUJE, value) = false) Then
				Me.SendPropertyChanging
				Me._VYRIZUJE = value
				Me.SendPropertyChanged("VYRIZUJE")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYRIZUJE2", DbType:="NVarChar(25)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property VYRIZUJE2() As String
		Get
			Return Me._VYRIZUJE2
		End Get
		Set
			If (String.Equals(Me._VYRIZUJE2, value) = false) Then
				Me.SendPropertyChanging
				Me._VYRIZUJE2 = value
				Me.SendPropertyChanged("VYRIZUJE2")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' The property is Podpis2 but the column is named podpis2. Generated SQL uses the Name given
	''' here, not the property name.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="podpis2", Storage:="_Podpis2", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Podpis2() As String
		Get
			Return Me._Podpis2
		End Get
		Set
			If (String.Equals(Me._Podpis2, value) = false) Then
				Me.SendPropertyChanging
				Me._Podpis2 = value
				Me.SendPropertyChanged("Podpis2")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' One-to-many link. Children whose RSABLONA column equals this ID appear here. NO ACTION
	''' records that no cascading delete is declared, so children are not removed with their
	''' template.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_RSABLONA", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="RSABLONA", DeleteRule:="NO ACTION")>  _
	Public Property KLIENTs() As EntitySet(Of KLIENT)
		Get
			Return Me._KLIENTs
		End Get
		Set
			' Assign replaces the contents of the existing set rather than the set itself. Detach
			' runs for items that leave and attach runs for items that enter, so back references
			' stay consistent.
			Me._KLIENTs.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PARAGRAF_RSABLONA", Storage:="_PARAGRAFs", ThisKey:="ID", OtherKey:="RSABLONA", DeleteRule:="NO ACTION")>  _
	Public Property PARAGRAFs() As EntitySet(Of PARAGRAF)
		Get
			Return Me._PARAGRAFs
		End Get
		Set
			Me._PARAGRAFs.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ROZHODNUTI_RSABLONA", Storage:="_ROZHODNUTIs", ThisKey:="ID", OtherKey:="RSABLONA", DeleteRule:="NO ACTION")>  _
	Public Property ROZHODNUTIs() As EntitySet(Of ROZHODNUTI)
		Get
			Return Me._ROZHODNUTIs
		End Get
		Set
			Me._ROZHODNUTIs.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ZPUSOBPLACENI_RSABLONA", Storage:="_ZPUSOBPLACENIs", ThisKey:="ID", OtherKey:="RSABLONA", DeleteRule:="NO ACTION")>  _
	Public Property ZPUSOBPLACENIs() As EntitySet(Of ZPUSOBPLACENI)
		Get
			Return Me._ZPUSOBPLACENIs
		End Get
		Set
			Me._ZPUSOBPLACENIs.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' A DataContext subscribes here to copy the original values before the first change. The copy
	''' is why SendPropertyChanging must run before a field is written.
	''' </summary>
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Raises only when someone listens. With no DataContext or binding attached, a property change
	''' costs nothing beyond the comparison.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	''' <summary>
	''' A new PropertyChangedEventArgs is allocated only when there is a listener. It carries the
	''' property name that binding code uses to refresh one field.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
	
	''' <summary>
	''' Called by the KLIENTs set on add. It announces the change to this parent, then points the
	''' child at this template, so the child's RSABLONA key follows this ID when saved.
	''' </summary>
	Private Sub attach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		entity.RSABLONARSABLONA = Me
	End Sub
	
	''' <summary>
	''' Called on removal from the set. Setting the child's reference to Nothing detaches it from
	''' this template in memory; how that is persisted depends on the child's own mapping.
	''' </summary>
	Private Sub detach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		entity.RSABLONARSABLONA = Nothing
	End Sub
	
	''' <summary>
	''' Same pattern as attach_KLIENTs, for PARAGRAF rows.
	''' </summary>
	Private Sub attach_PARAGRAFs(ByVal entity As PARAGRAF)
		Me.SendPropertyChanging
		entity.RSABLONARSABLONA = Me
	End Sub
	
	Private Sub detach_PARAGRAFs(ByVal entity As PARAGRAF)
		Me.SendPropertyChanging
		entity.RSABLONARSABLONA = Nothing
	End Sub
	
	''' <summary>
	''' Same pattern, for ROZHODNUTI rows.
	''' </summary>
	Private Sub attach_ROZHODNUTIs(ByVal entity As ROZHODNUTI)
		Me.SendPropertyChanging
		entity.RSABLONARSABLONA = Me
	End Sub
	
	Private Sub detach_ROZHODNUTIs(ByVal entity As ROZHODNUTI)
		Me.SendPropertyChanging
		entity.RSABLONARSABLONA = Nothing
	End Sub
	
	''' <summary>
	''' Same pattern, for ZPUSOBPLACENI rows.
	''' </summary>
	Private Sub attach_ZPUSOBPLACENIs(ByVal entity As ZPUSOBPLACENI)
		Me.SendPropertyChanging
		entity.RSABLONARSABLONA = Me
	End Sub
	
	Private Sub detach_ZPUSOBPLACENIs(ByVal entity As ZPUSOBPLACENI)
		Me.SendPropertyChanging
		entity.RSABLONARSABLONA = Nothing
	End Sub
End Class

''' <summary>
''' Entity for dbo.TEST_CINNOST. Its ID is the key that TEST_HODNOCENI rows reference through their
''' TEST_CINNOST column.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TEST_CINNOST")>  _
Public Class TEST_CINNOST
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _TYP As String
	
	Private _PORADI As Integer
	
	Private _CINNOST As String
	
	Private _PROVEDENI As String
	
	''' <summary>
	''' Short matches SmallInt, so values run from -32768 to 32767. Anything wider must be converted
	''' before it is assigned.
	''' </summary>
	Private _BODY As Short
	
	Private _TEST_HODNOCENIs As EntitySet(Of TEST_HODNOCENI)
	
	Public Sub New()
		MyBase.New
		' Wires the attach and detach handlers so adding a TEST_HODNOCENI to this set also sets
		' its reference back to this object.
		Me._TEST_HODNOCENIs = New EntitySet(Of TEST_HODNOCENI)(AddressOf Me.attach_TEST_HODNOCENIs, AddressOf Me.detach_TEST_HODNOCENIs)
	End Sub
	
	''' <summary>
	''' Identity key as in RSABLONA: 0 until inserted, then read back because of AutoSync.OnInsert.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull false and NOT NULL mean Nothing must not remain here at SubmitChanges. VarChar is
	''' not Unicode, so characters outside the server's code page may not survive, and the column
	''' holds at most 4 characters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(4) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TYP() As String
		Get
			Return Me._TYP
		End Get
		Set
			If (String.Equals(Me._TYP, value) = false) Then
				Me.SendPropertyChanging
				Me._TYP = value
				Me.SendPropertyChanged("TYP")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Int NOT NULL with no identity. A new object sends 0 unless the caller sets a value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PORADI() As Integer
		Get
			Return Me._PORADI
		End Get
		Set
			If ((Me._PORADI = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PORADI = value
				Me.SendPropertyChanged("PORADI")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Required VarChar(20). The setter accepts Nothing or longer text, and only the database
	''' rejects it when the row is saved.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CINNOST", DbType:="VarChar(20) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CINNOST() As String
		Get
			Return Me._CINNOST
		End Get
		Set
			If (String.Equals(Me._CINNOST, value) = false) Then
				Me.SendPropertyChanging
				Me._CINNOST = value
				Me.SendPropertyChanged("CINNOST")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Required VarChar(60), with the same rules as CINNOST.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVEDENI", DbType:="VarChar(60) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PROVEDENI() As String
		Get
			Return Me._PROVEDENI
		End Get
		Set
			If (String.Equals(Me._PROVEDENI, value) = false) Then
				Me.SendPropertyChanging
				Me._PROVEDENI = value
				Me.SendPropertyChanged("PROVEDENI")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Compared by value, so reassigning the same number leaves the row unmodified.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BODY", DbType:="SmallInt NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property BODY() As Short
		Get
			Return Me._BODY
		End Get
		Set
			If ((Me._BODY = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._BODY = value
				Me.SendPropertyChanged("BODY")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Children whose TEST_CINNOST column equals this ID. NO ACTION declares no cascading delete.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_TEST_HODNOCENI_CINNOST", Storage:="_TEST_HODNOCENIs", ThisKey:="ID", OtherKey:="TEST_CINNOST", DeleteRule:="NO ACTION")>  _
	Public Property TEST_HODNOCENIs() As EntitySet(Of TEST_HODNOCENI)
		Get
			Return Me._TEST_HODNOCENIs
		End Get
		Set
			' Replaces the contents of the existing set, firing detach and attach for each item
			' removed or added.
			Me._TEST_HODNOCENIs.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Same guard as in RSABLONA: the shared empty args are raised only when a handler exists.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	''' <summary>
	''' Allocates the event args only when a handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
	
	''' <summary>
	''' Announces the change, then links the evaluation row to this object so its TEST_CINNOST key
	''' follows this ID on save.
	''' </summary>
	Private Sub attach_TEST_HODNOCENIs(ByVal entity As TEST_HODNOCENI)
		Me.SendPropertyChanging
		entity.TEST_CINNOSTTEST_CINNOST = Me
	End Sub
	
	''' <summary>
	''' Clears the child's reference when it leaves the set, so it no longer points to this object
	''' in memory.
	''' </summary>
	Private Sub detach_TEST_HODNOCENIs(ByVal entity As TEST_HODNOCENI)
		Me.SendPropertyChanging
		entity.TEST_CINNOSTTEST_CINNOST = Nothing
	End Sub
End Class
