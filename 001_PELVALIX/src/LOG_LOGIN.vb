''' <summary>
''' Maps each row of the dbo.LOG_LOGIN table to an object for LINQ to SQL. Its columns hold strings
''' about the machine, account, operating system, processor, startup path and command line, two NOT
''' NULL timestamps, disk and memory figures as 64-bit counts, screen width and height, and an
''' optional font size. Each setter compares the new value with its field and, only when they
''' differ, raises PropertyChanging, writes the field, then raises PropertyChanged with the property
''' name, the order that LINQ to SQL change tracking depends on. Most columns are NOT NULL, so a
''' caller must fill every required string and date before the object is inserted. Every column is
''' excluded from concurrency checks through UpdateCheck.Never.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LOG_LOGIN")>  _
Public Class LOG_LOGIN
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One instance is shared by all objects and never modified, so raising PropertyChanging
    ''' allocates nothing. Because it carries String.Empty instead of a property name, listeners
    ''' cannot tell from it which property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Integer and Long fields start at 0, the two Date fields at Date.MinValue, and strings and
    ''' FONT_SIZE at Nothing until assigned.
    ''' </summary>
    Private _ID As Integer
    
    Private _UZIVATEL As String
    
    Private _DATUM_USER As Date
    
    Private _DATUM_SERVER As Date
    
    Private _USER_MACHINE As String
    
    Private _USER_NAME As String
    
    Private _VERZE As Integer
    
    Private _STARTUPPATH As String
    
    Private _COMMANDLINE_ARGS As String
    
    Private _OS_NAME As String
    
    Private _CPU_NAME As String
    
    Private _CPU_ARCHITEKTURA As String
    
    Private _HDD_TOTAL As Long
    
    Private _HDD_FREE As Long
    
    Private _MEM_TOTAL As Long
    
    Private _MEM_FREE As Long
    
    Private _SCREEN_W As Integer
    
    Private _SCREEN_H As Integer
    
    Private _VERZE_DBE As String
    
    Private _USER_IP As String
    
    Private _FONT_SIZE As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Assigns no defaults. An untouched DATUM_USER or DATUM_SERVER stays at Date.MinValue, which
    ''' lies below the range a SQL Server DateTime column accepts, and untouched NOT NULL strings
    ''' stay Nothing; both surface only when the row is written.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IsDbGenerated leaves ID out of the INSERT, and AutoSync.OnInsert reads the identity value
    ''' the database generated back into _ID once the insert completes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Plain integer comparison: writing the value already held raises neither event, so
            ' the object is not marked as changed.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false declares that the column rejects nulls, but the setter itself still accepts
    ''' Nothing. A missing value here therefore fails only when changes are submitted, not at
    ''' assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UZIVATEL", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property UZIVATEL() As String
        Get
            Return Me._UZIVATEL
        End Get
        Set
            ' String.Equals tolerates Nothing on either side and compares ordinally, so "ab" to
            ' "AB" counts as a change and raises both events.
            If (String.Equals(Me._UZIVATEL, value) = false) Then
                Me.SendPropertyChanging
                Me._UZIVATEL = value
                Me.SendPropertyChanged("UZIVATEL")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SQL DateTime stores time in steps of 1/300 of a second, so a Date written and read back can
    ''' differ slightly from the one assigned. DATUM_USER and DATUM_SERVER are separate columns and
    ''' nothing here keeps them in step.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_USER", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property DATUM_USER() As Date
        Get
            Return Me._DATUM_USER
        End Get
        Set
            ' Date equality compares ticks and ignores Kind, so re-assigning the same instant
            ' raises nothing, while a value one tick later raises both events.
            If ((Me._DATUM_USER = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUM_USER = value
                Me.SendPropertyChanged("DATUM_USER")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_SERVER", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property DATUM_SERVER() As Date
        Get
            Return Me._DATUM_SERVER
        End Get
        Set
            If ((Me._DATUM_SERVER = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUM_SERVER = value
                Me.SendPropertyChanged("DATUM_SERVER")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike UZIVATEL, which is NVarChar, this and the other VarChar columns are non-Unicode.
    ''' Characters outside the database code page may not be stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER_MACHINE", DbType:="VarChar(30) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property USER_MACHINE() As String
        Get
            Return Me._USER_MACHINE
        End Get
        Set
            If (String.Equals(Me._USER_MACHINE, value) = false) Then
                Me.SendPropertyChanging
                Me._USER_MACHINE = value
                Me.SendPropertyChanged("USER_MACHINE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not enforce the VarChar(20) limit; a longer value passes here and only the
    ''' database checks it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER_NAME", DbType:="VarChar(20) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property USER_NAME() As String
        Get
            Return Me._USER_NAME
        End Get
        Set
            If (String.Equals(Me._USER_NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._USER_NAME = value
                Me.SendPropertyChanged("USER_NAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' An Integer cannot hold Nothing, so an unset VERZE is written as 0 rather than rejected.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VERZE", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property VERZE() As Integer
        Get
            Return Me._VERZE
        End Get
        Set
            If ((Me._VERZE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._VERZE = value
                Me.SendPropertyChanged("VERZE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' None of the setters checks column lengths, so a value longer than 260 characters is accepted
    ''' here and checked only by the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STARTUPPATH", DbType:="VarChar(260) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property STARTUPPATH() As String
        Get
            Return Me._STARTUPPATH
        End Get
        Set
            If (String.Equals(Me._STARTUPPATH, value) = false) Then
                Me.SendPropertyChanging
                Me._STARTUPPATH = value
                Me.SendPropertyChanged("STARTUPPATH")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMMANDLINE_ARGS", DbType:="VarChar(256) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property COMMANDLINE_ARGS() As String
        Get
            Return Me._COMMANDLINE_ARGS
        End Get
        Set
            If (String.Equals(Me._COMMANDLINE_ARGS, value) = false) Then
                Me.SendPropertyChanging
                Me._COMMANDLINE_ARGS = value
                Me.SendPropertyChanged("COMMANDLINE_ARGS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OS_NAME", DbType:="VarChar(256) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property OS_NAME() As String
        Get
            Return Me._OS_NAME
        End Get
        Set
            If (String.Equals(Me._OS_NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._OS_NAME = value
                Me.SendPropertyChanged("OS_NAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CPU_NAME", DbType:="VarChar(100) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property CPU_NAME() As String
        Get
            Return Me._CPU_NAME
        End Get
        Set
            If (String.Equals(Me._CPU_NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._CPU_NAME = value
                Me.SendPropertyChanged("CPU_NAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CPU_ARCHITEKTURA", DbType:="VarChar(6) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property CPU_ARCHITEKTURA() As String
        Get
            Return Me._CPU_ARCHITEKTURA
        End Get
        Set
            If (String.Equals(Me._CPU_ARCHITEKTURA, value) = false) Then
                Me.SendPropertyChanging
                Me._CPU_ARCHITEKTURA = value
                Me.SendPropertyChanged("CPU_ARCHITEKTURA")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Long maps to the BigInt column. Nothing here relates HDD_FREE to HDD_TOTAL or MEM_FREE to
    ''' MEM_TOTAL, so a free figure larger than its total is accepted as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HDD_TOTAL", DbType:="BigInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property HDD_TOTAL() As Long
        Get
            Return Me._HDD_TOTAL
        End Get
        Set
            If ((Me._HDD_TOTAL = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._HDD_TOTAL = value
                Me.SendPropertyChanged("HDD_TOTAL")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HDD_FREE", DbType:="BigInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property HDD_FREE() As Long
        Get
            Return Me._HDD_FREE
        End Get
        Set
            If ((Me._HDD_FREE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._HDD_FREE = value
                Me.SendPropertyChanged("HDD_FREE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MEM_TOTAL", DbType:="BigInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property MEM_TOTAL() As Long
        Get
            Return Me._MEM_TOTAL
        End Get
        Set
            If ((Me._MEM_TOTAL = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._MEM_TOTAL = value
                Me.SendPropertyChanged("MEM_TOTAL")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MEM_FREE", DbType:="BigInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property MEM_FREE() As Long
        Get
            Return Me._MEM_FREE
        End Get
        Set
            If ((Me._MEM_FREE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._MEM_FREE = value
                Me.SendPropertyChanged("MEM_FREE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SCREEN_W and SCREEN_H are NOT NULL integers with no range check, so an unset size is stored
    ''' as 0 by 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SCREEN_W", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property SCREEN_W() As Integer
        Get
            Return Me._SCREEN_W
        End Get
        Set
            If ((Me._SCREEN_W = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SCREEN_W = value
                Me.SendPropertyChanged("SCREEN_W")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SCREEN_H", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property SCREEN_H() As Integer
        Get
            Return Me._SCREEN_H
        End Get
        Set
            If ((Me._SCREEN_H = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SCREEN_H = value
                Me.SendPropertyChanged("SCREEN_H")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VERZE_DBE and USER_IP are nullable VarChar(255) columns without CanBeNull:=false, so leaving
    ''' them as Nothing stores NULL rather than failing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VERZE_DBE", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property VERZE_DBE() As String
        Get
            Return Me._VERZE_DBE
        End Get
        Set
            If (String.Equals(Me._VERZE_DBE, value) = false) Then
                Me.SendPropertyChanging
                Me._VERZE_DBE = value
                Me.SendPropertyChanged("VERZE_DBE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER_IP", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property USER_IP() As String
        Get
            Return Me._USER_IP
        End Get
        Set
            If (String.Equals(Me._USER_IP, value) = false) Then
                Me.SendPropertyChanging
                Me._USER_IP = value
                Me.SendPropertyChanged("USER_IP")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The only nullable numeric column in this table; Nothing maps to NULL, while every other
    ''' number here always writes a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FONT_SIZE", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property FONT_SIZE() As Global.System.Nullable(Of Integer)
        Get
            Return Me._FONT_SIZE
        End Get
        Set
            ' Nullable Equals treats Nothing and Nothing as equal, so Nothing to 12 or 12 to
            ' Nothing raises both events, while Nothing to Nothing raises none.
            If (Me._FONT_SIZE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._FONT_SIZE = value
                Me.SendPropertyChanged("FONT_SIZE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every setter before its field is overwritten, and only raises the event when a
    ''' handler is attached. A tracking DataContext uses this moment to keep the object's original
    ''' values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called after the field is written, so handlers read the new value. The argument is built per
    ''' call and only when someone listens, carrying the exact property name passed by the setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
