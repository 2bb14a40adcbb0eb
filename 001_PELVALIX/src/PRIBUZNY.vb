' Maps each row of the dbo.PRIBUZNY table for LINQ to SQL: a database-generated integer key and a
' text column of at most 20 characters. Both property setters follow one pattern: compare with the
' stored value, raise PropertyChanging, store, then raise PropertyChanged with the property's
' name, so a change tracker can mark the row as modified before its field changes.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PRIBUZNY")>  _
Public Class PRIBUZNY
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance serves every changing notification; its empty property name carries no
    ''' detail, so nothing is allocated per set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _NAZEV As String
    
    Private _ID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            ' String.Equals accepts Nothing on either side, so assigning the current text, or
            ' Nothing over Nothing, raises no events.
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me.SendPropertyChanging
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the server assigns this key and it is read back
    ''' into _ID after an insert; a value set beforehand is not the one stored.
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
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
