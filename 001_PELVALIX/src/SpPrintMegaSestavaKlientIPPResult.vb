''' <summary>
''' Carries one row of a LINQ to SQL query result with two nullable dates, DATUM and REVIZE, and the
''' NVarChar column PRAJM.
''' </summary>
Public Class SpPrintMegaSestavaKlientIPPResult

    Private _DATUM As System.Nullable(Of Date)

    ''' <summary>
    ''' Kept separate from DATUM; either date may be NULL on its own and then arrives as Nothing.
    ''' </summary>
    Private _REVIZE As System.Nullable(Of Date)

    Private _PRAJM As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REVIZE", DbType:="DateTime")>
    Public Property REVIZE() As System.Nullable(Of Date)
        Get
            Return Me._REVIZE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Assigning the same REVIZE value again leaves the field untouched.
            If (Me._REVIZE.Equals(value) = false) Then
                Me._REVIZE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) matches the PRAJM column of SpPrintMegaSestavaKlientResult, so a value taken
    ''' from one fits the other's column size.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
End Class
