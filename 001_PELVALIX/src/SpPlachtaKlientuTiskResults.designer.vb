Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Public Class SpPlachtaKlientuTiskResult
	
	Private _Ukony As System.Nullable(Of Integer)
	
	Private _PRAJM As String
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Private __1 As System.Nullable(Of Decimal)
	
	Private __2 As System.Nullable(Of Decimal)
	
	Private __3 As System.Nullable(Of Decimal)
	
	Private __4 As System.Nullable(Of Decimal)
	
	Private __5 As System.Nullable(Of Decimal)
	
	Private __6 As System.Nullable(Of Decimal)
	
	Private __7 As System.Nullable(Of Decimal)
	
	Private __8 As System.Nullable(Of Decimal)
	
	Private __9 As System.Nullable(Of Decimal)
	
	Private __10 As System.Nullable(Of Decimal)
	
	Private __11 As System.Nullable(Of Decimal)
	
	Private __12 As System.Nullable(Of Decimal)
	
	Private __13 As System.Nullable(Of Decimal)
	
	Private __14 As System.Nullable(Of Decimal)
	
	Private __15 As System.Nullable(Of Decimal)
	
	Private __16 As System.Nullable(Of Decimal)
	
	Private __17 As System.Nullable(Of Decimal)
	
	Private __18 As System.Nullable(Of Decimal)
	
	Private __19 As System.Nullable(Of Decimal)
	
	Private __20 As System.Nullable(Of Decimal)
	
	Private __21 As System.Nullable(Of Decimal)
	
	Private __22 As System.Nullable(Of Decimal)
	
	Private __23 As System.Nullable(Of Decimal)
	
	Private __24 As System.Nullable(Of Decimal)
	
	Private __25 As System.Nullable(Of Decimal)
	
	Private __26 As System.Nullable(Of Decimal)
	
	Private __27 As System.Nullable(Of Decimal)
	
	Private __28 As System.Nullable(Of Decimal)
	
	Private __29 As System.Nullable(Of Decimal)
	
	Private __30 As System.Nullable(Of Decimal)
	
	Private __31 As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Int")>  _
	Public Property Ukony() As System.Nullable(Of Integer)
		Get
			Return Me._Ukony
		End Get
		Set
			If (Me._Ukony.Equals(value) = false) Then
				Me._Ukony = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>  _
	Public Property _1() As System.Nullable(Of Decimal)
		Get
			Return Me.__1
		End Get
		Set
			If (Me.__1.Equals(value) = false) Then
				Me.__1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>  _
	Public Property _2() As System.Nullable(Of Decimal)
		Get
			Return Me.__2
		End Get
		Set
			If (Me.__2.Equals(value) = false) Then
				Me.__2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>  _
	Public Property _3() As System.Nullable(Of Decimal)
		Get
			Return Me.__3
		End Get
		Set
			If (Me.__3.Equals(value) = false) Then
				Me.__3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>  _
	Public Property _4() As System.Nullable(Of Decimal)
		Get
			Return Me.__4
		End Get
		Set
			If (Me.__4.Equals(value) = false) Then
				Me.__4 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>  _
	Public Property _5() As System.Nullable(Of Decimal)
		Get
			Return Me.__5
		End Get
		Set
			If (Me.__5.Equals(value) = false) Then
				Me.__5 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>  _
	Public Property _6() As System.Nullable(Of Decimal)
		Get
			Return Me.__6
		End Get
		Set
			If (Me.__6.Equals(value) = false) Then
				Me.__6 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>  _
	Public Property _7() As System.Nullable(Of Decimal)
		Get
			Return Me.__7
		End Get
		Set
			If (Me.__7.Equals(value) = false) Then
				Me.__7 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>  _
	Public Property _8() As System.Nullable(Of Decimal)
		Get
			Return Me.__8
		End Get
		Set
			If (Me.__8.Equals(value) = false) Then
				Me.__8 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>  _
	Public Property _9() As System.Nullable(Of Decimal)
		Get
			Return Me.__9
		End Get
		Set
			If (Me.__9.Equals(value) = false) Then
				Me.__9 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>  _
	Public Property _10() As System.Nullable(Of Decimal)
		Get
			Return Me.__10
		End Get
		Set
			If (Me.__10.Equals(value) = false) Then
				Me.__10 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>  _
	Public Property _11() As System.Nullable(Of Decimal)
		Get
			Return Me.__11
		End Get
		Set
			If (Me.__11.Equals(value) = false) Then
				Me.__11 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>  _
	Public Property _12() As System.Nullable(Of Decimal)
		Get
			Return Me.__12
		End Get
		Set
			If (Me.__12.Equals(value) = false) Then
				Me.__12 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>  _
	Public Property _13() As System.Nullable(Of Decimal)
		Get
			Return Me.__13
		End Get
		Set
			If (Me.__13.Equals(value) = false) Then
				Me.__13 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>  _
	Public Property _14() As System.Nullable(Of Decimal)
		Get
			Return Me.__14
		End Get
		Set
			If (Me.__14.Equals(value) = false) Then
				Me.__14 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>  _
	Public Property _15() As System.Nullable(Of Decimal)
		Get
			Return Me.__15
		End Get
		Set
			If (Me.__15.Equals(value) = false) Then
				Me.__15 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>  _
	Public Property _16() As System.Nullable(Of Decimal)
		Get
			Return Me.__16
		End Get
		Set
			If (Me.__16.Equals(value) = false) Then
				Me.__16 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>  _
	Public Property _17() As System.Nullable(Of Decimal)
		Get
			Return Me.__17
		End Get
		Set
			If (Me.__17.Equals(value) = false) Then
				Me.__17 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>  _
	Public Property _18() As System.Nullable(Of Decimal)
		Get
			Return Me.__18
		End Get
		Set
			If (Me.__18.Equals(value) = false) Then
				Me.__18 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>  _
	Public Property _19() As System.Nullable(Of Decimal)
		Get
			Return Me.__19
		End Get
		Set
			If (Me.__19.Equals(value) = false) Then
				Me.__19 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>  _
	Public Property _20() As System.Nullable(Of Decimal)
		Get
			Return Me.__20
		End Get
		Set
			If (Me.__20.Equals(value) = false) Then
				Me.__20 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>  _
	Public Property _21() As System.Nullable(Of Decimal)
		Get
			Return Me.__21
		End Get
		Set
			If (Me.__21.Equals(value) = false) Then
				Me.__21 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>  _
	Public Property _22() As System.Nullable(Of Decimal)
		Get
			Return Me.__22
		End Get
		Set
			If (Me.__22.Equals(value) = false) Then
				Me.__22 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>  _
	Public Property _23() As System.Nullable(Of Decimal)
		Get
			Return Me.__23
		End Get
		Set
			If (Me.__23.Equals(value) = false) Then
				Me.__23 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>  _
	Public Property _24() As System.Nullable(Of Decimal)
		Get
			Return Me.__24
		End Get
		Set
			If (Me.__24.Equals(value) = false) Then
				Me.__24 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>  _
	Public Property _25() As System.Nullable(Of Decimal)
		Get
			Return Me.__25
		End Get
		Set
			If (Me.__25.Equals(value) = false) Then
				Me.__25 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>  _
	Public Property _26() As System.Nullable(Of Decimal)
		Get
			Return Me.__26
		End Get
		Set
			If (Me.__26.Equals(value) = false) Then
				Me.__26 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>  _
	Public Property _27() As System.Nullable(Of Decimal)
		Get
			Return Me.__27
		End Get
		Set
			If (Me.__27.Equals(value) = false) Then
				Me.__27 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>  _
	Public Property _28() As System.Nullable(Of Decimal)
		Get
			Return Me.__28
		End Get
		Set
			If (Me.__28.Equals(value) = false) Then
				Me.__28 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>  _
	Public Property _29() As System.Nullable(Of Decimal)
		Get
			Return Me.__29
		End Get
		Set
			If (Me.__29.Equals(value) = false) Then
				Me.__29 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>  _
	Public Property _30() As System.Nullable(Of Decimal)
		Get
			Return Me.__30
		End Get
		Set
			If (Me.__30.Equals(value) = false) Then
				Me.__30 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>  _
	Public Property _31() As System.Nullable(Of Decimal)
		Get
			Return Me.__31
		End Get
		Set
			If (Me.__31.Equals(value) = false) Then
				Me.__31 = value
			End If
		End Set
	End Property
