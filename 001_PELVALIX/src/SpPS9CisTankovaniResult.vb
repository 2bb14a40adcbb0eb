''' <summary>
''' Holds one row of a query result with a date, three text columns, four Money amounts and two Int
''' kilometre figures. Each value is taken from the query as it stands. The class computes and
''' cross-checks none of them, so consistency between the amounts depends entirely on whatever
''' produces the rows.
''' </summary>
Public Class SpPS9CisTankovaniResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Datum As System.Nullable(Of Date)
    
    Private _Auto As System.String
    
    Private _PohonnáHmota As System.String
    
    Private _ČáStka As System.Nullable(Of Decimal)
    
    Private _Litrů As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' With ČáStka at 1500 and Litrů at 40, nothing here forces Cena1LitruKč to be 37.5. It holds
    ''' whatever the query returned for the "Cena 1 litru (Kč)" column.
    ''' </summary>
    Private _Cena1LitruKč As System.Nullable(Of Decimal)
    
    Private _UjetáVzdáLenostKm As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' UjetáVzdáLenostKm and TachometrKm are Int, so they hold whole numbers up to 2,147,483,647. A
    ''' fractional distance cannot reach these fields.
    ''' </summary>
    Private _TachometrKm As System.Nullable(Of Integer)
    
    Private _PracovníK As System.String
    
    Private _SpotřEbaL_100Km As System.Nullable(Of Decimal)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name repeats the property name here. The property can be renamed without changing the
    ''' mapping, but renaming the column in the query breaks it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Auto", Storage:="_Auto", DbType:="VarChar(31)")>  _
    Public Property Auto() As System.String
        Get
            Return Me._Auto
        End Get
        Set
            If (String.Equals(Me._Auto, value) = false) Then
                Me._Auto = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pohonná hmota", Storage:="_PohonnáHmota", DbType:="VarChar(10)")>  _
    Public Property PohonnáHmota() As System.String
        Get
            Return Me._PohonnáHmota
        End Get
        Set
            If (String.Equals(Me._PohonnáHmota, value) = false) Then
                Me._PohonnáHmota = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Částka", Storage:="_ČáStka", DbType:="Money")>  _
    Public Property ČáStka() As System.Nullable(Of Decimal)
        Get
            Return Me._ČáStka
        End Get
        Set
            If (Me._ČáStka.Equals(value) = false) Then
                Me._ČáStka = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Litrů is typed Money rather than Int, so it carries up to four decimal places, for example
    ''' 40.1250.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Litrů", DbType:="Money")>  _
    Public Property Litrů() As System.Nullable(Of Decimal)
        Get
            Return Me._Litrů
        End Get
        Set
            ' Decimal equality ignores scale. Assigning 40.125 over 40.1250 compares equal, so the
            ' field keeps its four-place form.
            If (Me._Litrů.Equals(value) = false) Then
                Me._Litrů = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena 1 litru (Kč)", Storage:="_Cena1LitruKč", DbType:="Money")>  _
    Public Property Cena1LitruKč() As System.Nullable(Of Decimal)
        Get
            Return Me._Cena1LitruKč
        End Get
        Set
            If (Me._Cena1LitruKč.Equals(value) = false) Then
                Me._Cena1LitruKč = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Ujetá vzdálenost (km)", Storage:="_UjetáVzdáLenostKm", DbType:="Int")>  _
    Public Property UjetáVzdáLenostKm() As System.Nullable(Of Integer)
        Get
            Return Me._UjetáVzdáLenostKm
        End Get
        Set
            If (Me._UjetáVzdáLenostKm.Equals(value) = false) Then
                Me._UjetáVzdáLenostKm = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Tachometr (km)", Storage:="_TachometrKm", DbType:="Int")>  _
    Public Property TachometrKm() As System.Nullable(Of Integer)
        Get
            Return Me._TachometrKm
        End Get
        Set
            If (Me._TachometrKm.Equals(value) = false) Then
                Me._TachometrKm = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracovník", Storage:="_PracovníK", DbType:="NVarChar(36)")>  _
    Public Property PracovníK() As System.String
        Get
            Return Me._PracovníK
        End Get
        Set
            If (String.Equals(Me._PracovníK, value) = false) Then
                Me._PracovníK = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name is needed because the column "Spotřeba (l/100 km)" contains spaces, parentheses and a
    ''' slash. The value is read as returned and is not worked out here from Litrů and
    ''' UjetáVzdáLenostKm.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Spotřeba (l/100 km)", Storage:="_SpotřEbaL_100Km", DbType:="Money")>  _
    Public Property SpotřEbaL_100Km() As System.Nullable(Of Decimal)
        Get
            Return Me._SpotřEbaL_100Km
        End Get
        Set
            If (Me._SpotřEbaL_100Km.Equals(value) = false) Then
                Me._SpotřEbaL_100Km = value
            End If
        End Set
    End Property
End Class
