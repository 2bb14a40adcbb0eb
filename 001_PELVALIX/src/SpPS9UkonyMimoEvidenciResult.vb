''' <summary>
''' Holds one result row for LINQ to SQL: each ColumnAttribute names a private Storage field that
''' the mapping fills directly, so the setters only serve code that changes a row afterwards. ÚKon,
''' PočEt and VyužIli carry Name values whose capitalization differs from the property, so those
''' Names, not the property names, set the expected result columns; ID, Cena and Nasmlouvali are
''' matched by property name. Every setter compares first and writes only on a change, with no
''' notification.
''' </summary>
Public Class SpPS9UkonyMimoEvidenciResult


    Private _ID As System.Nullable(Of Integer)


    Private _ÚKon As String


    Private _PočEt As System.Nullable(Of Integer)


    Private _Cena As System.Nullable(Of Decimal)


    Private _Nasmlouvali As System.Nullable(Of Integer)


    Private _VyužIli As System.Nullable(Of Integer)


    ''' <summary>
    ''' LINQ to SQL creates each row through this parameterless constructor and fills the Storage
    ''' fields directly.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ÚKon", DbType:="VarChar(150)", Name:="Úkon")>
    Public Property ÚKon() As String
        Get
            Return Me._ÚKon
        End Get
        Set
            If (String.Equals(Me._ÚKon, value) = False) Then
                Me._ÚKon = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PočEt", DbType:="Int", Name:="Počet")>
    Public Property PočEt() As System.Nullable(Of Integer)
        Get
            Return Me._PočEt
        End Get
        Set
            ' Nullable compare: 2 over 2 is skipped, and Nothing over 2 stores Nothing.
            If (Me._PočEt.Equals(value) = False) Then
                Me._PočEt = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cena", DbType:="Money")>
    Public Property Cena() As System.Nullable(Of Decimal)
        Get
            Return Me._Cena
        End Get
        Set
            If (Me._Cena.Equals(value) = False) Then
                Me._Cena = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Nasmlouvali", DbType:="Int")>
    Public Property Nasmlouvali() As System.Nullable(Of Integer)
        Get
            Return Me._Nasmlouvali
        End Get
        Set
            If (Me._Nasmlouvali.Equals(value) = False) Then
                Me._Nasmlouvali = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VyužIli", DbType:="Int", Name:="Využili")>
    Public Property VyužIli() As System.Nullable(Of Integer)
        Get
            Return Me._VyužIli
        End Get
        Set
            If (Me._VyužIli.Equals(value) = False) Then
                Me._VyužIli = value
            End If
        End Set
    End Property

End Class
