Option Strict Off
Option Explicit On

Public Class SpPrintPracovniciObedyResult

    Private _PRAJM As String

    Private _CENA As System.Nullable(Of Decimal)

    Private _POCET As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENA.Equals(value) = false) Then
                Me._CENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintPracovniciTelefonyResult

    Private _PISMENO As String

    Private _PRAJM As String

    Private _TELEFON As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PISMENO", DbType:="NVarChar(2)")>
    Public Property PISMENO() As String
        Get
            Return Me._PISMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PISMENO, value) = false) Then
                Me._PISMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(69)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(64)")>
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TELEFON, value) = false) Then
                Me._TELEFON = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintQRKlientResult

    Private _KLIENTID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _UKONID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _BARCODE As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTID", DbType:="Int")>
    Public Property KLIENTID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENTID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENTID.Equals(value) = false) Then
                Me._KLIENTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(128)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = false) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = false) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = false) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONID", DbType:="Int")>
    Public Property UKONID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKONID.Equals(value) = false) Then
                Me._UKONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARCODE", DbType:="VarChar(449)")>
    Public Property BARCODE() As String
        Get
            Return Me._BARCODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BARCODE, value) = false) Then
                Me._BARCODE = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintQRKlientCasResult

    Private _KLIENTID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _UKONID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _BARCODE As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTID", DbType:="Int")>
    Public Property KLIENTID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENTID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENTID.Equals(value) = false) Then
                Me._KLIENTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(128)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = false) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = false) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = false) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONID", DbType:="Int")>
    Public Property UKONID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKONID.Equals(value) = false) Then
                Me._UKONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(188)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARCODE", DbType:="VarChar(480)")>
    Public Property BARCODE() As String
        Get
            Return Me._BARCODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BARCODE, value) = false) Then
                Me._BARCODE = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintQRKlientMultiResult

    Private _KLIENTID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _UKONID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _BARCODE As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTID", DbType:="Int")>
    Public Property KLIENTID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENTID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENTID.Equals(value) = false) Then
                Me._KLIENTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(128)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = false) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = false) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = false) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONID", DbType:="Int")>
    Public Property UKONID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKONID.Equals(value) = false) Then
                Me._UKONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(188)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARCODE", DbType:="NVarChar(MAX)")>
    Public Property BARCODE() As String
        Get
            Return Me._BARCODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BARCODE, value) = false) Then
                Me._BARCODE = value
            End If
        End Set
    End Property
End Class
Public Class SpPrintQRKlientMultiBezCasuResult

    Private _KLIENTID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _UKONID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _BARCODE As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTID", DbType:="Int")>
    Public Property KLIENTID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENTID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENTID.Equals(value) = false) Then
                Me._KLIENTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(128)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = false) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = false) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = false) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONID", DbType:="Int")>
    Public Property UKONID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKONID.Equals(value) = false) Then
                Me._UKONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARCODE", DbType:="NVarChar(MAX)")>
    Public Property BARCODE() As String
        Get
            Return Me._BARCODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BARCODE, value) = false) Then
                Me._BARCODE = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintQRKlientZaznamResult

    Private _KLIENTID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _UKONID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _BARCODE As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTID", DbType:="Int")>
    Public Property KLIENTID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENTID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENTID.Equals(value) = false) Then
                Me._KLIENTID = value
            End If
        End Set
    End Property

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONID", DbType:="Int")>
    Public Property UKONID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKONID.Equals(value) = false) Then
                Me._UKONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(10)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARCODE", DbType:="VarChar(421)")>
    Public Property BARCODE() As String
        Get
            Return Me._BARCODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BARCODE, value) = false) Then
                Me._BARCODE = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintQRUkonyCasResult

    Private _KLIENTID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _UKONID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _BARCODE As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTID", DbType:="Int")>
    Public Property KLIENTID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENTID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENTID.Equals(value) = false) Then
                Me._KLIENTID = value
            End If
        End Set
    End Property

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = false) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = false) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = false) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONID", DbType:="Int")>
    Public Property UKONID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKONID.Equals(value) = false) Then
                Me._UKONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(188)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARCODE", DbType:="VarChar(480)")>
    Public Property BARCODE() As String
        Get
            Return Me._BARCODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BARCODE, value) = false) Then
                Me._BARCODE = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintRAResult

    Private _PRAJM As String
    Private _CISLO As Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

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


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLO", DbType:="Int")>
    Public Property CISLO() As Nullable(Of Integer)
        Get
            Return Me._CISLO
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._CISLO.Equals(value) = False) Then
                Me._CISLO = value
            End If
        End Set
    End Property

