Public Class SpUkonyPodleObciResult
    
    Private _DONATOR As String
    
    Private _UKON As String
    
    Private _POCET As System.Nullable(Of Decimal)
    
    Private _JEDNOTKA As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DONATOR", DbType:="VarChar(200)")>  _
    Public Property DONATOR() As String
        Get
            Return Me._DONATOR
        End Get
        Set
            If (String.Equals(Me._DONATOR, value) = false) Then
                Me._DONATOR = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="VarChar(150)")>  _
    Public Property UKON() As String
        Get
            Return Me._UKON
        End Get
        Set
            If (String.Equals(Me._UKON, value) = false) Then
                Me._UKON = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>  _
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>  _
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set
            If (String.Equals(Me._JEDNOTKA, value) = false) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property
End Class

Public Class SpUkonyPodleZkratekResult
    
    Private _Zkratka As String
    
    Private _Nazev As String
    
    Private _Jednotka As String
    
    Private _Okrsek As String
    
    Private _Cenaukonu As System.Nullable(Of Decimal)
    
    Private _Pocet As System.Nullable(Of Decimal)
    
    Private _Celkem As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zkratka", Storage:="_Zkratka", DbType:="NVarChar(8)")>  _
    Public Property Zkratka() As String
        Get
            Return Me._Zkratka
        End Get
        Set
            If (String.Equals(Me._Zkratka, value) = false) Then
                Me._Zkratka = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>  _
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = false) Then
                Me._Nazev = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)")>  _
    Public Property Jednotka() As String
        Get
            Return Me._Jednotka
        End Get
        Set
            If (String.Equals(Me._Jednotka, value) = false) Then
                Me._Jednotka = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="okrsek", Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set
            If (String.Equals(Me._Okrsek, value) = false) Then
                Me._Okrsek = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenaukonu", Storage:="_Cenaukonu", DbType:="Money")>  _
    Public Property Cenaukonu() As System.Nullable(Of Decimal)
        Get
            Return Me._Cenaukonu
        End Get
        Set
            If (Me._Cenaukonu.Equals(value) = false) Then
                Me._Cenaukonu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="Money")>  _
    Public Property Pocet() As System.Nullable(Of Decimal)
        Get
            Return Me._Pocet
        End Get
        Set
            If (Me._Pocet.Equals(value) = false) Then
                Me._Pocet = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>  _
    Public Property Celkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Celkem
        End Get
        Set
            If (Me._Celkem.Equals(value) = false) Then
                Me._Celkem = value
            End If
        End Set
    End Property
End Class

Public Class SpUkonyPoOkrscichStatResult
    
    Private _UKON As String
    
    Private _OKRSEK As String
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="VarChar(150)")>  _
    Public Property UKON() As String
        Get
            Return Me._UKON
        End Get
        Set
            If (String.Equals(Me._UKON, value) = false) Then
                Me._UKON = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>  _
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (String.Equals(Me._OKRSEK, value) = false) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpUkonyZKategorieResult
    
    Private _ALLOWED As System.Nullable(Of Boolean)
    
    Private _UKON As System.Nullable(Of Integer)
    
    Private _NAZEV As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALLOWED", DbType:="Bit")>  _
    Public Property ALLOWED() As System.Nullable(Of Boolean)
        Get
            Return Me._ALLOWED
        End Get
        Set
            If (Me._ALLOWED.Equals(value) = false) Then
                Me._ALLOWED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="Int")>  _
    Public Property UKON() As System.Nullable(Of Integer)
        Get
            Return Me._UKON
        End Get
        Set
            If (Me._UKON.Equals(value) = false) Then
                Me._UKON = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    Public Sub New(ByVal UKON As Integer, ByVal NAZEV As String)
        MyBase.New()
        Me.ALLOWED = false
        Me.UKON = UKON
        Me.NAZEV = NAZEV
    End Sub
    
    Public Overrides Function ToString() As String
        Return Me.NAZEV
    End Function
End Class

