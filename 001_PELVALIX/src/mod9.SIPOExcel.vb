' Helpers for the wider module: a second data context, rounding minutes up to a step, Excel export
' of query results or DataTables through late-bound COM, diacritics removal, SIPO export files,
' list-to-DataTable conversion and OS text. Both GetAnotherContext and ProcedureOutputToExcel
' depend on the module-level myConnection. For SIPO, one of the GenerujSipoHelperS overloads
' filters and merges result rows into SIPOHelper objects. VytvorSouborySIPO then writes them into
' two fixed-width text files in the application directory, encoded in code page 852.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Globalization
Imports System.Reflection

Partial Module mod9

	Function GetAnotherContext() As DDataContext
		Dim anotherContext As DDataContext
		Try
			' The new context only reuses the connection string of myConnection, so it runs over
			' its own connection, with a 240-second command timeout.
			anotherContext = New DDataContext(myConnection.ConnectionString) With {.CommandTimeout = 240}
		Catch ex As Exception
			' On failure the user sees the message and Nothing is returned, so callers must check
			' for Nothing before use.
			ChyboveHlaseni(String.Format("Nepodařilo se připojit k databázi. Server vrátil chybu '{0}'", ex.Message))
			anotherContext = Nothing
		End Try

		Return anotherContext

	End Function


	''' <summary>
	''' Rounds Minut up to the next multiple of the chosen step (1, 5, 10 or 15). For example, 7.2
	''' with ZAPOCATE_PETIMINUTY gives Floor(1.44)+1 = 2, times 5 = 10. An enum value not listed
	''' here returns 0.
	''' </summary>
	Function ZapocatychMinut(Minut As Decimal, Zaokrouhleni As ZaokrouhleniEnum) As Decimal

		Select Case Zaokrouhleni
			Case ZaokrouhleniEnum.NEZAOKROUHLOVAT
				ZapocatychMinut = Minut
			Case ZaokrouhleniEnum.ZAPOCATE_MINUTY
				' Convert.ToInt64 rounds to the nearest whole number before the integer division.
				' The two sides match only when Minut is already a whole multiple of the step: 10
				' gives 2 = 2 for step 5, but 7.2 with step 1 gives 7 against 7.2, so it becomes
				' 8.
				If Convert.ToInt64(Minut) \ 1 = Minut / 1 Then
					ZapocatychMinut = Minut
				Else
					ZapocatychMinut = (Math.Floor(Minut / 1) + 1) * 1
				End If
			Case ZaokrouhleniEnum.ZAPOCATE_PETIMINUTY
				If Convert.ToInt64(Minut) \ 5 = Minut / 5 Then
					ZapocatychMinut = Minut
				Else
					ZapocatychMinut = (Math.Floor(Minut / 5) + 1) * 5
				End If

			Case ZaokrouhleniEnum.ZAPOCATE_DESETIMINUTY
				If Convert.ToInt64(Minut) \ 10 = Minut / 10 Then
					ZapocatychMinut = Minut
				Else
					ZapocatychMinut = (Math.Floor(Minut / 10) + 1) * 10
				End If

			Case ZaokrouhleniEnum.ZAPOCATE_CTVRTHODINY
				If Convert.ToInt64(Minut) \ 15 = Minut / 15 Then
					ZapocatychMinut = Minut
				Else
					ZapocatychMinut = (Math.Floor(Minut / 15) + 1) * 15
				End If

		End Select


	End Function


	Sub NastavVychoziCestuKSablonam(myUserSettings As clsKonfiguraceUser)
		' Overwrites any earlier setting with the "OO" folder under the application base
		' directory.
		Dim DefaultPath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OO")
		myUserSettings.cestaksablonam = DefaultPath


	End Sub


	Sub ProcedureOutputToExcel(SQL As String)
		'vstup je string, obsahující SQL dotaz
		Dim dset As New DataSet
		' The adapter opens and closes myConnection itself when it is closed. Only the first
		' result set is exported, so the query must return at least one table.
		Dim adp As New SqlDataAdapter(SQL, myConnection)
		adp.Fill(dset)

		DataTableToExcel(dset.Tables(0))

	End Sub


	Sub DataTableToExcel(dt As DataTable)

		If Not IsExcel() Then
			ChyboveHlaseni("Vypadá to, že na tomto počítači není Microsft Excel nainstalován. Nemohu pokračovat v exportu.")
			Exit Sub
		End If


		Dim xcelApp As Object
		' Late binding needs no Excel reference at compile time. The application is made visible
		' and left open, so the user owns the workbook afterwards.
		xcelApp = CreateObject("Excel.Application")
		xcelApp.Visible = True
		Dim ws As Object
		ws = xcelApp.Workbooks.Add.ActiveSheet

		Dim col As DataColumn
		Dim row As DataRow
		Dim i As Integer = 0
		Dim j As Integer = 0

		' Excel cells are 1-based, so the header goes in row 1 and the data starts in row 2 (j +
		' 1).
		For Each col In dt.Columns
			i += 1
			xcelApp.Cells(1, i) = col.ColumnName
		Next

		For Each row In dt.Rows
			j += 1
			i = 0
			For Each col In dt.Columns
				i += 1
				' Columns that are not strings are written as raw values, so Excel may reinterpret
				' them according to its own type rules.
				Select Case dt.Columns(i - 1).DataType.Name
					Case "String"
						'Zpět na string vybublá číslovka, které je nasazeno apostrofů před číslem stejným způsobem, jako by to udělal člověk při ručním přepisu!
						xcelApp.Cells(j + 1, i) = String.Format("'{0}", row(col.ColumnName))
					Case Else
						xcelApp.Cells(j + 1, i) = row(col.ColumnName)
				End Select


			Next

		Next

		' The range spans the header plus every data row, so AutoFit sizes each exported column to
		' its widest value.
		Dim rng As Object = ws.range(ws.Cells(1, 1), ws.Cells(dt.Rows.Count + 1, dt.Columns.Count))
		rng.Select()
		xcelApp.Selection.EntireColumn.AutoFit
	End Sub


	''' <summary>
	''' Decomposes to FormD, drops every NonSpacingMark character and recomposes to FormC, so "Říha"
	''' becomes "Riha".
	''' </summary>
	Function BezDK(Text As String) As String
		Dim NormalizedString As String = Text.Normalize(System.Text.NormalizationForm.FormD)
		Dim StringBuilder As StringBuilder = New StringBuilder()

		For i As Integer = 0 To NormalizedString.Length - 1
			Dim c As Char = NormalizedString(i)
			If CharUnicodeInfo.GetUnicodeCategory(c) <> UnicodeCategory.NonSpacingMark Then
				StringBuilder.Append(c)
			End If
		Next

		Return (StringBuilder.ToString().Normalize(NormalizationForm.FormC))
	End Function
	''' <summary>
	''' Builds one fixed-width record per payer in row1 and a single summary line in row2, then
	''' writes ZM&lt;organisation&gt;.txt and OP&lt;organisation&gt;.txt.
	''' </summary>
	Sub VytvorSouborySIPO(myContext As DDataContext, myConfig As clsKonfigurace, seznamPlatcu As List(Of SIPOHelper))
		Dim row1 As StringBuilder = New StringBuilder
		Dim row2 As StringBuilder = New StringBuilder
		Dim poc As Integer = 0
		Dim mesicrok As String

		For Each kdo In seznamPlatcu
			' The first digit of the SIPO number is zero-padded to two characters, so a number
			' starting with 1 yields "01".
			Dim before As Integer = Integer.Parse(kdo.SIPO.ToString.Substring(0, 1))
			row1.Append(String.Format("{0:00}", before))
			'Přičtení offsetu měsíce:
			Dim dte As Date = Microsoft.VisualBasic.DateSerial(2000 + Integer.Parse(kdo.MESICROK.Substring(2, 2)), Integer.Parse(kdo.MESICROK.Substring(0, 2)), 1)
			Dim newDte As Date = DateAdd(DateInterval.Month, myConfig.SIPOOffset, dte)
			mesicrok = String.Format("{0:MMyyyy}", newDte)
			row1.Append(mesicrok)
			row1.Append("1")
			row1.Append(kdo.SIPO)
			row1.Append(myConfig.SIPOCisloOrganizace)
			row1.Append(Space(6))
			row1.Append(String.Format("{0,3}", myConfig.SIPOKodPoplatku))
			' Right-aligned in 9 characters with two decimals, with a decimal comma turned into a
			' dot. For example, 123.5 becomes "   123.50", and 0.5 becomes "      .50" because "#"
			' prints no leading zero.
			row1.Append(String.Format("{0,9:#.00}", kdo.BUDEPLATIT).Replace(",", "."))
			row1.Append(Space(9))
			' Month and year are printed without leading zeros ("0324" gives "PS 3/24 "). The
			' 19-space padding guarantees that Substring(0, 17) never runs past the end.
			Dim semJmeno = String.Format("PS {0}/{1} {2}", Integer.Parse(kdo.MESICROK.Substring(0, 2)), Integer.Parse(kdo.MESICROK.Substring(2, 2)), BezDK(kdo.PRAJM)) + Space(19)
			row1.Append(semJmeno.Substring(0, 17))
			row1.Append(vbCrLf)
			poc += 1
		Next
		'Druhý soubor
		row2.Append(myConfig.SIPOCisloOrganizace)
		' mesicrok holds the offset period of the last payer. For an empty list it is Nothing, so
		' nothing is appended here and the count is 0.
		row2.Append(mesicrok)
		row2.Append(String.Format("{0,8}", poc))
		row2.Append(String.Format("{0:ddMMyyyy}", Today))

		Dim fn1 As String = String.Format("ZM{0}.txt", myConfig.SIPOCisloOrganizace)
		Try
			' FileOpen in Binary mode does not truncate an existing file, so deleting it first
			' prevents stale bytes from a longer earlier file staying at the end.
			Kill(My.Application.Info.DirectoryPath & "\" & fn1)
		Catch ex As Exception
			'nevadí... nechceš soubor smazat, chceš ho přepsat....
		End Try

		' File number 1 is fixed, so it must be closed before the second file reuses it.
		FileOpen(1, My.Application.Info.DirectoryPath & "\" & fn1, OpenMode.Binary)
		Dim unicodeBytes As Byte() = System.Text.Encoding.Unicode.GetBytes(row1.ToString)
		Dim encoding852 As Encoding = Encoding.GetEncoding(852)
		' The text is converted from UTF-16 into code page 852 bytes. Those bytes are then read
		' back as a string through Encoding.Default, and that string is what FilePut receives.
		Dim encodedBytes() As Byte = System.Text.Encoding.Convert(Encoding.Unicode, encoding852, unicodeBytes)
		Dim ansiString As String = System.Text.Encoding.Default.GetString(encodedBytes)
		FilePut(1, ansiString)
		FileClose(1)

		Dim fn2 As String = String.Format("OP{0}.txt", myConfig.SIPOCisloOrganizace)
		Try
			Kill(My.Application.Info.DirectoryPath & "\" & fn2)
		Catch ex As Exception
			'nevadí... nechceš soubor smazat, chceš ho přepsat....
		End Try

		FileOpen(1, My.Application.Info.DirectoryPath & "\" & fn2, OpenMode.Binary)

		Dim unicodeBytes2 As Byte() = System.Text.Encoding.Unicode.GetBytes(row2.ToString)
		Dim encoding852_2 As Encoding = Encoding.GetEncoding(852)
		Dim encodedBytes2() As Byte = System.Text.Encoding.Convert(Encoding.Unicode, encoding852_2, unicodeBytes2)
		Dim ansiString2 As String = System.Text.Encoding.Default.GetString(encodedBytes2)
		FilePut(1, ansiString2)
		FileClose(1)

		InformacniHlaseni(String.Format("Seznam pro SIPO byl vyexportován do souborů {0} a {1}.", My.Application.Info.DirectoryPath & "\" & fn1, My.Application.Info.DirectoryPath & "\" & fn2))
	End Sub

	''' <summary>
	''' Keeps only rows with a positive amount, ZPUSOBUHRADY equal to "SIPO" and a non-zero SIPO
	''' number. Rows sharing SIPO, MESICROK and PRAJM are merged, so amounts 100 and 50 become one
	''' helper with 150. Because And does not short-circuit, all three conditions are evaluated on
	''' every row.
	''' </summary>
	Function GenerujSipoHelperS(seznam As List(Of SpPS9BeginPlatbaResult)) As List(Of SIPOHelper)
		GenerujSipoHelperS = New List(Of SIPOHelper)
		For Each clovek In seznam
			If clovek.BUDEPLATIT > 0 And clovek.ZPUSOBUHRADY = "SIPO" And clovek.SIPO <> 0 Then
				Dim sipoClovek As New SIPOHelper
				sipoClovek.BUDEPLATIT = clovek.BUDEPLATIT
				sipoClovek.MESICROK = clovek.MESICROK
				sipoClovek.PRAJM = clovek.PRAJM
				sipoClovek.SIPO = clovek.SIPO

				Dim zaNeJednou = (From zkousim In GenerujSipoHelperS Where zkousim.SIPO = sipoClovek.SIPO And zkousim.MESICROK = sipoClovek.MESICROK And zkousim.PRAJM = sipoClovek.PRAJM).Select(Function(zkousim) zkousim).FirstOrDefault
				If zaNeJednou Is Nothing Then
					GenerujSipoHelperS.Add(sipoClovek)
				Else
					' SIPOHelper is a reference type (it is compared with Is Nothing), so adding
					' to the found item updates the entry already in the list.
					zaNeJednou.BUDEPLATIT += sipoClovek.BUDEPLATIT
				End If
			End If
		Next

	End Function


	''' <summary>
	''' Same filtering and merging as the overload above, for joined-payment results.
	''' </summary>
	Function GenerujSipoHelperS(seznam As List(Of SpPS9BeginSpojenaPlatbaResult)) As List(Of SIPOHelper)
		GenerujSipoHelperS = New List(Of SIPOHelper)
		For Each clovek In seznam
			If clovek.BUDEPLATIT > 0 And clovek.ZPUSOBUHRADY = "SIPO" And clovek.SIPO <> 0 Then
				Dim sipoClovek As New SIPOHelper
				sipoClovek.BUDEPLATIT = clovek.BUDEPLATIT
				sipoClovek.MESICROK = clovek.MESICROK
				sipoClovek.PRAJM = clovek.PRAJM
				sipoClovek.SIPO = clovek.SIPO

				Dim zaNeJednou = (From zkousim In GenerujSipoHelperS Where zkousim.SIPO = sipoClovek.SIPO And zkousim.MESICROK = sipoClovek.MESICROK And zkousim.PRAJM = sipoClovek.PRAJM).Select(Function(zkousim) zkousim).FirstOrDefault
				If zaNeJednou Is Nothing Then
					GenerujSipoHelperS.Add(sipoClovek)
				Else
					zaNeJednou.BUDEPLATIT += sipoClovek.BUDEPLATIT
				End If
			End If
		Next

	End Function

	''' <summary>
	''' Same filtering and merging, for forward joined-payment results.
	''' </summary>
	Function GenerujSipoHelperS(seznam As List(Of SpPS9BeginSpojenaPlatbaDopreduResult)) As List(Of SIPOHelper)
		GenerujSipoHelperS = New List(Of SIPOHelper)
		For Each clovek In seznam
			If clovek.BUDEPLATIT > 0 And clovek.ZPUSOBUHRADY = "SIPO" And clovek.SIPO <> 0 Then
				Dim sipoClovek As New SIPOHelper
				sipoClovek.BUDEPLATIT = clovek.BUDEPLATIT
				sipoClovek.MESICROK = clovek.MESICROK
				sipoClovek.PRAJM = clovek.PRAJM
				sipoClovek.SIPO = clovek.SIPO

				Dim zaNeJednou = (From zkousim In GenerujSipoHelperS Where zkousim.SIPO = sipoClovek.SIPO And zkousim.MESICROK = sipoClovek.MESICROK And zkousim.PRAJM = sipoClovek.PRAJM).Select(Function(zkousim) zkousim).FirstOrDefault
				If zaNeJednou Is Nothing Then
					GenerujSipoHelperS.Add(sipoClovek)
				Else
					zaNeJednou.BUDEPLATIT += sipoClovek.BUDEPLATIT
				End If
			End If
		Next

	End Function

	''' <summary>
	''' Same filtering and merging, for forward joined-payment refund results.
	''' </summary>
	Function GenerujSipoHelperS(seznam As List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult)) As List(Of SIPOHelper)
		GenerujSipoHelperS = New List(Of SIPOHelper)
		For Each clovek In seznam
			If clovek.BUDEPLATIT > 0 And clovek.ZPUSOBUHRADY = "SIPO" And clovek.SIPO <> 0 Then
				Dim sipoClovek As New SIPOHelper
				sipoClovek.BUDEPLATIT = clovek.BUDEPLATIT
				sipoClovek.MESICROK = clovek.MESICROK
				sipoClovek.PRAJM = clovek.PRAJM
				sipoClovek.SIPO = clovek.SIPO

				Dim zaNeJednou = (From zkousim In GenerujSipoHelperS Where zkousim.SIPO = sipoClovek.SIPO And zkousim.MESICROK = sipoClovek.MESICROK And zkousim.PRAJM = sipoClovek.PRAJM).Select(Function(zkousim) zkousim).FirstOrDefault
				If zaNeJednou Is Nothing Then
					GenerujSipoHelperS.Add(sipoClovek)
				Else
					zaNeJednou.BUDEPLATIT += sipoClovek.BUDEPLATIT
				End If
			End If
		Next

	End Function


	''' <summary>
	''' Columns come from the public instance properties and fields of the first generic argument,
	''' with Nullable(Of T) unwrapped to T. An Integer? property therefore gives an Integer column.
	''' A non-generic input returns Nothing.
	''' </summary>
	Public Function GenericListToDataTable(ByVal list As Object) As DataTable
		Dim dataTabled As DataTable = Nothing

		Dim listType As Type = list.[GetType]()
		If listType.IsGenericType Then
			Dim itemType As Type = listType.GetGenericArguments()(0)
			dataTabled = New DataTable(itemType.Name & "List")

			Dim propInfos As MemberInfo() = itemType.GetMembers(BindingFlags.Instance Or BindingFlags.[Public])
			For Each info As MemberInfo In propInfos
				If info.MemberType = MemberTypes.Property Then
					Dim pi As PropertyInfo = TryCast(info, PropertyInfo)
					dataTabled.Columns.Add(pi.Name, If(System.Nullable.GetUnderlyingType(pi.PropertyType), pi.PropertyType))
				ElseIf info.MemberType = MemberTypes.Field Then
					Dim fi As FieldInfo = TryCast(info, FieldInfo)
					dataTabled.Columns.Add(fi.Name, If(System.Nullable.GetUnderlyingType(fi.FieldType), fi.FieldType))
				End If
			Next

			' Rows are read through IList, so the input must implement it as well as being
			' generic.
			Dim items As IList = TryCast(list, IList)
			For Each item As Object In items
				Dim i As Integer = 0
				Dim values As Object() = New Object(dataTabled.Columns.Count - 1) {}
				For Each column As DataColumn In dataTabled.Columns
					' Each value is found again by matching the column name to the member name,
					' and it is placed in the same column order as the columns above.
					Dim memberInfos As MemberInfo() = itemType.GetMember(column.ColumnName)
					If memberInfos(0).MemberType = MemberTypes.Property Then
						Dim pi As PropertyInfo = TryCast(memberInfos(0), PropertyInfo)
						values(i) = pi.GetValue(item, Nothing)
					ElseIf memberInfos(0).MemberType = MemberTypes.Field Then
						Dim fi As FieldInfo = TryCast(memberInfos(0), FieldInfo)
						values(i) = fi.GetValue(item)
					End If

					i += 1
				Next

				dataTabled.Rows.Add(values)
			Next
		End If

		Return dataTabled
	End Function

	''' <summary>
	''' Each part falls back to its own text on failure, and the combined "name vversion" string is
	''' cut to 256 characters.
	''' </summary>
	Function ZiskejDataOS() As String
		Dim OSName As String
		Dim OSVersion As String
		Try
			OSName = My.Computer.Info.OSFullName
		Catch ex As System.Security.SecurityException
			OSName = "(OS nelze určit)"
		End Try
		Try
			OSVersion = My.Computer.Info.OSVersion
		Catch ex As Exception
			OSVersion = "(neznámá verze OS)"
		End Try

		ZiskejDataOS = Left(String.Format("{0} v{1}", OSName, OSVersion), 256)

	End Function
End Module
