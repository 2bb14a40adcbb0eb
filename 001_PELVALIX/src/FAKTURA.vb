''' <summary>
''' Maps one row of the dbo.FAKTURA table for LINQ to SQL. Each column-mapped property holds one
''' column, and its setter raises PropertyChanging before writing the field and PropertyChanged
''' after it, which lets a tracking DataContext record the original values and submit only the
''' changed columns. The invoice's detail rows live in an EntitySet whose attach and detach handlers
''' point each added FAKDETAIL back at this invoice, or clear that link when the detail is removed.
''' Read-only helpers format the three postcode fields and join surname and first name for display.
''' Plain properties at the end carry extra values that are neither stored in columns nor announced
''' through change events.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.FAKTURA")> _
Public Class FAKTURA
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every PropertyChanging event from every FAKTURA, because the name
    ''' it carries is always empty. Listeners therefore learn only that this object is about to
    ''' change, not which property will change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As  _
    New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' The EntitySet must exist before anything reads or assigns FAKDETAILs, because the FAKDETAILs
    ''' setter copies items into this set instead of replacing it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' The two delegates keep both ends of the link in step: the set calls attach_FAKDETAILs
        ' for each detail added to it and detach_FAKDETAILs for each one removed.
        Me._FAKDETAILs = New System.Data.Linq.EntitySet(Of FAKDETAIL)(AddressOf Me.attach_FAKDETAILs, AddressOf Me.detach_FAKDETAILs)
    End Sub

    ''' <summary>
    ''' LINQ to SQL writes these fields directly, through each column's Storage name, when it loads
    ''' a row. That path bypasses the setters, so loading raises no change events; only assignments
    ''' made through the properties do.
    ''' </summary>
    Private _ID As Integer

    Private _DNAZEV As String

    Private _DPRIJMENI As String

    Private _DJMENO As String

    Private _DULICE As String

    Private _DPSC As String

    Private _DMESTO As String

    Private _DICO As String

    Private _DDIC As String

    Private _DBANKA As String

    Private _DUCET As String

    Private _DIBAN As String

    Private _DSWIFT As String

    Private _ONAZEV As String

    Private _OPRIJMENI As String

    Private _OJMENO As String

    Private _OULICE As String

    Private _OPSC As String

    Private _OMESTO As String

    Private _OICO As String

    Private _ODIC As String

    Private _PNAZEV As String

    Private _PPRIJMENI As String

    Private _PJMENO As String

    Private _PULICE As String

    Private _PPSC As String

    Private _PMESTO As String

    Private _VS As String

    Private _KS As String

    ''' <summary>
    ''' A new instance starts these at Date.MinValue, which is below the lowest value the SQL Server
    ''' DateTime type accepts. All three dates must be assigned before a new invoice is submitted.
    ''' </summary>
    Private _DVYSTAVENI As Date

    Private _DUSKUTECNENI As Date

    Private _DSPLATNOSTI As Date

    Private _Zneni As String

    Private _Zpusobuhrady As String

    ''' <summary>
    ''' These four start at 0 on a new instance, and none of them is computed from another or from
    ''' the detail rows.
    ''' </summary>
    Private _BEZDPH As Decimal

    Private _DPHZAKLADNI As Decimal

    Private _DPHSNIZENA As Decimal

    Private _SDPH As Decimal

    ''' <summary>
    ''' Holds this invoice's FAKDETAIL rows. It is created once in New and the same set object is
    ''' kept for the object's whole lifetime.
    ''' </summary>
    Private _FAKDETAILs As System.Data.Linq.EntitySet(Of FAKDETAIL)

    ''' <summary>
    ''' The database fills ID on insert, and AutoSync.OnInsert copies it back into _ID after
    ''' SubmitChanges, so a new invoice reads 0 until then. UpdateCheck.Never, used here and on
    ''' every other column, keeps all columns out of the WHERE clause of an UPDATE. A row is
    ''' therefore matched by its key alone, and an edit made elsewhere in the meantime is
    ''' overwritten.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Assigning the value the field already holds does nothing: no events fire and the
            ' DataContext sees no change. Every mapped setter below has the same guard.
            If ((Me._ID = value) = False) Then
                ' The changing event must come before the write so a tracking DataContext can copy
                ' the original values while they are still intact. If it were raised after the
                ' write, the copy would already hold the new value and the change would not be
                ' detected on submit.
                Me.SendPropertyChanging()
                Me._ID = value
                ' The name passed must match the property name exactly, because anything bound to
                ' this object refreshes by that string.
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is VarChar(100) NOT NULL. This class neither trims long strings nor rejects
    ''' Nothing, so both limits are enforced only when the database receives the row.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DNAZEV", DbType:="VarChar(100) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DNAZEV() As String
        Get
            Return Me._DNAZEV
        End Get
        Set(ByVal value As String)
            ' String.Equals compares ordinally and with case, so a change only in letter case,
            ' such as abc to ABC, counts as a change and is sent on submit. Nothing compared with
            ' Nothing counts as equal.
            If (String.Equals(Me._DNAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._DNAZEV = value
                Me.SendPropertyChanged("DNAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DPRIJMENI and DJMENO allow only 20 characters each, and DPRAJM joins exactly these two
    ''' fields.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPRIJMENI", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DPRIJMENI() As String
        Get
            Return Me._DPRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DPRIJMENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._DPRIJMENI = value
                Me.SendPropertyChanged("DPRIJMENI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DJMENO", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DJMENO() As String
        Get
            Return Me._DJMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DJMENO, value) = False) Then
                Me.SendPropertyChanging()
                Me._DJMENO = value
                Me.SendPropertyChanged("DJMENO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DULICE", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DULICE() As String
        Get
            Return Me._DULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DULICE, value) = False) Then
                Me.SendPropertyChanging()
                Me._DULICE = value
                Me.SendPropertyChanged("DULICE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column holds at most five characters, which is the only length DPSC2 reformats.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPSC", DbType:="VarChar(5) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DPSC() As String
        Get
            Return Me._DPSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DPSC, value) = False) Then
                Me.SendPropertyChanging()
                Me._DPSC = value
                Me.SendPropertyChanged("DPSC")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DMESTO", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DMESTO() As String
        Get
            Return Me._DMESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DMESTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._DMESTO = value
                Me.SendPropertyChanged("DMESTO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DICO", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DICO() As String
        Get
            Return Me._DICO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DICO, value) = False) Then
                Me.SendPropertyChanging()
                Me._DICO = value
                Me.SendPropertyChanged("DICO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DDIC", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DDIC() As String
        Get
            Return Me._DDIC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DDIC, value) = False) Then
                Me.SendPropertyChanging()
                Me._DDIC = value
                Me.SendPropertyChanged("DDIC")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DBANKA", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DBANKA() As String
        Get
            Return Me._DBANKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DBANKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._DBANKA = value
                Me.SendPropertyChanged("DBANKA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DUCET, DIBAN and DSWIFT are plain text with no format check in this class; any string up to
    ''' 50 characters is accepted.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DUCET", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DUCET() As String
        Get
            Return Me._DUCET
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DUCET, value) = False) Then
                Me.SendPropertyChanging()
                Me._DUCET = value
                Me.SendPropertyChanged("DUCET")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIBAN", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DIBAN() As String
        Get
            Return Me._DIBAN
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DIBAN, value) = False) Then
                Me.SendPropertyChanging()
                Me._DIBAN = value
                Me.SendPropertyChanged("DIBAN")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DSWIFT", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DSWIFT() As String
        Get
            Return Me._DSWIFT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DSWIFT, value) = False) Then
                Me.SendPropertyChanging()
                Me._DSWIFT = value
                Me.SendPropertyChanged("DSWIFT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The O group repeats the D group's name, address and ICO/DIC columns with the same types and
    ''' lengths, but it has no bank columns.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ONAZEV", DbType:="VarChar(100) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ONAZEV() As String
        Get
            Return Me._ONAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ONAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._ONAZEV = value
                Me.SendPropertyChanged("ONAZEV")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPRIJMENI", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OPRIJMENI() As String
        Get
            Return Me._OPRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPRIJMENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._OPRIJMENI = value
                Me.SendPropertyChanged("OPRIJMENI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OJMENO", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OJMENO() As String
        Get
            Return Me._OJMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OJMENO, value) = False) Then
                Me.SendPropertyChanging()
                Me._OJMENO = value
                Me.SendPropertyChanged("OJMENO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OULICE", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OULICE() As String
        Get
            Return Me._OULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OULICE, value) = False) Then
                Me.SendPropertyChanging()
                Me._OULICE = value
                Me.SendPropertyChanged("OULICE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same five-character limit as DPSC; OPSC2 formats this value.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPSC", DbType:="VarChar(5) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OPSC() As String
        Get
            Return Me._OPSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPSC, value) = False) Then
                Me.SendPropertyChanging()
                Me._OPSC = value
                Me.SendPropertyChanged("OPSC")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OMESTO", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OMESTO() As String
        Get
            Return Me._OMESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OMESTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._OMESTO = value
                Me.SendPropertyChanged("OMESTO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OICO", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OICO() As String
        Get
            Return Me._OICO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OICO, value) = False) Then
                Me.SendPropertyChanging()
                Me._OICO = value
                Me.SendPropertyChanged("OICO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODIC", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ODIC() As String
        Get
            Return Me._ODIC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ODIC, value) = False) Then
                Me.SendPropertyChanging()
                Me._ODIC = value
                Me.SendPropertyChanged("ODIC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The P group is narrower still: it has name and address columns only, with no ICO or DIC.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PNAZEV", DbType:="VarChar(100) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PNAZEV() As String
        Get
            Return Me._PNAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PNAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._PNAZEV = value
                Me.SendPropertyChanged("PNAZEV")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PPRIJMENI", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PPRIJMENI() As String
        Get
            Return Me._PPRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PPRIJMENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._PPRIJMENI = value
                Me.SendPropertyChanged("PPRIJMENI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PJMENO", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PJMENO() As String
        Get
            Return Me._PJMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PJMENO, value) = False) Then
                Me.SendPropertyChanging()
                Me._PJMENO = value
                Me.SendPropertyChanged("PJMENO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PULICE", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PULICE() As String
        Get
            Return Me._PULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PULICE, value) = False) Then
                Me.SendPropertyChanging()
                Me._PULICE = value
                Me.SendPropertyChanged("PULICE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same five-character limit again; PPSC2 formats this value.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PPSC", DbType:="VarChar(5) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PPSC() As String
        Get
            Return Me._PPSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PPSC, value) = False) Then
                Me.SendPropertyChanging()
                Me._PPSC = value
                Me.SendPropertyChanged("PPSC")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PMESTO", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PMESTO() As String
        Get
            Return Me._PMESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PMESTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._PMESTO = value
                Me.SendPropertyChanged("PMESTO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VS and KS are stored as text of up to 10 characters, so leading zeros are kept exactly as
    ''' typed.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VS", DbType:="VarChar(10) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property VS() As String
        Get
            Return Me._VS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._VS, value) = False) Then
                Me.SendPropertyChanging()
                Me._VS = value
                Me.SendPropertyChanged("VS")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KS", DbType:="VarChar(10) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property KS() As String
        Get
            Return Me._KS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KS, value) = False) Then
                Me.SendPropertyChanging()
                Me._KS = value
                Me.SendPropertyChanged("KS")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVYSTAVENI", DbType:="DateTime NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DVYSTAVENI() As Date
        Get
            Return Me._DVYSTAVENI
        End Get
        Set(ByVal value As Date)
            ' Date equality compares ticks, so a value that differs only in milliseconds counts as
            ' a change. SQL Server DateTime keeps time only to about 3.33 ms, so such a value can
            ' read back slightly different after a round trip.
            If ((Me._DVYSTAVENI = value) = False) Then
                Me.SendPropertyChanging()
                Me._DVYSTAVENI = value
                Me.SendPropertyChanged("DVYSTAVENI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DUSKUTECNENI", DbType:="DateTime NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DUSKUTECNENI() As Date
        Get
            Return Me._DUSKUTECNENI
        End Get
        Set(ByVal value As Date)
            If ((Me._DUSKUTECNENI = value) = False) Then
                Me.SendPropertyChanging()
                Me._DUSKUTECNENI = value
                Me.SendPropertyChanged("DUSKUTECNENI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DSPLATNOSTI", DbType:="DateTime NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DSPLATNOSTI() As Date
        Get
            Return Me._DSPLATNOSTI
        End Get
        Set(ByVal value As Date)
            If ((Me._DSPLATNOSTI = value) = False) Then
                Me.SendPropertyChanging()
                Me._DSPLATNOSTI = value
                Me.SendPropertyChanged("DSPLATNOSTI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps this property onto the lowercase zneni column, so the generated SQL uses the
    ''' column's own spelling and not the property's.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="zneni", Storage:="_Zneni", DbType:="VarChar(255) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Zneni() As String
        Get
            Return Me._Zneni
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Zneni, value) = False) Then
                Me.SendPropertyChanging()
                Me._Zneni = value
                Me.SendPropertyChanged("Zneni")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped the same way as Zneni, to the lowercase zpusobuhrady column, with a 50-character
    ''' limit.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="zpusobuhrady", Storage:="_Zpusobuhrady", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Zpusobuhrady() As String
        Get
            Return Me._Zpusobuhrady
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Zpusobuhrady, value) = False) Then
                Me.SendPropertyChanging()
                Me._Zpusobuhrady = value
                Me.SendPropertyChanged("Zpusobuhrady")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The SQL money type keeps four decimal places, so any digits beyond the fourth in a Decimal
    ''' assigned here do not survive a save and reload.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BEZDPH", DbType:="Money NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property BEZDPH() As Decimal
        Get
            Return Me._BEZDPH
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores scale: 1.0 and 1.00 compare equal. Assigning 1.00 over 1.0
            ' therefore keeps the stored 1.0 and fires no events.
            If ((Me._BEZDPH = value) = False) Then
                Me.SendPropertyChanging()
                Me._BEZDPH = value
                Me.SendPropertyChanged("BEZDPH")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPHZAKLADNI", DbType:="Money NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DPHZAKLADNI() As Decimal
        Get
            Return Me._DPHZAKLADNI
        End Get
        Set(ByVal value As Decimal)
            If ((Me._DPHZAKLADNI = value) = False) Then
                Me.SendPropertyChanging()
                Me._DPHZAKLADNI = value
                Me.SendPropertyChanged("DPHZAKLADNI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPHSNIZENA", DbType:="Money NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DPHSNIZENA() As Decimal
        Get
            Return Me._DPHSNIZENA
        End Get
        Set(ByVal value As Decimal)
            If ((Me._DPHSNIZENA = value) = False) Then
                Me.SendPropertyChanging()
                Me._DPHSNIZENA = value
                Me.SendPropertyChanged("DPHSNIZENA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class keeps SDPH in step with BEZDPH, DPHZAKLADNI or DPHSNIZENA; each of the
    ''' four is set on its own.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SDPH", DbType:="Money NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property SDPH() As Decimal
        Get
            Return Me._SDPH
        End Get
        Set(ByVal value As Decimal)
            If ((Me._SDPH = value) = False) Then
                Me.SendPropertyChanging()
                Me._SDPH = value
                Me.SendPropertyChanged("SDPH")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The link joins this invoice's ID to the FAKTURA column of FAKDETAIL. LINQ to SQL uses
    ''' DeleteRule only when it generates a database schema; it does not delete detail rows itself
    ''' when an invoice is deleted.
    ''' </summary>
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_FAKDETAIL_FAKTURA", Storage:="_FAKDETAILs", ThisKey:="ID", OtherKey:="FAKTURA", DeleteRule:="CASCADE")> _
    Public Property FAKDETAILs() As System.Data.Linq.EntitySet(Of FAKDETAIL)
        Get
            ' Always returns the set created in New, never Nothing.
            Return Me._FAKDETAILs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of FAKDETAIL))
            ' Assign replaces the contents of the existing set with the items of value. Each
            ' removed item goes through detach_FAKDETAILs and each added one through
            ' attach_FAKDETAILs, and the field keeps pointing at the same set.
            Me._FAKDETAILs.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every mapped setter and both EntitySet handlers call this before they change anything.
    ''' Overridable lets a subclass add its own handling.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden field Visual Basic generates for the event. It is
        ' Nothing until a handler is attached, and testing it first skips raising the event when
        ' nobody listens.
        If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, this one builds a new args object with the property name on each
    ''' call, but only when a handler exists.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_FAKDETAILs(ByVal entity As FAKDETAIL)
        ' The changing event is raised before the link moves, so the tracker takes its snapshot of
        ' this invoice first; then the added detail is pointed at this invoice through its
        ' FAKTURAFAKTURA property.
        Me.SendPropertyChanging()
        entity.FAKTURAFAKTURA = Me
    End Sub

    Private Sub detach_FAKDETAILs(ByVal entity As FAKDETAIL)
        ' Same order as attach_FAKDETAILs: the event comes first, then the removed detail's
        ' FAKTURAFAKTURA is cleared to Nothing.
        Me.SendPropertyChanging()
        entity.FAKTURAFAKTURA = Nothing
    End Sub

    ''' <summary>
    ''' Inserts a space after the third character of a five-character postcode, so 12345 becomes 123
    ''' 45. Any other length, such as 1234, is returned unchanged, and Nothing becomes an empty
    ''' string.
    ''' </summary>
    Public ReadOnly Property PPSC2() As String
        Get
            If PPSC Is Nothing Then Return ""
            If PPSC.Length <> 5 Then Return PPSC
            Return (Microsoft.VisualBasic.Left(PPSC, 3) & " ") + Microsoft.VisualBasic.Right(PPSC, 2)
        End Get
    End Property

    ''' <summary>
    ''' Same rule as PPSC2, applied to OPSC: Nothing becomes empty, only exactly five characters are
    ''' split 3 plus 2, and any other length is returned as stored.
    ''' </summary>
    Public ReadOnly Property OPSC2() As String
        Get
            If OPSC Is Nothing Then Return ""
            If OPSC.Length <> 5 Then Return OPSC
            Return (Microsoft.VisualBasic.Left(OPSC, 3) & " ") + Microsoft.VisualBasic.Right(OPSC, 2)
        End Get
    End Property

    ''' <summary>
    ''' Same rule again, applied to DPSC.
    ''' </summary>
    Public ReadOnly Property DPSC2() As String
        Get
            If DPSC Is Nothing Then Return ""
            If DPSC.Length <> 5 Then Return DPSC
            Return (Microsoft.VisualBasic.Left(DPSC, 3) & " ") + Microsoft.VisualBasic.Right(DPSC, 2)
        End Get
    End Property

    Public ReadOnly Property DPRAJM() As String
        Get
            ' Surname first, then a space, then first name. ToString is called on each part, so
            ' this property needs both DPRIJMENI and DJMENO set, unlike OPRAJM and PPRAJM, which
            ' use the & operator directly.
            Return Me.DPRIJMENI.ToString & " " & Me.DJMENO.ToString
        End Get
    End Property

    ''' <summary>
    ''' The customer's (O) and the final recipient's (P) names the same way, for the invoice's name boxes;
    ''' a name the invoice wasn't given prints empty.
    ''' </summary>
    Public ReadOnly Property OPRAJM() As String
        Get
            Return Me.OPRIJMENI & " " & Me.OJMENO
        End Get
    End Property

    Public ReadOnly Property PPRAJM() As String
        Get
            ' The separating space is always added, so a surname with no first name ends in a
            ' trailing space, and two missing parts give a single space.
            Return Me.PPRIJMENI & " " & Me.PJMENO
        End Get
    End Property

    ''' <summary>
    ''' From here on, the properties have no ColumnAttribute. LINQ to SQL neither loads nor saves
    ''' them, their setters raise no change events, and a freshly queried FAKTURA starts with each
    ''' of them at Nothing or 0.
    ''' </summary>
    Private _mesicRok As String
    Public Property MesicRok() As String
        Get
            Return _mesicRok
        End Get
        Set(ByVal value As String)
            _mesicRok = value
        End Set
    End Property

    Private _oscis As String
    Public Property OSCIS() As String
        Get
            Return _oscis
        End Get
        Set(ByVal value As String)
            _oscis = value
        End Set
    End Property

    Private _rodne As String
    Public Property RODNE() As String
        Get
            Return _rodne
        End Get
        Set(ByVal value As String)
            _rodne = value
        End Set
    End Property

    Private _cjednaci As String
    Public Property CJEDNACI() As String
        Get
            Return _cjednaci
        End Get
        Set(ByVal value As String)
            _cjednaci = value
        End Set
    End Property

    ''' <summary>
    ''' Integer defaults to 0, so on a new or freshly queried instance an OKRSEK of 0 cannot be told
    ''' apart from a value that was never set.
    ''' </summary>
    Private _IDOkrsku As Integer
    Public Property OKRSEK() As Integer
        Get
            Return _IDOkrsku
        End Get
        Set(ByVal value As Integer)
            _IDOkrsku = value
        End Set
    End Property

    ''' <summary>
    ''' The backing field's name differs from the property name IDTRASY. Like OKRSEK, it reads 0
    ''' until some caller assigns it.
    ''' </summary>
    Private _cisloTrasy As Integer
    Public Property IDTRASY() As Integer
        Get
            Return _cisloTrasy
        End Get
        Set(ByVal value As Integer)
            _cisloTrasy = value
        End Set
    End Property

    ''' <summary>
    ''' SS is kept only in memory, unlike VS and KS, which are stored in columns of the row.
    ''' </summary>
    Private _ss As String
    Public Property SS() As String
        Get
            Return _ss
        End Get
        Set(ByVal value As String)
            _ss = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented with an initial value, so every new instance starts with K. This includes
    ''' instances LINQ to SQL creates for queried rows, because Typ is not mapped to any column.
    ''' </summary>
    Public Property Typ As String = "K"

End Class