End Class

Public Class SpPlachtaKlientuTiskAdresyResult
	
	Private _Ukony As System.Nullable(Of Integer)
	
	Private _PRAJM As String
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Private __1 As System.Nullable(Of Decimal)
	
	Private __2 As System.Nullable(Of Decimal)
	
	Private __3 As System.Nullable(Of Decimal)
	
	Private __4 As System.Nullable(Of Decimal)
	
	Private __5 As System.Nullable(Of Decimal)
	
	Private __6 As System.Nullable(Of Decimal)
	
	Private __7 As System.Nullable(Of Decimal)
	
	Private __8 As System.Nullable(Of Decimal)
	
	Private __9 As System.Nullable(Of Decimal)
	
	Private __10 As System.Nullable(Of Decimal)
	
	Private __11 As System.Nullable(Of Decimal)
	
	Private __12 As System.Nullable(Of Decimal)
	
	Private __13 As System.Nullable(Of Decimal)
	
	Private __14 As System.Nullable(Of Decimal)
	
	Private __15 As System.Nullable(Of Decimal)
	
	Private __16 As System.Nullable(Of Decimal)
	
	Private __17 As System.Nullable(Of Decimal)
	
	Private __18 As System.Nullable(Of Decimal)
	
	Private __19 As System.Nullable(Of Decimal)
	
	Private __20 As System.Nullable(Of Decimal)
	
	Private __21 As System.Nullable(Of Decimal)
	
	Private __22 As System.Nullable(Of Decimal)
	
	Private __23 As System.Nullable(Of Decimal)
	
	Private __24 As System.Nullable(Of Decimal)
	
	Private __25 As System.Nullable(Of Decimal)
	
	Private __26 As System.Nullable(Of Decimal)
	
	Private __27 As System.Nullable(Of Decimal)
	
	Private __28 As System.Nullable(Of Decimal)
	
	Private __29 As System.Nullable(Of Decimal)
	
	Private __30 As System.Nullable(Of Decimal)
	
	Private __31 As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Int")>  _
	Public Property Ukony() As System.Nullable(Of Integer)
		Get
			Return Me._Ukony
		End Get
		Set
			If (Me._Ukony.Equals(value) = false) Then
				Me._Ukony = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(128)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>  _
	Public Property _1() As System.Nullable(Of Decimal)
		Get
			Return Me.__1
		End Get
		Set
			If (Me.__1.Equals(value) = false) Then
				Me.__1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>  _
	Public Property _2() As System.Nullable(Of Decimal)
		Get
			Return Me.__2
		End Get
		Set
			If (Me.__2.Equals(value) = false) Then
				Me.__2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>  _
	Public Property _3() As System.Nullable(Of Decimal)
		Get
			Return Me.__3
		End Get
		Set
			If (Me.__3.Equals(value) = false) Then
				Me.__3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>  _
	Public Property _4() As System.Nullable(Of Decimal)
		Get
			Return Me.__4
		End Get
		Set
			If (Me.__4.Equals(value) = false) Then
				Me.__4 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>  _
	Public Property _5() As System.Nullable(Of Decimal)
		Get
			Return Me.__5
		End Get
		Set
			If (Me.__5.Equals(value) = false) Then
				Me.__5 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>  _
	Public Property _6() As System.Nullable(Of Decimal)
		Get
			Return Me.__6
		End Get
		Set
			If (Me.__6.Equals(value) = false) Then
				Me.__6 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>  _
	Public Property _7() As System.Nullable(Of Decimal)
		Get
			Return Me.__7
		End Get
		Set
			If (Me.__7.Equals(value) = false) Then
				Me.__7 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>  _
	Public Property _8() As System.Nullable(Of Decimal)
		Get
			Return Me.__8
		End Get
		Set
			If (Me.__8.Equals(value) = false) Then
				Me.__8 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>  _
	Public Property _9() As System.Nullable(Of Decimal)
		Get
			Return Me.__9
		End Get
		Set
			If (Me.__9.Equals(value) = false) Then
				Me.__9 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>  _
	Public Property _10() As System.Nullable(Of Decimal)
		Get
			Return Me.__10
		End Get
		Set
			If (Me.__10.Equals(value) = false) Then
				Me.__10 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>  _
	Public Property _11() As System.Nullable(Of Decimal)
		Get
			Return Me.__11
		End Get
		Set
			If (Me.__11.Equals(value) = false) Then
				Me.__11 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>  _
	Public Property _12() As System.Nullable(Of Decimal)
		Get
			Return Me.__12
		End Get
		Set
			If (Me.__12.Equals(value) = false) Then
				Me.__12 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>  _
	Public Property _13() As System.Nullable(Of Decimal)
		Get
			Return Me.__13
		End Get
		Set
			If (Me.__13.Equals(value) = false) Then
				Me.__13 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>  _
	Public Property _14() As System.Nullable(Of Decimal)
		Get
			Return Me.__14
		End Get
		Set
			If (Me.__14.Equals(value) = false) Then
				Me.__14 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>  _
	Public Property _15() As System.Nullable(Of Decimal)
		Get
			Return Me.__15
		End Get
		Set
			If (Me.__15.Equals(value) = false) Then
				Me.__15 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>  _
	Public Property _16() As System.Nullable(Of Decimal)
		Get
			Return Me.__16
		End Get
		Set
			If (Me.__16.Equals(value) = false) Then
				Me.__16 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>  _
	Public Property _17() As System.Nullable(Of Decimal)
		Get
			Return Me.__17
		End Get
		Set
			If (Me.__17.Equals(value) = false) Then
				Me.__17 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>  _
	Public Property _18() As System.Nullable(Of Decimal)
		Get
			Return Me.__18
		End Get
		Set
			If (Me.__18.Equals(value) = false) Then
				Me.__18 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>  _
	Public Property _19() As System.Nullable(Of Decimal)
		Get
			Return Me.__19
		End Get
		Set
			If (Me.__19.Equals(value) = false) Then
				Me.__19 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>  _
	Public Property _20() As System.Nullable(Of Decimal)
		Get
			Return Me.__20
		End Get
		Set
			If (Me.__20.Equals(value) = false) Then
				Me.__20 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>  _
	Public Property _21() As System.Nullable(Of Decimal)
		Get
			Return Me.__21
		End Get
		Set
			If (Me.__21.Equals(value) = false) Then
				Me.__21 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>  _
	Public Property _22() As System.Nullable(Of Decimal)
		Get
			Return Me.__22
		End Get
		Set
			If (Me.__22.Equals(value) = false) Then
				Me.__22 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>  _
	Public Property _23() As System.Nullable(Of Decimal)
		Get
			Return Me.__23
		End Get
		Set
			If (Me.__23.Equals(value) = false) Then
				Me.__23 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>  _
	Public Property _24() As System.Nullable(Of Decimal)
		Get
			Return Me.__24
		End Get
		Set
			If (Me.__24.Equals(value) = false) Then
				Me.__24 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>  _
	Public Property _25() As System.Nullable(Of Decimal)
		Get
			Return Me.__25
		End Get
		Set
			If (Me.__25.Equals(value) = false) Then
				Me.__25 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>  _
	Public Property _26() As System.Nullable(Of Decimal)
		Get
			Return Me.__26
		End Get
		Set
			If (Me.__26.Equals(value) = false) Then
				Me.__26 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>  _
	Public Property _27() As System.Nullable(Of Decimal)
		Get
			Return Me.__27
		End Get
		Set
			If (Me.__27.Equals(value) = false) Then
				Me.__27 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>  _
	Public Property _28() As System.Nullable(Of Decimal)
		Get
			Return Me.__28
		End Get
		Set
			If (Me.__28.Equals(value) = false) Then
				Me.__28 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>  _
	Public Property _29() As System.Nullable(Of Decimal)
		Get
			Return Me.__29
		End Get
		Set
			If (Me.__29.Equals(value) = false) Then
				Me.__29 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>  _
	Public Property _30() As System.Nullable(Of Decimal)
		Get
			Return Me.__30
		End Get
		Set
			If (Me.__30.Equals(value) = false) Then
				Me.__30 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>  _
	Public Property _31() As System.Nullable(Of Decimal)
		Get
			Return Me.__31
		End Get
		Set
			If (Me.__31.Equals(value) = false) Then
				Me.__31 = value
			End If
		End Set
	End Property