Public Class SpUzaverkaObeduResult
    
    Private _KATEGORIE As String
    
    Private _NAZEV As String
    
    Private _OBEDU As System.Nullable(Of Decimal)
    
    Private _CENAOBEDA As System.Nullable(Of Decimal)
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATEGORIE", DbType:="VarChar(14)")>  _
    Public Property KATEGORIE() As String
        Get
            Return Me._KATEGORIE
        End Get
        Set
            If (String.Equals(Me._KATEGORIE, value) = false) Then
                Me._KATEGORIE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDU", DbType:="Money")>  _
    Public Property OBEDU() As System.Nullable(Of Decimal)
        Get
            Return Me._OBEDU
        End Get
        Set
            If (Me._OBEDU.Equals(value) = false) Then
                Me._OBEDU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money")>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me._CENAOBEDA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpUzaverkaObedu2016Result
    
    Private _KATEGORIE As String
    
    Private _NAZEV As String
    
    Private _OBEDU As System.Nullable(Of Decimal)
    
    Private _CENAOBEDA As System.Nullable(Of Decimal)
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATEGORIE", DbType:="VarChar(14)")>  _
    Public Property KATEGORIE() As String
        Get
            Return Me._KATEGORIE
        End Get
        Set
            If (String.Equals(Me._KATEGORIE, value) = false) Then
                Me._KATEGORIE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDU", DbType:="Money")>  _
    Public Property OBEDU() As System.Nullable(Of Decimal)
        Get
            Return Me._OBEDU
        End Get
        Set
            If (Me._OBEDU.Equals(value) = false) Then
                Me._OBEDU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money")>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me._CENAOBEDA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpUzaverkaObeduDleTrasyResult
    
    Private _KATEGORIE As String
    
    Private _NAZEV As String
    
    Private _OBEDU As System.Nullable(Of Decimal)
    
    Private _CENAOBEDA As System.Nullable(Of Decimal)
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATEGORIE", DbType:="VarChar(14)")>  _
    Public Property KATEGORIE() As String
        Get
            Return Me._KATEGORIE
        End Get
        Set
            If (String.Equals(Me._KATEGORIE, value) = false) Then
                Me._KATEGORIE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(30)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDU", DbType:="Money")>  _
    Public Property OBEDU() As System.Nullable(Of Decimal)
        Get
            Return Me._OBEDU
        End Get
        Set
            If (Me._OBEDU.Equals(value) = false) Then
                Me._OBEDU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money")>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me._CENAOBEDA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpUzaverkaObeduDleTrasyATypuResult
    
    Private _KATEGORIE As String
    
    Private _NAZEVTRASY As String
    
    Private _NAZEVTYPU As String
    
    Private _OBEDU As System.Nullable(Of Decimal)
    
    Private _CENAOBEDA As System.Nullable(Of Decimal)
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATEGORIE", DbType:="VarChar(14)")>  _
    Public Property KATEGORIE() As String
        Get
            Return Me._KATEGORIE
        End Get
        Set
            If (String.Equals(Me._KATEGORIE, value) = false) Then
                Me._KATEGORIE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(30)")>  _
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set
            If (String.Equals(Me._NAZEVTRASY, value) = false) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTYPU", DbType:="VarChar(50)")>  _
    Public Property NAZEVTYPU() As String
        Get
            Return Me._NAZEVTYPU
        End Get
        Set
            If (String.Equals(Me._NAZEVTYPU, value) = false) Then
                Me._NAZEVTYPU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDU", DbType:="Money")>  _
    Public Property OBEDU() As System.Nullable(Of Decimal)
        Get
            Return Me._OBEDU
        End Get
        Set
            If (Me._OBEDU.Equals(value) = false) Then
                Me._OBEDU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money")>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me._CENAOBEDA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpUzaverkaObeduDleTypuResult
    
    Private _KATEGORIE As String
    
    Private _NAZEV As String
    
    Private _OBEDU As System.Nullable(Of Decimal)
    
    Private _CENAOBEDA As System.Nullable(Of Decimal)
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATEGORIE", DbType:="VarChar(14)")>  _
    Public Property KATEGORIE() As String
        Get
            Return Me._KATEGORIE
        End Get
        Set
            If (String.Equals(Me._KATEGORIE, value) = false) Then
                Me._KATEGORIE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDU", DbType:="Money")>  _
    Public Property OBEDU() As System.Nullable(Of Decimal)
        Get
            Return Me._OBEDU
        End Get
        Set
            If (Me._OBEDU.Equals(value) = false) Then
                Me._OBEDU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money")>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me._CENAOBEDA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpUzaverkaPoTrasachResult
    
    Private _Kategorie As String
    
    Private _SKUPINA As String
    
    Private _NAZEV As String
    
    Private _OBEDU As System.Nullable(Of Decimal)
    
    Private _CENAOBEDA As System.Nullable(Of Decimal)
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kategorie", Storage:="_Kategorie", DbType:="VarChar(14)")>  _
    Public Property Kategorie() As String
        Get
            Return Me._Kategorie
        End Get
        Set
            If (String.Equals(Me._Kategorie, value) = false) Then
                Me._Kategorie = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA", DbType:="NVarChar(128)")>  _
    Public Property SKUPINA() As String
        Get
            Return Me._SKUPINA
        End Get
        Set
            If (String.Equals(Me._SKUPINA, value) = false) Then
                Me._SKUPINA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(30)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDU", DbType:="Money")>  _
    Public Property OBEDU() As System.Nullable(Of Decimal)
        Get
            Return Me._OBEDU
        End Get
        Set
            If (Me._OBEDU.Equals(value) = false) Then
                Me._OBEDU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money")>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me._CENAOBEDA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

