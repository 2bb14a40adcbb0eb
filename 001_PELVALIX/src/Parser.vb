' Splits text into words at runs of whitespace, so leading whitespace yields an empty first item.
Imports System.Text.RegularExpressions

Module Parser
	Private Function ParseSlova(retezec As String) As List(Of String)
		Return Regex.Split(retezec, "\s+").ToList
	End Function
End Module
