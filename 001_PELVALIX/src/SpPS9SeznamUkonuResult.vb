' Carries one row of a result set for LINQ to SQL, with one nullable property per column, each
' bound through ColumnAttribute to a private backing field and a SQL type. Seven Bit columns named
' only by the digits 1 to 7 are exposed as _1 to _7, because a VB identifier cannot start with a
' digit. Values come in only through the mapper filling the Storage fields or through the setters,
' which overwrite a field only when the new value differs. There are no events, no validation and
' no derived members.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class SpPS9SeznamUkonuResult
	
	''' <summary>
	''' Every value-type field is Nullable, so a NULL column leaves HasValue False. Reading .Value
	''' then throws InvalidOperationException, so callers test HasValue or use GetValueOrDefault.
	''' </summary>
	Private _Rozhodnutiid As System.Nullable(Of Integer)
	
	''' <summary>
	''' The double underscore is the usual field prefix added to the property name _1. The Storage
	''' strings below spell __1 to __7 exactly and must stay in step with these fields.
	''' </summary>
	Private __1 As System.Nullable(Of Boolean)
	
	Private __2 As System.Nullable(Of Boolean)
	
	Private __3 As System.Nullable(Of Boolean)
	
	Private __4 As System.Nullable(Of Boolean)
	
	Private __5 As System.Nullable(Of Boolean)
	
	Private __6 As System.Nullable(Of Boolean)
	
	Private __7 As System.Nullable(Of Boolean)
	
	Private _CAS As System.Nullable(Of Short)
	
	Private _CENA As System.Nullable(Of Decimal)
	
	Private _CENAOBEDA As System.Nullable(Of Decimal)
	
	Private _CENAPEC As System.Nullable(Of Decimal)
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _JENSOUCTYZAMESIC As System.Nullable(Of Boolean)
	
	Private _KOLIKRAT As System.Nullable(Of Short)
	
	Private _ROZHODNUTI As System.Nullable(Of Integer)
	
	Private _TAKEVESVATEK As System.Nullable(Of Boolean)
	
	Private _UKON As System.Nullable(Of Integer)
	
	Private _ZAKOLIK As System.Nullable(Of Short)
	
	Private _DOTACE As System.Nullable(Of Decimal)
	
	Private _CETNOSTSLOVY As String
	
	Private _VYCHOZIPOCET As System.Nullable(Of Decimal)
	
	Private _VYCHOZI_PECOVATELKA As System.Nullable(Of Integer)
	
	Private _Platne As System.Nullable(Of Boolean)
	
	Private _Cjednaci As String
	
	Private _Dzahajeni As System.Nullable(Of Date)
	
	Private _Nazev As String
	
	Private _Fakultativni As System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Name maps the lower-case column rozhodnutiid. ROZHODNUTI further down is a separate Int
	''' column mapped by its property name, so the two are distinct members despite the similar
	''' names.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rozhodnutiid", Storage:="_Rozhodnutiid", DbType:="Int")>  _
	Public Property Rozhodnutiid() As System.Nullable(Of Integer)
		Get
			Return Me._Rozhodnutiid
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal and Nothing versus 5 as
			' different, so clearing a set value does store Nothing.
			If (Me._Rozhodnutiid.Equals(value) = false) Then
				Me._Rozhodnutiid = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name:="1" is what ties this property to the column literally called 1; without it the mapper
	''' would look for a column named _1.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="__1", Name:="1", DbType:="Bit")>  _
	Public Property _1() As System.Nullable(Of Boolean)
		Get
			Return Me.__1
		End Get
		Set
			If (Me.__1.Equals(value) = false) Then
				Me.__1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="__2", Name:="2", DbType:="Bit")>  _
	Public Property _2() As System.Nullable(Of Boolean)
		Get
			Return Me.__2
		End Get
		Set
			If (Me.__2.Equals(value) = false) Then
				Me.__2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="__3", Name:="3", DbType:="Bit")>  _
	Public Property _3() As System.Nullable(Of Boolean)
		Get
			Return Me.__3
		End Get
		Set
			If (Me.__3.Equals(value) = false) Then
				Me.__3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="__4", Name:="4", DbType:="Bit")>  _
	Public Property _4() As System.Nullable(Of Boolean)
		Get
			Return Me.__4
		End Get
		Set
			If (Me.__4.Equals(value) = false) Then
				Me.__4 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="__5", Name:="5", DbType:="Bit")>  _
	Public Property _5() As System.Nullable(Of Boolean)
		Get
			Return Me.__5
		End Get
		Set
			If (Me.__5.Equals(value) = false) Then
				Me.__5 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="__6", Name:="6", DbType:="Bit")>  _
	Public Property _6() As System.Nullable(Of Boolean)
		Get
			Return Me.__6
		End Get
		Set
			If (Me.__6.Equals(value) = false) Then
				Me.__6 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The last of the seven digit-named Bit columns; all seven follow the same Storage/Name
	''' pattern, so adding or renaming one means editing both strings.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="__7", Name:="7", DbType:="Bit")>  _
	Public Property _7() As System.Nullable(Of Boolean)
		Get
			Return Me.__7
		End Get
		Set
			If (Me.__7.Equals(value) = false) Then
				Me.__7 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' SmallInt and Short share the range -32768 to 32767, so any value the column can hold fits
	''' the property.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAS", DbType:="SmallInt")>  _
	Public Property CAS() As System.Nullable(Of Short)
		Get
			Return Me._CAS
		End Get
		Set
			If (Me._CAS.Equals(value) = false) Then
				Me._CAS = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Money keeps four decimal places, and Decimal holds a value such as 123.4567 without loss.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>  _
	Public Property CENA() As System.Nullable(Of Decimal)
		Get
			Return Me._CENA
		End Get
		Set
			If (Me._CENA.Equals(value) = false) Then
				Me._CENA = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAPEC", DbType:="Money")>  _
	Public Property CENAPEC() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAPEC
		End Get
		Set
			If (Me._CENAPEC.Equals(value) = false) Then
				Me._CENAPEC = value
			End If
		End Set
	End Property
	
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
	''' In a VB If statement a Nothing here behaves as False, so a NULL and an explicit 0 are
	''' indistinguishable unless HasValue is checked first.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JENSOUCTYZAMESIC", DbType:="Bit")>  _
	Public Property JENSOUCTYZAMESIC() As System.Nullable(Of Boolean)
		Get
			Return Me._JENSOUCTYZAMESIC
		End Get
		Set
			If (Me._JENSOUCTYZAMESIC.Equals(value) = false) Then
				Me._JENSOUCTYZAMESIC = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Maps SmallInt to Short like CAS and ZAKOLIK; a NULL yields Nothing rather than 0.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KOLIKRAT", DbType:="SmallInt")>  _
	Public Property KOLIKRAT() As System.Nullable(Of Short)
		Get
			Return Me._KOLIKRAT
		End Get
		Set
			If (Me._KOLIKRAT.Equals(value) = false) Then
				Me._KOLIKRAT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI", DbType:="Int")>  _
	Public Property ROZHODNUTI() As System.Nullable(Of Integer)
		Get
			Return Me._ROZHODNUTI
		End Get
		Set
			If (Me._ROZHODNUTI.Equals(value) = false) Then
				Me._ROZHODNUTI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TAKEVESVATEK", DbType:="Bit")>  _
	Public Property TAKEVESVATEK() As System.Nullable(Of Boolean)
		Get
			Return Me._TAKEVESVATEK
		End Get
		Set
			If (Me._TAKEVESVATEK.Equals(value) = false) Then
				Me._TAKEVESVATEK = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAKOLIK", DbType:="SmallInt")>  _
	Public Property ZAKOLIK() As System.Nullable(Of Short)
		Get
			Return Me._ZAKOLIK
		End Get
		Set
			If (Me._ZAKOLIK.Equals(value) = false) Then
				Me._ZAKOLIK = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' DOTACE is Money like CENA, CENAOBEDA and CENAPEC; the class keeps no relation among these
	''' four amounts.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOTACE", DbType:="Money")>  _
	Public Property DOTACE() As System.Nullable(Of Decimal)
		Get
			Return Me._DOTACE
		End Get
		Set
			If (Me._DOTACE.Equals(value) = false) Then
				Me._DOTACE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' VarChar marks a non-Unicode column in the database, while the property is an ordinary String
	''' that does not enforce the 255 limit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CETNOSTSLOVY", DbType:="VarChar(255)")>  _
	Public Property CETNOSTSLOVY() As String
		Get
			Return Me._CETNOSTSLOVY
		End Get
		Set
			If ((String.Equals(Me._CETNOSTSLOVY, value) = false)) Then
				Me._CETNOSTSLOVY = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Typed Money, so fractional values such as 1.5 are representable. Because Decimal equality
	''' ignores trailing zeros, the setter does not store 1.50 over 1.5.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYCHOZIPOCET", DbType:="Money")>  _
	Public Property VYCHOZIPOCET() As System.Nullable(Of Decimal)
		Get
			Return Me._VYCHOZIPOCET
		End Get
		Set
			If (Me._VYCHOZIPOCET.Equals(value) = false) Then
				Me._VYCHOZIPOCET = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' An Int column mapped by its property name, underscore included.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYCHOZI_PECOVATELKA", DbType:="Int")>  _
	Public Property VYCHOZI_PECOVATELKA() As System.Nullable(Of Integer)
		Get
			Return Me._VYCHOZI_PECOVATELKA
		End Get
		Set
			If (Me._VYCHOZI_PECOVATELKA.Equals(value) = false) Then
				Me._VYCHOZI_PECOVATELKA = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name gives the lower-case column platne. From here on, the properties use the Name mapping
	''' because their spelling differs from the column text.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="platne", Storage:="_Platne", DbType:="Bit")>  _
	Public Property Platne() As System.Nullable(Of Boolean)
		Get
			Return Me._Platne
		End Get
		Set
			If (Me._Platne.Equals(value) = false) Then
				Me._Platne = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(40) is a Unicode column; as with the other strings, the 40 is not checked in .NET.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cjednaci", Storage:="_Cjednaci", DbType:="NVarChar(40)")>  _
	Public Property Cjednaci() As String
		Get
			Return Me._Cjednaci
		End Get
		Set
			If ((String.Equals(Me._Cjednaci, value) = false)) Then
				Me._Cjednaci = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' SQL datetime is coarser than .NET Date, while Date equality compares ticks. A value assigned
	''' in code that differs only below the column's precision therefore still counts as a change
	''' and is stored.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dzahajeni", Storage:="_Dzahajeni", DbType:="DateTime")>  _
	Public Property Dzahajeni() As System.Nullable(Of Date)
		Get
			Return Me._Dzahajeni
		End Get
		Set
			If (Me._Dzahajeni.Equals(value) = false) Then
				Me._Dzahajeni = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Same type and width as NAZEV in SpPS9SeznamUkonuBezPecovatelkyResult, VarChar(150), but
	''' mapped through the lower-case column nazev.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>  _
	Public Property Nazev() As String
		Get
			Return Me._Nazev
		End Get
		Set
			If ((String.Equals(Me._Nazev, value) = false)) Then
				Me._Nazev = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit to Boolean?, so there are three states: True, False and Nothing for NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="fakultativni", Storage:="_Fakultativni", DbType:="Bit")>  _
	Public Property Fakultativni() As System.Nullable(Of Boolean)
		Get
			Return Me._Fakultativni
		End Get
		Set
			If (Me._Fakultativni.Equals(value) = false) Then
				Me._Fakultativni = value
			End If
		End Set
	End Property
End Class
