' Holds one row of a LINQ to SQL result set with eight columns. No attribute sets a Name, so each
' column binds by its upper-case property name, and Storage routes the value straight into the
' same-named field. The getters return stored values, and the setters store only when the new
' value differs. Nothing is computed or checked.
Imports System.Data.Linq.Mapping

Public Class SpMPSV2018_ZamestnanciResult
    
    Private _ID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Field and property names are all in upper case, and with no Name in any attribute, these are
    ''' also the result column names. Renaming a property changes which column it binds to.
    ''' </summary>
    Private _PRAJM As String
    
    ''' <summary>
    ''' This is a one-character String column, not a Boolean like MUZ in the other result classes,
    ''' so comparisons against it are string comparisons.
    ''' </summary>
    Private _POHLAVI As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _NAROZENDNE As System.Nullable(Of Date)
    
    Private _VZDELANI As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Both Decimal fields map to Decimal(17,0). With scale 0 the values are whole numbers held in
    ''' a Decimal, and they can be Nothing.
    ''' </summary>
    Private _PRAXE As System.Nullable(Of Decimal)
    
    Private _POCET_LET As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' The public parameterless constructor lets LINQ to SQL create a row before filling its fields
    ''' through Storage.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(36) is mapping metadata; the setter stores any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            ' String.Equals compares ordinally and accepts Nothing, so Nothing over Nothing is
            ' skipped while a change in case is stored.
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(1) describes the column but is not enforced here; a longer string set through this
    ''' property is stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(1)")>  _
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set
            If (String.Equals(Me._POHLAVI, value) = false) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>  _
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set
            If (Me._NAROZENDNE.Equals(value) = false) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELANI", DbType:="Int")>  _
    Public Property VZDELANI() As System.Nullable(Of Integer)
        Get
            Return Me._VZDELANI
        End Get
        Set
            If (Me._VZDELANI.Equals(value) = false) Then
                Me._VZDELANI = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The Decimal setter uses Nullable.Equals: 3 over 3 is skipped, and Nothing over 3 stores
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAXE", DbType:="Decimal(17,0)")>  _
    Public Property PRAXE() As System.Nullable(Of Decimal)
        Get
            Return Me._PRAXE
        End Get
        Set
            If (Me._PRAXE.Equals(value) = false) Then
                Me._PRAXE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET_LET", DbType:="Decimal(17,0)")>  _
    Public Property POCET_LET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET_LET
        End Get
        Set
            If (Me._POCET_LET.Equals(value) = false) Then
                Me._POCET_LET = value
            End If
        End Set
    End Property
End Class
