Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Partial Public Class SpPS9SeznamSmluvResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Typ As String
	
	Private _ČíSlo As String
	
	Private _PlatíOd As System.Nullable(Of Date)
	
	Private _Platné_ As String
	
	Private _Platí As String
	
	Private _CenaPéčE As System.Nullable(Of Integer)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Typ", DbType:="VarChar(17)")>  _
	Public Property Typ() As String
		Get
			Return Me._Typ
		End Get
		Set
			If (String.Equals(Me._Typ, value) = false) Then
				Me._Typ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo", Storage:="_ČíSlo", DbType:="NVarChar(40)")>  _
	Public Property ČíSlo() As String
		Get
			Return Me._ČíSlo
		End Get
		Set
			If (String.Equals(Me._ČíSlo, value) = false) Then
				Me._ČíSlo = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Platí od", Storage:="_PlatíOd", DbType:="DateTime")>  _
	Public Property PlatíOd() As System.Nullable(Of Date)
		Get
			Return Me._PlatíOd
		End Get
		Set
			If (Me._PlatíOd.Equals(value) = false) Then
				Me._PlatíOd = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Platné?", Storage:="_Platné_", DbType:="VarChar(3)")>  _
	Public Property Platné_() As String
		Get
			Return Me._Platné_
		End Get
		Set
			If (String.Equals(Me._Platné_, value) = false) Then
				Me._Platné_ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Platí", DbType:="VarChar(18)")>  _
	Public Property Platí() As String
		Get
			Return Me._Platí
		End Get
		Set
			If (String.Equals(Me._Platí, value) = false) Then
				Me._Platí = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena péče", Storage:="_CenaPéčE", DbType:="Int")>  _
	Public Property CenaPéčE() As System.Nullable(Of Integer)
		Get
			Return Me._CenaPéčE
		End Get
		Set
			If (Me._CenaPéčE.Equals(value) = false) Then
				Me._CenaPéčE = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPS9SeznamSpojenychStvrzenek2Result
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _Oscis As System.Nullable(Of Integer)
	
	Private _OKRSEK As System.Nullable(Of Integer)
	
	Private _Adresa As String
	
	Private _Cislouctu As String
	
	Private _Email As String
	
	Private _Stravne As System.Nullable(Of Decimal)
	
	Private _Ukony As System.Nullable(Of Decimal)
	
	Private _Celkem As System.Nullable(Of Decimal)
	
	Private _Zaokr As System.Nullable(Of Decimal)
	
	Private _Pozaokr As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
	Public Property Id() As System.Nullable(Of Integer)
		Get
			Return Me._Id
		End Get
		Set
			If (Me._Id.Equals(value) = false) Then
				Me._Id = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
	Public Property Prajm() As String
		Get
			Return Me._Prajm
		End Get
		Set
			If (String.Equals(Me._Prajm, value) = false) Then
				Me._Prajm = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="oscis", Storage:="_Oscis", DbType:="Int")>  _
	Public Property Oscis() As System.Nullable(Of Integer)
		Get
			Return Me._Oscis
		End Get
		Set
			If (Me._Oscis.Equals(value) = false) Then
				Me._Oscis = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>  _
	Public Property OKRSEK() As System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK
		End Get
		Set
			If (Me._OKRSEK.Equals(value) = false) Then
				Me._OKRSEK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="adresa", Storage:="_Adresa", DbType:="NVarChar(91)")>  _
	Public Property Adresa() As String
		Get
			Return Me._Adresa
		End Get
		Set
			If (String.Equals(Me._Adresa, value) = false) Then
				Me._Adresa = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cislouctu", Storage:="_Cislouctu", DbType:="VarChar(30)")>  _
	Public Property Cislouctu() As String
		Get
			Return Me._Cislouctu
		End Get
		Set
			If (String.Equals(Me._Cislouctu, value) = false) Then
				Me._Cislouctu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="email", Storage:="_Email", DbType:="VarChar(50)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			If (String.Equals(Me._Email, value) = false) Then
				Me._Email = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stravne", DbType:="Money")>  _
	Public Property Stravne() As System.Nullable(Of Decimal)
		Get
			Return Me._Stravne
		End Get
		Set
			If (Me._Stravne.Equals(value) = false) Then
				Me._Stravne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Money")>  _
	Public Property Ukony() As System.Nullable(Of Decimal)
		Get
			Return Me._Ukony
		End Get
		Set
			If (Me._Ukony.Equals(value) = false) Then
				Me._Ukony = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaokr", Storage:="_Zaokr", DbType:="Money")>  _
	Public Property Zaokr() As System.Nullable(Of Decimal)
		Get
			Return Me._Zaokr
		End Get
		Set
			If (Me._Zaokr.Equals(value) = false) Then
				Me._Zaokr = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pozaokr", Storage:="_Pozaokr", DbType:="Int")>  _
	Public Property Pozaokr() As System.Nullable(Of Integer)
		Get
			Return Me._Pozaokr
		End Get
		Set
			If (Me._Pozaokr.Equals(value) = false) Then
				Me._Pozaokr = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPS9SeznamSpojenychStvrzenekDopredu2Result
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _Oscis As System.Nullable(Of Integer)
	
	Private _OKRSEK As System.Nullable(Of Integer)
	
	Private _Adresa As String
	
	Private _Cislouctu As String
	
	Private _Email As String
	
	Private _Stravne As System.Nullable(Of Decimal)
	
	Private _Ukony As System.Nullable(Of Decimal)
	
	Private _Celkem As System.Nullable(Of Decimal)
	
	Private _Zaokr As System.Nullable(Of Decimal)
	
	Private _Pozaokr As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
	Public Property Id() As System.Nullable(Of Integer)
		Get
			Return Me._Id
		End Get
		Set
			If (Me._Id.Equals(value) = false) Then
				Me._Id = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
	Public Property Prajm() As String
		Get
			Return Me._Prajm
		End Get
		Set
			If (String.Equals(Me._Prajm, value) = false) Then
				Me._Prajm = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="oscis", Storage:="_Oscis", DbType:="Int")>  _
	Public Property Oscis() As System.Nullable(Of Integer)
		Get
			Return Me._Oscis
		End Get
		Set
			If (Me._Oscis.Equals(value) = false) Then
				Me._Oscis = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>  _
	Public Property OKRSEK() As System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK
		End Get
		Set
			If (Me._OKRSEK.Equals(value) = false) Then
				Me._OKRSEK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="adresa", Storage:="_Adresa", DbType:="NVarChar(91)")>  _
	Public Property Adresa() As String
		Get
			Return Me._Adresa
		End Get
		Set
			If (String.Equals(Me._Adresa, value) = false) Then
				Me._Adresa = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cislouctu", Storage:="_Cislouctu", DbType:="VarChar(30)")>  _
	Public Property Cislouctu() As String
		Get
			Return Me._Cislouctu
		End Get
		Set
			If (String.Equals(Me._Cislouctu, value) = false) Then
				Me._Cislouctu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="email", Storage:="_Email", DbType:="VarChar(50)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			If (String.Equals(Me._Email, value) = false) Then
				Me._Email = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stravne", DbType:="Money")>  _
	Public Property Stravne() As System.Nullable(Of Decimal)
		Get
			Return Me._Stravne
		End Get
		Set
			If (Me._Stravne.Equals(value) = false) Then
				Me._Stravne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Money")>  _
	Public Property Ukony() As System.Nullable(Of Decimal)
		Get
			Return Me._Ukony
		End Get
		Set
			If (Me._Ukony.Equals(value) = false) Then
				Me._Ukony = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaokr", Storage:="_Zaokr", DbType:="Money")>  _
	Public Property Zaokr() As System.Nullable(Of Decimal)
		Get
			Return Me._Zaokr
		End Get
		Set
			If (Me._Zaokr.Equals(value) = false) Then
				Me._Zaokr = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pozaokr", Storage:="_Pozaokr", DbType:="Int")>  _
	Public Property Pozaokr() As System.Nullable(Of Integer)
		Get
			Return Me._Pozaokr
		End Get
		Set
			If (Me._Pozaokr.Equals(value) = false) Then
				Me._Pozaokr = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPS9SeznamSpojenychStvrzenekDopreduVratka2Result
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _Oscis As System.Nullable(Of Integer)
	
	Private _Okrsek As System.Nullable(Of Integer)
	
	Private _Adresa As String
	
	Private _Cislouctu As String
	
	Private _Email As String
	
	Private _Stravne As System.Nullable(Of Decimal)
	
	Private _Ukony As System.Nullable(Of Decimal)
	
	Private _Celkem As System.Nullable(Of Decimal)
	
	Private _Zaokr As System.Nullable(Of Decimal)
	
	Private _Pozaokr As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
	Public Property Id() As System.Nullable(Of Integer)
		Get
			Return Me._Id
		End Get
		Set
			If (Me._Id.Equals(value) = false) Then
				Me._Id = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
	Public Property Prajm() As String
		Get
			Return Me._Prajm
		End Get
		Set
			If (String.Equals(Me._Prajm, value) = false) Then
				Me._Prajm = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="oscis", Storage:="_Oscis", DbType:="Int")>  _
	Public Property Oscis() As System.Nullable(Of Integer)
		Get
			Return Me._Oscis
		End Get
		Set
			If (Me._Oscis.Equals(value) = false) Then
				Me._Oscis = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="okrsek", Storage:="_Okrsek", DbType:="Int")>  _
	Public Property Okrsek() As System.Nullable(Of Integer)
		Get
			Return Me._Okrsek
		End Get
		Set
			If (Me._Okrsek.Equals(value) = false) Then
				Me._Okrsek = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="adresa", Storage:="_Adresa", DbType:="NVarChar(91)")>  _
	Public Property Adresa() As String
		Get
			Return Me._Adresa
		End Get
		Set
			If (String.Equals(Me._Adresa, value) = false) Then
				Me._Adresa = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cislouctu", Storage:="_Cislouctu", DbType:="VarChar(30)")>  _
	Public Property Cislouctu() As String
		Get
			Return Me._Cislouctu
		End Get
		Set
			If (String.Equals(Me._Cislouctu, value) = false) Then
				Me._Cislouctu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="email", Storage:="_Email", DbType:="VarChar(50)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			If (String.Equals(Me._Email, value) = false) Then
				Me._Email = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stravne", DbType:="Money")>  _
	Public Property Stravne() As System.Nullable(Of Decimal)
		Get
			Return Me._Stravne
		End Get
		Set
			If (Me._Stravne.Equals(value) = false) Then
				Me._Stravne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Money")>  _
	Public Property Ukony() As System.Nullable(Of Decimal)
		Get
			Return Me._Ukony
		End Get
		Set
			If (Me._Ukony.Equals(value) = false) Then
				Me._Ukony = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaokr", Storage:="_Zaokr", DbType:="Money")>  _
	Public Property Zaokr() As System.Nullable(Of Decimal)
		Get
			Return Me._Zaokr
		End Get
		Set
			If (Me._Zaokr.Equals(value) = false) Then
				Me._Zaokr = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pozaokr", Storage:="_Pozaokr", DbType:="Int")>  _
	Public Property Pozaokr() As System.Nullable(Of Integer)
		Get
			Return Me._Pozaokr
		End Get
		Set
			If (Me._Pozaokr.Equals(value) = false) Then
				Me._Pozaokr = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPS9SeznamStvrzenek2Result
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _Oscis As System.Nullable(Of Integer)
	
	Private _Okrsek As System.Nullable(Of Integer)
	
	Private _Adresa As String
	
	Private _Cislouctu As String
	
	Private _Email As String
	
	Private _Stravne As System.Nullable(Of Decimal)
	
	Private _Ukony As System.Nullable(Of Decimal)
	
	Private _Celkem As System.Nullable(Of Decimal)
	
	Private _Zaokr As System.Nullable(Of Decimal)
	
	Private _Pozaokr As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
	Public Property Id() As System.Nullable(Of Integer)
		Get
			Return Me._Id
		End Get
		Set
			If (Me._Id.Equals(value) = false) Then
				Me._Id = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
	Public Property Prajm() As String
		Get
			Return Me._Prajm
		End Get
		Set
			If (String.Equals(Me._Prajm, value) = false) Then
				Me._Prajm = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="oscis", Storage:="_Oscis", DbType:="Int")>  _
	Public Property Oscis() As System.Nullable(Of Integer)
		Get
			Return Me._Oscis
		End Get
		Set
			If (Me._Oscis.Equals(value) = false) Then
				Me._Oscis = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="okrsek", Storage:="_Okrsek", DbType:="Int")>  _
	Public Property Okrsek() As System.Nullable(Of Integer)
		Get
			Return Me._Okrsek
		End Get
		Set
			If (Me._Okrsek.Equals(value) = false) Then
				Me._Okrsek = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="adresa", Storage:="_Adresa", DbType:="NVarChar(91)")>  _
	Public Property Adresa() As String
		Get
			Return Me._Adresa
		End Get
		Set
			If (String.Equals(Me._Adresa, value) = false) Then
				Me._Adresa = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cislouctu", Storage:="_Cislouctu", DbType:="VarChar(30)")>  _
	Public Property Cislouctu() As String
		Get
			Return Me._Cislouctu
		End Get
		Set
			If (String.Equals(Me._Cislouctu, value) = false) Then
				Me._Cislouctu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="email", Storage:="_Email", DbType:="VarChar(50)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			If (String.Equals(Me._Email, value) = false) Then
				Me._Email = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stravne", DbType:="Money")>  _
	Public Property Stravne() As System.Nullable(Of Decimal)
		Get
			Return Me._Stravne
		End Get
		Set
			If (Me._Stravne.Equals(value) = false) Then
				Me._Stravne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Money")>  _
	Public Property Ukony() As System.Nullable(Of Decimal)
		Get
			Return Me._Ukony
		End Get
		Set
			If (Me._Ukony.Equals(value) = false) Then
				Me._Ukony = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaokr", Storage:="_Zaokr", DbType:="Money")>  _
	Public Property Zaokr() As System.Nullable(Of Decimal)
		Get
			Return Me._Zaokr
		End Get
		Set
			If (Me._Zaokr.Equals(value) = false) Then
				Me._Zaokr = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pozaokr", Storage:="_Pozaokr", DbType:="Int")>  _
	Public Property Pozaokr() As System.Nullable(Of Integer)
		Get
			Return Me._Pozaokr
		End Get
		Set
			If (Me._Pozaokr.Equals(value) = false) Then
				Me._Pozaokr = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPS9SeznamStvrzenek2ObedyResult
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _Oscis As System.Nullable(Of Integer)
	
	Private _Okrsek As System.Nullable(Of Integer)
	
	Private _Adresa As String
	
	Private _Cislouctu As String
	
	Private _Email As String
	
	Private _Stravne As System.Nullable(Of Decimal)
	
	Private _Ukony As System.Nullable(Of Decimal)
	
	Private _Celkem As System.Nullable(Of Decimal)
	
	Private _Zaokr As System.Nullable(Of Decimal)
	
	Private _Pozaokr As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
	Public Property Id() As System.Nullable(Of Integer)
		Get
			Return Me._Id
		End Get
		Set
			If (Me._Id.Equals(value) = false) Then
				Me._Id = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
	Public Property Prajm() As String
		Get
			Return Me._Prajm
		End Get
		Set
			If (String.Equals(Me._Prajm, value) = false) Then
				Me._Prajm = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="oscis", Storage:="_Oscis", DbType:="Int")>  _
	Public Property Oscis() As System.Nullable(Of Integer)
		Get
			Return Me._Oscis
		End Get
		Set
			If (Me._Oscis.Equals(value) = false) Then
				Me._Oscis = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="okrsek", Storage:="_Okrsek", DbType:="Int")>  _
	Public Property Okrsek() As System.Nullable(Of Integer)
		Get
			Return Me._Okrsek
		End Get
		Set
			If (Me._Okrsek.Equals(value) = false) Then
				Me._Okrsek = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="adresa", Storage:="_Adresa", DbType:="NVarChar(91)")>  _
	Public Property Adresa() As String
		Get
			Return Me._Adresa
		End Get
		Set
			If (String.Equals(Me._Adresa, value) = false) Then
				Me._Adresa = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cislouctu", Storage:="_Cislouctu", DbType:="VarChar(30)")>  _
	Public Property Cislouctu() As String
		Get
			Return Me._Cislouctu
		End Get
		Set
			If (String.Equals(Me._Cislouctu, value) = false) Then
				Me._Cislouctu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="email", Storage:="_Email", DbType:="VarChar(50)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			If (String.Equals(Me._Email, value) = false) Then
				Me._Email = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stravne", DbType:="Money")>  _
	Public Property Stravne() As System.Nullable(Of Decimal)
		Get
			Return Me._Stravne
		End Get
		Set
			If (Me._Stravne.Equals(value) = false) Then
				Me._Stravne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Money")>  _
	Public Property Ukony() As System.Nullable(Of Decimal)
		Get
			Return Me._Ukony
		End Get
		Set
			If (Me._Ukony.Equals(value) = false) Then
				Me._Ukony = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaokr", Storage:="_Zaokr", DbType:="Money")>  _
	Public Property Zaokr() As System.Nullable(Of Decimal)
		Get
			Return Me._Zaokr
		End Get
		Set
			If (Me._Zaokr.Equals(value) = false) Then
				Me._Zaokr = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pozaokr", Storage:="_Pozaokr", DbType:="Int")>  _
	Public Property Pozaokr() As System.Nullable(Of Integer)
		Get
			Return Me._Pozaokr
		End Get
		Set
			If (Me._Pozaokr.Equals(value) = false) Then
				Me._Pozaokr = value
			End If
		End Set
	End Property
End Class
