' Holds one row of an eleven-column LINQ to SQL result. The K_ULICE, K_MESTO and K_PSC columns
' have the same types and lengths as ULICE, MESTO and PSC in SpQrVykazScammersAdresyResult.
' P_PRAJM, K_PRAJM, P_OSCIS and K_OSCIS likewise match PRAJM and OSCIS there, so values copy
' between the two shapes without conversion or truncation. LINQ to SQL fills the private fields
' named in Storage directly; the setters serve only code that edits a row afterwards.
Option Explicit On

Imports System


Public Class SpQrVykazScammersNoGPSResult
	
	''' <summary>
	''' A NULL time arrives as Nothing, so callers must check HasValue before reading Value, which
	''' throws when there is no value.
	''' </summary>
	Private _CAS As System.Nullable(Of Date)
	
	''' <summary>
	''' The P_ and K_ integer columns are each nullable on their own, and the class keeps no rule
	''' linking one prefix group to the other.
	''' </summary>
	Private _P_ID As System.Nullable(Of Integer)
	
	Private _P_PRAJM As String
	
	Private _P_OSCIS As System.Nullable(Of Integer)
	
	Private _K_ID As System.Nullable(Of Integer)
	
	Private _K_PRAJM As String
	
	Private _K_OSCIS As System.Nullable(Of Integer)
	
	Private _K_ULICE As String
	
	Private _K_MESTO As String
	
	Private _K_PSC As String
	
	Private _U_NAZEV As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAS", DbType:="DateTime")>  _
	Public Property CAS() As System.Nullable(Of Date)
		Get
			Return Me._CAS
		End Get
		Set
			' Nullable(Of Date).Equals is True when both are Nothing or both hold the same ticks.
			' DateTime equality ignores Kind, so a value differing only in Kind counts as
			' unchanged and the old Kind is kept.
			If (Me._CAS.Equals(value) = false) Then
				Me._CAS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_ID", DbType:="Int")>  _
	Public Property P_ID() As System.Nullable(Of Integer)
		Get
			Return Me._P_ID
		End Get
		Set
			If (Me._P_ID.Equals(value) = false) Then
				Me._P_ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_PRAJM", DbType:="NVarChar(36)")>  _
	Public Property P_PRAJM() As String
		Get
			Return Me._P_PRAJM
		End Get
		Set
			If (String.Equals(Me._P_PRAJM, value) = false) Then
				Me._P_PRAJM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_OSCIS", DbType:="Int")>  _
	Public Property P_OSCIS() As System.Nullable(Of Integer)
		Get
			Return Me._P_OSCIS
		End Get
		Set
			If (Me._P_OSCIS.Equals(value) = false) Then
				Me._P_OSCIS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_ID", DbType:="Int")>  _
	Public Property K_ID() As System.Nullable(Of Integer)
		Get
			Return Me._K_ID
		End Get
		Set
			If (Me._K_ID.Equals(value) = false) Then
				Me._K_ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_PRAJM", DbType:="NVarChar(36)")>  _
	Public Property K_PRAJM() As String
		Get
			Return Me._K_PRAJM
		End Get
		Set
			If (String.Equals(Me._K_PRAJM, value) = false) Then
				Me._K_PRAJM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_OSCIS", DbType:="Int")>  _
	Public Property K_OSCIS() As System.Nullable(Of Integer)
		Get
			Return Me._K_OSCIS
		End Get
		Set
			If (Me._K_OSCIS.Equals(value) = false) Then
				Me._K_OSCIS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_ULICE", DbType:="NVarChar(40)")>  _
	Public Property K_ULICE() As String
		Get
			Return Me._K_ULICE
		End Get
		Set
			If (String.Equals(Me._K_ULICE, value) = false) Then
				Me._K_ULICE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_MESTO", DbType:="NVarChar(50)")>  _
	Public Property K_MESTO() As String
		Get
			Return Me._K_MESTO
		End Get
		Set
			If (String.Equals(Me._K_MESTO, value) = false) Then
				Me._K_MESTO = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Declared as NVarChar(5), but the setter does not check length, so a longer string assigned
	''' in code stays in the object as given.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_PSC", DbType:="NVarChar(5)")>  _
	Public Property K_PSC() As String
		Get
			Return Me._K_PSC
		End Get
		Set
			If (String.Equals(Me._K_PSC, value) = false) Then
				Me._K_PSC = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' U_NAZEV is the only VarChar column in this row, while every other text column here is
	''' NVarChar. It declares a non-Unicode value of up to 150 characters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_U_NAZEV", DbType:="VarChar(150)")>  _
	Public Property U_NAZEV() As String
		Get
			Return Me._U_NAZEV
		End Get
		Set
			If (String.Equals(Me._U_NAZEV, value) = false) Then
				Me._U_NAZEV = value
			End If
		End Set
	End Property
End Class