End Class
Public Class SpPrintStatistikaRocniCenaPeceKlientMesicResult

    Private _NAZEV As String

    Private _PRAJM As String

    Private _LEDEN As System.Nullable(Of Decimal)

    Private _UNOR As System.Nullable(Of Decimal)

    Private _BREZEN As System.Nullable(Of Decimal)

    Private _DUBEN As System.Nullable(Of Decimal)

    Private _KVETEN As System.Nullable(Of Decimal)

    Private _CERVEN As System.Nullable(Of Decimal)

    Private _CERVENEC As System.Nullable(Of Decimal)

    Private _SRPEN As System.Nullable(Of Decimal)

    Private _ZARI As System.Nullable(Of Decimal)

    Private _RIJEN As System.Nullable(Of Decimal)

    Private _LISTOPAD As System.Nullable(Of Decimal)

    Private _PROSINEC As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(25)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEDEN", DbType:="Money")>
    Public Property LEDEN() As System.Nullable(Of Decimal)
        Get
            Return Me._LEDEN
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._LEDEN.Equals(value) = false) Then
                Me._LEDEN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UNOR", DbType:="Money")>
    Public Property UNOR() As System.Nullable(Of Decimal)
        Get
            Return Me._UNOR
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._UNOR.Equals(value) = false) Then
                Me._UNOR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BREZEN", DbType:="Money")>
    Public Property BREZEN() As System.Nullable(Of Decimal)
        Get
            Return Me._BREZEN
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._BREZEN.Equals(value) = false) Then
                Me._BREZEN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DUBEN", DbType:="Money")>
    Public Property DUBEN() As System.Nullable(Of Decimal)
        Get
            Return Me._DUBEN
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._DUBEN.Equals(value) = false) Then
                Me._DUBEN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KVETEN", DbType:="Money")>
    Public Property KVETEN() As System.Nullable(Of Decimal)
        Get
            Return Me._KVETEN
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._KVETEN.Equals(value) = false) Then
                Me._KVETEN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CERVEN", DbType:="Money")>
    Public Property CERVEN() As System.Nullable(Of Decimal)
        Get
            Return Me._CERVEN
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CERVEN.Equals(value) = false) Then
                Me._CERVEN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CERVENEC", DbType:="Money")>
    Public Property CERVENEC() As System.Nullable(Of Decimal)
        Get
            Return Me._CERVENEC
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CERVENEC.Equals(value) = false) Then
                Me._CERVENEC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SRPEN", DbType:="Money")>
    Public Property SRPEN() As System.Nullable(Of Decimal)
        Get
            Return Me._SRPEN
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._SRPEN.Equals(value) = false) Then
                Me._SRPEN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZARI", DbType:="Money")>
    Public Property ZARI() As System.Nullable(Of Decimal)
        Get
            Return Me._ZARI
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._ZARI.Equals(value) = false) Then
                Me._ZARI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RIJEN", DbType:="Money")>
    Public Property RIJEN() As System.Nullable(Of Decimal)
        Get
            Return Me._RIJEN
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._RIJEN.Equals(value) = false) Then
                Me._RIJEN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LISTOPAD", DbType:="Money")>
    Public Property LISTOPAD() As System.Nullable(Of Decimal)
        Get
            Return Me._LISTOPAD
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._LISTOPAD.Equals(value) = false) Then
                Me._LISTOPAD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROSINEC", DbType:="Money")>
    Public Property PROSINEC() As System.Nullable(Of Decimal)
        Get
            Return Me._PROSINEC
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._PROSINEC.Equals(value) = false) Then
                Me._PROSINEC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintStatistikaUkonyFormaResult

    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _TERENNI As System.Nullable(Of Integer)

    Private _AMBULANTNI As System.Nullable(Of Integer)

    Private _POBYTOVA As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TERENNI", DbType:="Int")>
    Public Property TERENNI() As System.Nullable(Of Integer)
        Get
            Return Me._TERENNI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._TERENNI.Equals(value) = false) Then
                Me._TERENNI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AMBULANTNI", DbType:="Int")>
    Public Property AMBULANTNI() As System.Nullable(Of Integer)
        Get
            Return Me._AMBULANTNI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._AMBULANTNI.Equals(value) = false) Then
                Me._AMBULANTNI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POBYTOVA", DbType:="Int")>
    Public Property POBYTOVA() As System.Nullable(Of Integer)
        Get
            Return Me._POBYTOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._POBYTOVA.Equals(value) = false) Then
                Me._POBYTOVA = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintStatistikaUkonyFormaCelkemResult

    Private _SLUZBA As String

    Private _POCET As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLUZBA", DbType:="VarChar(10)")>
    Public Property SLUZBA() As String
        Get
            Return Me._SLUZBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SLUZBA, value) = false) Then
                Me._SLUZBA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Int")>
    Public Property POCET() As System.Nullable(Of Integer)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