Public Class SpUzivatelDatabazeResult
    
    Private _DBNAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DBNAME", DbType:="NVarChar(128)")>  _
    Public Property DBNAME() As String
        Get
            Return Me._DBNAME
        End Get
        Set
            If (String.Equals(Me._DBNAME, value) = false) Then
                Me._DBNAME = value
            End If
        End Set
    End Property
End Class

Public Class SpVratkyResult
    
    Private _KOMU As String
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _OBDOBI As System.Nullable(Of Date)
    
    Private _CASTKA As System.Nullable(Of Decimal)
    
    Private _POZNAMKA As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KOMU", DbType:="NVarChar(128)")>  _
    Public Property KOMU() As String
        Get
            Return Me._KOMU
        End Get
        Set
            If (String.Equals(Me._KOMU, value) = false) Then
                Me._KOMU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBDOBI", DbType:="DateTime")>  _
    Public Property OBDOBI() As System.Nullable(Of Date)
        Get
            Return Me._OBDOBI
        End Get
        Set
            If (Me._OBDOBI.Equals(value) = false) Then
                Me._OBDOBI = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASTKA", DbType:="Money")>  _
    Public Property CASTKA() As System.Nullable(Of Decimal)
        Get
            Return Me._CASTKA
        End Get
        Set
            If (Me._CASTKA.Equals(value) = false) Then
                Me._CASTKA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NVarChar(255)")>  _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property
End Class

Public Class SpVsedniVsSoNeSvResult
    
    Private _KDY As String
    
    Private _NAZEV As String
    
    Private _POCET As System.Nullable(Of Decimal)
    
    Private _CENAUKONU As System.Nullable(Of Decimal)
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Private _NAVSTEV As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KDY", DbType:="VarChar(15)")>  _
    Public Property KDY() As String
        Get
            Return Me._KDY
        End Get
        Set
            If (String.Equals(Me._KDY, value) = false) Then
                Me._KDY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>  _
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>  _
    Public Property CENAUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set
            If (Me._CENAUKONU.Equals(value) = false) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAVSTEV", DbType:="Int")>  _
    Public Property NAVSTEV() As System.Nullable(Of Integer)
        Get
            Return Me._NAVSTEV
        End Get
        Set
            If (Me._NAVSTEV.Equals(value) = false) Then
                Me._NAVSTEV = value
            End If
        End Set
    End Property
