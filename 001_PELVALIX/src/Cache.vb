''' <summary>
''' Keeps in memory lists loaded from database stored procedures and reuses them until a cheaper
''' checksum call reports a different value. CheckSumList pairs a list with the checksum it was
''' loaded under, and Cache holds one such pair. On each read through GetCheckSumData, Cache asks
''' the subclass for the current checksum alone and runs the full load only when the list is missing
''' or the checksums differ. Each subclass supplies both loaders for one procedure and either turns
''' the cached rows into ID-to-text dictionaries or returns the list as it is.
''' </summary>
Public Class CheckSumList
	''' <summary>
	''' Zero is also the value ClearCache writes back, and a null checksum from the database arrives
	''' as 0 through GetValueOrDefault.
	''' </summary>
	Public Property CHECKSUM As Integer = 0
	Public Property LIST As IList = Nothing
End Class
Public MustInherit Class Cache
	''' <summary>
	''' Nothing until the first read. Each reload replaces the whole object, and only ClearCache
	''' changes it in place.
	''' </summary>
	Private CheckSumData As CheckSumList

	''' <summary>
	''' Must run the full query and return the rows together with the checksum they belong to.
	''' </summary>
	Protected MustOverride Function LoadCheckSumData() As CheckSumList
	''' <summary>
	''' Only CHECKSUM is read from its result, so implementations leave LIST unset.
	''' </summary>
	Protected MustOverride Function LoadCheckSumOnly() As CheckSumList

	''' <summary>
	''' The object is kept with its checksum reset to 0 and its list cleared. The next read always
	''' reloads.
	''' </summary>
	Public Sub ClearCache()
		If CheckSumData IsNot Nothing Then
			CheckSumData.CHECKSUM = 0
			CheckSumData.LIST = Nothing
		End If
	End Sub

	''' <summary>
	''' Each call may query the database for the checksum, so repeated reads cost one round trip
	''' each even when the cache is current.
	''' </summary>
	Protected Function GetCheckSumData() As IList
		Me.CheckAndLoad()
		Return CheckSumData.LIST
	End Function

	Protected Sub CheckAndLoad()
		' A missing list, whether before the first load or after ClearCache, goes straight to the
		' full load without asking for the checksum.
		If CheckSumData Is Nothing OrElse CheckSumData.LIST Is Nothing Then
			CheckSumData = LoadCheckSumData()
		Else
			' For example, a stored 17 against a current 17 keeps the list, while a current 18
			' triggers a full reload. Equal values are trusted, so a data change that leaves the
			' checksum the same is not seen.
			If LoadCheckSumOnly().CHECKSUM <> CheckSumData.CHECKSUM Then
				CheckSumData = LoadCheckSumData()
			End If
		End If
	End Sub

	''' <summary>
	''' Subclasses that do not override this throw whenever it is called.
	''' </summary>
	Public Overridable Function GetDictionary() As Dictionary(Of Integer, String)
		Throw New Exception($"Musíš implementovat funkci GetDictionary().")
	End Function

End Class

Public Class CachePracovnici
	Inherits Cache

	Public Overrides Function GetDictionary() As System.Collections.Generic.Dictionary(Of Integer, String)

		' The cast succeeds because LoadCheckSumData below stores a List of exactly this row type.
		Dim d = CType(MyBase.GetCheckSumData(), List(Of SpSeznamPracovnikuComboCheckSumResult1))
		' ToDictionary throws on a repeated ID, and ID.Value throws for a row whose ID is null.
		Return d.ToDictionary(Function(f) f.ID.Value, Function(f) f.PracovníK)
	End Function

	Public Function GetDictionaryAktualni() As Dictionary(Of Integer, String)
		' Keeps only rows whose Status equals the exact string "Aktuální", keyed and valued the
		' same way as GetDictionary.
		Return CType(Me.GetCheckSumData(), List(Of SpSeznamPracovnikuComboCheckSumResult1)) _
			.Where(Function(f) f.Status = "Aktuální") _
			.ToDictionary(Function(f) f.ID.Value, Function(f) f.PracovníK)
	End Function

	Public Function GetList() As List(Of SpSeznamPracovnikuComboCheckSumResult1)
		' Returns the cached list object itself, so changes made by the caller alter what later
		' reads see until the next reload.
		Return CType(MyBase.GetCheckSumData(), List(Of SpSeznamPracovnikuComboCheckSumResult1))
	End Function

	Protected Overrides Function LoadCheckSumData() As CheckSumList
		' The procedure yields two result sets that are read in order: the rows first, then a row
		' carrying the checksum.
		Dim mr As System.Data.Linq.IMultipleResults = GetAnotherContext().SpSeznamPracovnikuComboCheckSum
		Dim list As List(Of SpSeznamPracovnikuComboCheckSumResult1) = mr.GetResult(Of SpSeznamPracovnikuComboCheckSumResult1).ToList

		' A null CHECK_SUM is stored as 0.
		Dim check_sum As Integer = mr.GetResult(Of SpSeznamPracovnikuComboCheckSumResult2).FirstOrDefault.CHECK_SUM.GetValueOrDefault()
		Return New CheckSumList With {.LIST = list, .CHECKSUM = check_sum}
	End Function
	Protected Overrides Function LoadCheckSumOnly() As CheckSumList
		' Fetches only the checksum, and a null result becomes 0.
		Dim cs As Integer = GetAnotherContext().FnCheckSumPracovnici().GetValueOrDefault()
		Return New CheckSumList With {.CHECKSUM = cs}
	End Function

End Class
Public Class CacheKlienti
	Inherits Cache

	Public Overrides Function GetDictionary() As System.Collections.Generic.Dictionary(Of Integer, String)

		Dim d = CType(MyBase.GetCheckSumData(), List(Of SpSeznamKlientuComboCheckSumResult1))
		Return d.ToDictionary(Function(f) f.ID.Value, Function(f) f.Klient)
	End Function

	Public Function GetDictionaryAktualni() As Dictionary(Of Integer, String)
		Return CType(Me.GetCheckSumData(), List(Of SpSeznamKlientuComboCheckSumResult1)) _
			.Where(Function(f) f.Status = "Aktuální") _
			.ToDictionary(Function(f) f.ID.Value, Function(f) f.Klient)
	End Function

	Public Function GetList() As List(Of SpSeznamKlientuComboCheckSumResult1)
		Return CType(MyBase.GetCheckSumData(), List(Of SpSeznamKlientuComboCheckSumResult1))
	End Function

	Protected Overrides Function LoadCheckSumData() As CheckSumList
		' Same two-result-set order as in CachePracovnici: the rows first, then the checksum.
		Dim mr As System.Data.Linq.IMultipleResults = GetAnotherContext().SpSeznamKlientuComboCheckSum
		Dim list As List(Of SpSeznamKlientuComboCheckSumResult1) = mr.GetResult(Of SpSeznamKlientuComboCheckSumResult1).ToList

		Dim check_sum As Integer = mr.GetResult(Of SpSeznamKlientuComboCheckSumResult2).FirstOrDefault.CHECK_SUM.GetValueOrDefault()
		Return New CheckSumList With {.LIST = list, .CHECKSUM = check_sum}
	End Function
	Protected Overrides Function LoadCheckSumOnly() As CheckSumList
		Dim cs As Integer = GetAnotherContext().FnCheckSumKlienti().GetValueOrDefault()
		Return New CheckSumList With {.CHECKSUM = cs}
	End Function

End Class
Public Class CacheKlientiExtra
	Inherits Cache

	Public Overrides Function GetDictionary() As System.Collections.Generic.Dictionary(Of Integer, String)

		Dim d = CType(MyBase.GetCheckSumData(), List(Of SpSeznamKlientuExtraComboCheckSumResult1))
		Return d.ToDictionary(Function(f) f.ID.Value, Function(f) f.PRAJM)
	End Function

	Public Function GetDictionaryJenPlanovani() As Dictionary(Of Integer, String)
		' PLANOVAT.Value throws for a row where PLANOVAT is null, and only rows where it is True
		' are kept.
		Return CType(Me.GetCheckSumData(), List(Of SpSeznamKlientuExtraComboCheckSumResult1)) _
			.Where(Function(f) f.PLANOVAT.Value) _
			.ToDictionary(Function(f) f.ID.Value, Function(f) f.PRAJM)
	End Function

	Public Function GetList() As List(Of SpSeznamKlientuExtraComboCheckSumResult1)
		Return CType(MyBase.GetCheckSumData(), List(Of SpSeznamKlientuExtraComboCheckSumResult1))
	End Function

	Protected Overrides Function LoadCheckSumData() As CheckSumList
		Dim mr As System.Data.Linq.IMultipleResults = GetAnotherContext().SpSeznamKlientuExtraComboCheckSum
		Dim list As List(Of SpSeznamKlientuExtraComboCheckSumResult1) = mr.GetResult(Of SpSeznamKlientuExtraComboCheckSumResult1).ToList

		Dim check_sum As Integer = mr.GetResult(Of SpSeznamKlientuExtraComboCheckSumResult2).FirstOrDefault.CHECK_SUM.GetValueOrDefault()
		Return New CheckSumList With {.LIST = list, .CHECKSUM = check_sum}
	End Function
	Protected Overrides Function LoadCheckSumOnly() As CheckSumList
		Dim cs As Integer = GetAnotherContext().FnCheckSumKlientiExtra().GetValueOrDefault()
		Return New CheckSumList With {.CHECKSUM = cs}
	End Function

End Class