End Class

Public Class SpPrintStiznostiResult
    Private _ID As Nullable(Of Integer)

    Private _DATUMSTIZNOSTI As Nullable(Of Date)

    Private _STEZOVATEL As String

    Private _POPISSTIZNOSTI As String

    Private _VYRIZUJE As String

    Private _DATUMVYRIZENI As Nullable(Of Date)

    Private _POPISVYRIZENI As String

    Private _ZPUSOBOBEZNAMENISTEZOVATELE As String

    Private _OPATRENI As String

    Private _PRIJAL As String

    Private _TYP As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMSTIZNOSTI", DbType:="DateTime")>
    Public Property DATUMSTIZNOSTI() As Nullable(Of Date)
        Get
            Return Me._DATUMSTIZNOSTI
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._DATUMSTIZNOSTI.Equals(value) = False) Then
                Me._DATUMSTIZNOSTI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STEZOVATEL", DbType:="VarChar(128)")>
    Public Property STEZOVATEL() As String
        Get
            Return Me._STEZOVATEL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STEZOVATEL, value) = False) Then
                Me._STEZOVATEL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPISSTIZNOSTI", DbType:="VarChar(1000)")>
    Public Property POPISSTIZNOSTI() As String
        Get
            Return Me._POPISSTIZNOSTI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POPISSTIZNOSTI, value) = False) Then
                Me._POPISSTIZNOSTI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYRIZUJE", DbType:="NVarChar(36)")>
    Public Property VYRIZUJE() As String
        Get
            Return Me._VYRIZUJE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._VYRIZUJE, value) = False) Then
                Me._VYRIZUJE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMVYRIZENI", DbType:="DateTime")>
    Public Property DATUMVYRIZENI() As Nullable(Of Date)
        Get
            Return Me._DATUMVYRIZENI
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._DATUMVYRIZENI.Equals(value) = False) Then
                Me._DATUMVYRIZENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPISVYRIZENI", DbType:="VarChar(1000)")>
    Public Property POPISVYRIZENI() As String
        Get
            Return Me._POPISVYRIZENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POPISVYRIZENI, value) = False) Then
                Me._POPISVYRIZENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBOBEZNAMENISTEZOVATELE", DbType:="VarChar(128)")>
    Public Property ZPUSOBOBEZNAMENISTEZOVATELE() As String
        Get
            Return Me._ZPUSOBOBEZNAMENISTEZOVATELE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZPUSOBOBEZNAMENISTEZOVATELE, value) = False) Then
                Me._ZPUSOBOBEZNAMENISTEZOVATELE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPATRENI", DbType:="VarChar(1000)")>
    Public Property OPATRENI() As String
        Get
            Return Me._OPATRENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPATRENI, value) = False) Then
                Me._OPATRENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJAL", DbType:="NVarChar(36)")>
    Public Property PRIJAL() As String
        Get
            Return Me._PRIJAL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJAL, value) = False) Then
                Me._PRIJAL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(10)")>
    Public Property TYP() As String
        Get
            Return Me._TYP
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TYP, value) = False) Then
                Me._TYP = value
            End If
        End Set
    End Property
End Class
