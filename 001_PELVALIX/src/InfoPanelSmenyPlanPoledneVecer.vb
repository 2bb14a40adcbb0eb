''' <summary>
''' Two info panels for the shift agenda list the clients planned for one shift record. The noon
''' panel takes rows whose part of day is "P" and the evening panel takes rows with "V". Each joins
''' ODPRAC_KLIENTs to KLIENTs, sorts by PORADI and returns multiline text with one "order - name"
''' line per client, or a placeholder when nothing matches.
''' </summary>
Public Class InfoPanelSmenyPlanPoledne
	Inherits clsInfoPanel

	Public Overrides Function GetAgenda() As TypAgendy
		Return TypAgendy.Smeny
	End Function

	Public Overrides Function GetNazev() As String
		Return "Naplánovaní v poledne"
	End Function

	Public Overrides Function GetFormat() As EnumInfoPanelFormat
		Return EnumInfoPanelFormat.TextMultiline
	End Function

	Public Overrides Function VypoctiHodnotu(ByVal DB As DDataContext, ID As Integer) As Object
		Dim odpraci_info = (From o In DB.ODPRAC_KLIENTs
							Join k In DB.KLIENTs On k.ID Equals o.KLIENT
							Where o.ODPRAC = ID And o.CAST_DNE = "P"
							Order By o.PORADI
							Select CStr(o.PORADI) & " - " & k.PRAJM).ToArray()

		' For example, rows with PORADI 2 and 1 give "1 - name" and then "2 - name", joined by
		' CRLF.
		If odpraci_info.Count > 0 Then
			Return Join(odpraci_info, vbCrLf)
		Else
			Return "(žádní klienti)"
		End If
	End Function
End Class
Public Class InfoPanelSmenyPlanVecer
	Inherits clsInfoPanel

	Public Overrides Function GetAgenda() As TypAgendy
		Return TypAgendy.Smeny
	End Function

	Public Overrides Function GetNazev() As String
		Return "Naplánovaní večer"
	End Function

	Public Overrides Function GetFormat() As EnumInfoPanelFormat
		Return EnumInfoPanelFormat.TextMultiline
	End Function

	Public Overrides Function VypoctiHodnotu(ByVal DB As DDataContext, ID As Integer) As Object
		' This is the same query as the noon panel, but it filters on part of day "V".
		Dim odpraci_info = (From o In DB.ODPRAC_KLIENTs
			  Join k In DB.KLIENTs On k.ID Equals o.KLIENT
			  Where o.ODPRAC = ID And o.CAST_DNE = "V"
			  Order By o.PORADI
			  Select CStr(o.PORADI) & " - " & k.PRAJM).ToArray()

		If odpraci_info.Count > 0 Then
			Return Join(odpraci_info, vbCrLf)
		Else
			Return "(žádní klienti)"
		End If
	End Function
End Class