End Class

Public Class SpPlachtaKlientuTypObedaDleTypuTiskResult
	
	Private _Ukony As System.Nullable(Of Integer)
	
	Private _PRAJM As String
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Private __1 As String
	
	Private __2 As String
	
	Private __3 As String
	
	Private __4 As String
	
	Private __5 As String
	
	Private __6 As String
	
	Private __7 As String
	
	Private __8 As String
	
	Private __9 As String
	
	Private __10 As String
	
	Private __11 As String
	
	Private __12 As String
	
	Private __13 As String
	
	Private __14 As String
	
	Private __15 As String
	
	Private __16 As String
	
	Private __17 As String
	
	Private __18 As String
	
	Private __19 As String
	
	Private __20 As String
	
	Private __21 As String
	
	Private __22 As String
	
	Private __23 As String
	
	Private __24 As String
	
	Private __25 As String
	
	Private __26 As String
	
	Private __27 As String
	
	Private __28 As String
	
	Private __29 As String
	
	Private __30 As String
	
	Private __31 As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Int")>  _
	Public Property Ukony() As System.Nullable(Of Integer)
		Get
			Return Me._Ukony
		End Get
		Set
			If (Me._Ukony.Equals(value) = false) Then
				Me._Ukony = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="VarChar(3)")>  _
	Public Property _1() As String
		Get
			Return Me.__1
		End Get
		Set
			If (String.Equals(Me.__1, value) = false) Then
				Me.__1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="VarChar(3)")>  _
	Public Property _2() As String
		Get
			Return Me.__2
		End Get
		Set
			If (String.Equals(Me.__2, value) = false) Then
				Me.__2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="VarChar(3)")>  _
	Public Property _3() As String
		Get
			Return Me.__3
		End Get
		Set
			If (String.Equals(Me.__3, value) = false) Then
				Me.__3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="VarChar(3)")>  _
	Public Property _4() As String
		Get
			Return Me.__4
		End Get
		Set
			If (String.Equals(Me.__4, value) = false) Then
				Me.__4 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="VarChar(3)")>  _
	Public Property _5() As String
		Get
			Return Me.__5
		End Get
		Set
			If (String.Equals(Me.__5, value) = false) Then
				Me.__5 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="VarChar(3)")>  _
	Public Property _6() As String
		Get
			Return Me.__6
		End Get
		Set
			If (String.Equals(Me.__6, value) = false) Then
				Me.__6 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="VarChar(3)")>  _
	Public Property _7() As String
		Get
			Return Me.__7
		End Get
		Set
			If (String.Equals(Me.__7, value) = false) Then
				Me.__7 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="VarChar(3)")>  _
	Public Property _8() As String
		Get
			Return Me.__8
		End Get
		Set
			If (String.Equals(Me.__8, value) = false) Then
				Me.__8 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="VarChar(3)")>  _
	Public Property _9() As String
		Get
			Return Me.__9
		End Get
		Set
			If (String.Equals(Me.__9, value) = false) Then
				Me.__9 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="VarChar(3)")>  _
	Public Property _10() As String
		Get
			Return Me.__10
		End Get
		Set
			If (String.Equals(Me.__10, value) = false) Then
				Me.__10 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="VarChar(3)")>  _
	Public Property _11() As String
		Get
			Return Me.__11
		End Get
		Set
			If (String.Equals(Me.__11, value) = false) Then
				Me.__11 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="VarChar(3)")>  _
	Public Property _12() As String
		Get
			Return Me.__12
		End Get
		Set
			If (String.Equals(Me.__12, value) = false) Then
				Me.__12 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="VarChar(3)")>  _
	Public Property _13() As String
		Get
			Return Me.__13
		End Get
		Set
			If (String.Equals(Me.__13, value) = false) Then
				Me.__13 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="VarChar(3)")>  _
	Public Property _14() As String
		Get
			Return Me.__14
		End Get
		Set
			If (String.Equals(Me.__14, value) = false) Then
				Me.__14 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="VarChar(3)")>  _
	Public Property _15() As String
		Get
			Return Me.__15
		End Get
		Set
			If (String.Equals(Me.__15, value) = false) Then
				Me.__15 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="VarChar(3)")>  _
	Public Property _16() As String
		Get
			Return Me.__16
		End Get
		Set
			If (String.Equals(Me.__16, value) = false) Then
				Me.__16 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="VarChar(3)")>  _
	Public Property _17() As String
		Get
			Return Me.__17
		End Get
		Set
			If (String.Equals(Me.__17, value) = false) Then
				Me.__17 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="VarChar(3)")>  _
	Public Property _18() As String
		Get
			Return Me.__18
		End Get
		Set
			If (String.Equals(Me.__18, value) = false) Then
				Me.__18 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="VarChar(3)")>  _
	Public Property _19() As String
		Get
			Return Me.__19
		End Get
		Set
			If (String.Equals(Me.__19, value) = false) Then
				Me.__19 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="VarChar(3)")>  _
	Public Property _20() As String
		Get
			Return Me.__20
		End Get
		Set
			If (String.Equals(Me.__20, value) = false) Then
				Me.__20 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="VarChar(3)")>  _
	Public Property _21() As String
		Get
			Return Me.__21
		End Get
		Set
			If (String.Equals(Me.__21, value) = false) Then
				Me.__21 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="VarChar(3)")>  _
	Public Property _22() As String
		Get
			Return Me.__22
		End Get
		Set
			If (String.Equals(Me.__22, value) = false) Then
				Me.__22 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="VarChar(3)")>  _
	Public Property _23() As String
		Get
			Return Me.__23
		End Get
		Set
			If (String.Equals(Me.__23, value) = false) Then
				Me.__23 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="VarChar(3)")>  _
	Public Property _24() As String
		Get
			Return Me.__24
		End Get
		Set
			If (String.Equals(Me.__24, value) = false) Then
				Me.__24 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="VarChar(3)")>  _
	Public Property _25() As String
		Get
			Return Me.__25
		End Get
		Set
			If (String.Equals(Me.__25, value) = false) Then
				Me.__25 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="VarChar(3)")>  _
	Public Property _26() As String
		Get
			Return Me.__26
		End Get
		Set
			If (String.Equals(Me.__26, value) = false) Then
				Me.__26 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="VarChar(3)")>  _
	Public Property _27() As String
		Get
			Return Me.__27
		End Get
		Set
			If (String.Equals(Me.__27, value) = false) Then
				Me.__27 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="VarChar(3)")>  _
	Public Property _28() As String
		Get
			Return Me.__28
		End Get
		Set
			If (String.Equals(Me.__28, value) = false) Then
				Me.__28 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="VarChar(3)")>  _
	Public Property _29() As String
		Get
			Return Me.__29
		End Get
		Set
			If (String.Equals(Me.__29, value) = false) Then
				Me.__29 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="VarChar(3)")>  _
	Public Property _30() As String
		Get
			Return Me.__30
		End Get
		Set
			If (String.Equals(Me.__30, value) = false) Then
				Me.__30 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="VarChar(3)")>  _
	Public Property _31() As String
		Get
			Return Me.__31
		End Get
		Set
			If (String.Equals(Me.__31, value) = false) Then
				Me.__31 = value
			End If
		End Set
	End Property
End Class