End Class

Public Class SpVyberjidelnickuResult
    
    Private _PRAJM As String
    
    Private _UKONYID As System.Nullable(Of Integer)
    
    Private _PRACOVNIK As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(195)")>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONYID", DbType:="Int")>  _
    Public Property UKONYID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONYID
        End Get
        Set
            If (Me._UKONYID.Equals(value) = false) Then
                Me._UKONYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")>  _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = false) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property
End Class

Public Class SpVyberjidelnicku2Result
    
    Private _PRAJM As String
    
    Private _UKONYID As System.Nullable(Of Integer)
    
    Private _PRACOVNIK As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(195)")>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONYID", DbType:="Int")>  _
    Public Property UKONYID() As System.Nullable(Of Integer)
        Get
            Return Me._UKONYID
        End Get
        Set
            If (Me._UKONYID.Equals(value) = false) Then
                Me._UKONYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")>  _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = false) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property
End Class

Public Class SpVyuctovaniSubResult
    
    Private _STATUS As String
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _NAZA As String
    
    Private _XCASTKA As System.Nullable(Of Decimal)
    
    Private _LEGENDA As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="VarChar(10)")>  _
    Public Property STATUS() As String
        Get
            Return Me._STATUS
        End Get
        Set
            If (String.Equals(Me._STATUS, value) = false) Then
                Me._STATUS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZA", DbType:="VarChar(39)")>  _
    Public Property NAZA() As String
        Get
            Return Me._NAZA
        End Get
        Set
            If (String.Equals(Me._NAZA, value) = false) Then
                Me._NAZA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_XCASTKA", DbType:="Money")>  _
    Public Property XCASTKA() As System.Nullable(Of Decimal)
        Get
            Return Me._XCASTKA
        End Get
        Set
            If (Me._XCASTKA.Equals(value) = false) Then
                Me._XCASTKA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEGENDA", DbType:="VarChar(12)")>  _
    Public Property LEGENDA() As String
        Get
            Return Me._LEGENDA
        End Get
        Set
            If (String.Equals(Me._LEGENDA, value) = false) Then
                Me._LEGENDA = value
            End If
        End Set
    End Property
End Class

Public Class SpXZBOZIResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NAZEV As String
    
    Private _STAV As System.Nullable(Of Decimal)
    
    Private _KOD As String
    
    Private _PUJCOVNE As System.Nullable(Of Decimal)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV", DbType:="Money")>  _
    Public Property STAV() As System.Nullable(Of Decimal)
        Get
            Return Me._STAV
        End Get
        Set
            If (Me._STAV.Equals(value) = false) Then
                Me._STAV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KOD", DbType:="VarChar(10)")>  _
    Public Property KOD() As String
        Get
            Return Me._KOD
        End Get
        Set
            If (String.Equals(Me._KOD, value) = false) Then
                Me._KOD = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUJCOVNE", DbType:="SmallMoney")>  _
    Public Property PUJCOVNE() As System.Nullable(Of Decimal)
        Get
            Return Me._PUJCOVNE
        End Get
        Set
            If (Me._PUJCOVNE.Equals(value) = false) Then
                Me._PUJCOVNE = value
            End If
        End Set
    End Property
End Class

Public Class SpZalozPrijemkuResult
    
    Private _CISLO As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLO", DbType:="NVarChar(10)")>  _
    Public Property CISLO() As String
        Get
            Return Me._CISLO
        End Get
        Set
            If (String.Equals(Me._CISLO, value) = false) Then
                Me._CISLO = value
            End If
        End Set
    End Property
End Class

Public Class SpZalozVydejkuResult
    
    Private _CISLO As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLO", DbType:="NVarChar(10)")>  _
    Public Property CISLO() As String
        Get
            Return Me._CISLO
        End Get
        Set
            If (String.Equals(Me._CISLO, value) = false) Then
                Me._CISLO = value
            End If
        End Set
    End Property
End Class

Public Class SpZamekKlientCreateResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PRAJM As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
End Class
