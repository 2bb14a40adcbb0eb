' Backs up the database, exports single tables, toggles parts of the main window, builds the
' crosstab order report, stores configuration in the database and supplies the fixed lookup lists
' behind combo boxes. Backup and table export run outside the application, either as T-SQL through
' ExecuteActionCommand or as a bcp child process, and the result is reported through
' InformacniHlaseni or ChyboveHlaseni or a Boolean. Configuration objects go through XmlSerializer
' as plain strings to and from the SpWriteConfig/SpReadConfig procedures, shared or keyed by
' UserName(). RandomNumber and ZeSlovniku keep Static state that lasts for the whole process.
Imports DevExpress.Data.Linq.Helpers
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Web
Imports System.Security.Cryptography
Imports System.Web.UI.WebControls
Imports System.Data.Odbc
Imports System.Xml.Serialization
Imports GrapeCity.ActiveReports
Imports DevExpress.Utils
Imports SinKien.IBAN4Net
Imports System.ServiceProcess
Imports PELVALIX.clsKonfigurace.ToolBarTools
Imports GrapeCity.ActiveReports.Aggregates
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Module modul

	''' <summary>
	''' Zazalohuje databazi na disk do adresare Backups pod application
	''' </summary>
	''' <param name="Interaktivne"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function ZalohovatNaDisk(Optional Interaktivne As Boolean = False)
		' BACKUP DATABASE ... TO DISK is run by SQL Server, so this path is resolved on the server
		' machine, which is why the message speaks of the server folder.
		Dim mydir As String = My.Application.Info.DirectoryPath & "\BACKUPS\"
		Try
			' Doubling "]" keeps the database name inside its bracket quoting, and doubling "'"
			' keeps the path inside the string literal. The file is named after the database plus
			' a ddMMyyyy_HHmmss stamp and the .dbb extension, so each run makes a new file down to
			' the second.
			Dim sql As String = "BACKUP DATABASE [" & Replace(GlobaldbName, "]", "]]") & "] TO DISK='" & Replace(mydir & GlobaldbName, "'", "''") & "_" &
				Now.ToString("ddMMyyyy_HHmmss") & ".dbb'"
			Dim ret = ExecuteActionCommand(GetContext, sql, False)
			If ret = True Then
				InformacniHlaseni("Databáze byla zálohována na server do složky " & mydir)
			Else
				ChyboveHlaseni("Databáze nebyla zazálohována.")
			End If
		Catch ex As Exception
			' Exceptions are caught so that a failed backup only shows an error message and never
			' stops the caller.
			ChyboveHlaseni("Databáze nebyla zazálohována. " & ex.Message)
		End Try
	End Function


	''' <summary>
	''' Backup export pomoci hromadneho bcp
	''' </summary>
	''' <param name="Server"></param>
	''' <param name="Username"></param>
	''' <param name="Password"></param>
	''' <param name="Database"></param>
	''' <param name="tableName"></param>
	''' <param name="directory"></param>
	''' <returns></returns>
	Private Function BackupTableBCP(ByVal Server As String, ByVal Username As String, ByVal Password As String,
							 ByVal Database As String,
							 ByVal tableName As String,
							 ByVal directory As String) As Boolean
		Dim myProcess As Process = Nothing

		Dim myProcessInfo As New ProcessStartInfo()

		' The arguments below ask bcp to export (out) the table to a .sql file named after the
		' table, in native format (-n), with a 65535-byte network packet (-a) and 20000 rows per
		' batch (-b).
		myProcessInfo.FileName = "E:\XXX\bcp.exe"

		' Archive all tables in the database
		myProcessInfo.Arguments = String.Format("{0} out ""{1}.sql"" -n -S{2} -U{3} -P{4} -d{5} -a 65535 -b 20000",
												tableName, Path.Combine(directory, tableName), Server, Username, Password,
												Database)
		myProcessInfo.WorkingDirectory = "E:\XXX"

		' Set the window style to hidden so a window isn't distracting to the user
		myProcessInfo.WindowStyle = ProcessWindowStyle.Hidden

		' Set UseShellExecute to false so its spawned off as a child of the current process
		' so the user can't distract it accidentally
		myProcessInfo.UseShellExecute = False
		' Output is not redirected, so nothing is captured and WaitForExit cannot stall on a full
		' pipe.
		myProcessInfo.RedirectStandardInput = False
		myProcessInfo.RedirectStandardOutput = False

		' If bcp.exe cannot be started, the exception goes straight to the caller because there is
		' no Try here.
		myProcess = Process.Start(myProcessInfo)
		' Blocks the calling thread until bcp ends, with no timeout.
		myProcess.WaitForExit()
		' Exit code 0 counts as success. It must be read before Close, because Close releases the
		' process handle that ExitCode needs.
		Dim ok As Boolean = (myProcess.ExitCode = 0)
		myProcess.Close()
		Return ok
	End Function

	Private Function BackupTableToXML(ByVal connection As SqlConnection, ByVal tableName As String, ByVal directory As String) _
		As Boolean

		' tableName is used verbatim, both in the query and in the output file names.
		Using adapter As New SqlDataAdapter(String.Format("SELECT * FROM {0}", tableName), connection)

			' A timeout of 0 lets the SELECT run without limit, since the whole table is read.
			adapter.SelectCommand.CommandTimeout = 0
			Using table As New DataTable(tableName)
				' Every row is loaded into memory before anything is written.
				adapter.Fill(table)
				Try
					' Data (.xml) and schema (.xsd) go to separate files, so column types can be
					' restored with ReadXmlSchema before ReadXml. Only UnauthorizedAccessException
					' becomes False. IO and SQL errors reach the caller.
					table.WriteXml(Path.Combine(directory, String.Format("{0}.xml", tableName)))
					table.WriteXmlSchema(Path.Combine(directory, String.Format("{0}.xsd", tableName)))
				Catch ex As UnauthorizedAccessException
					' NOTE: This checks for a Not Authorized error code
					Return False
				End Try
				Return True
			End Using
		End Using
	End Function

	''' <summary>
	''' The menu item's Checked state, not the toolbar's own Visible value, decides the action, and
	''' it is flipped each time so the checkmark follows the toolbar.
	''' </summary>
	Public Sub ZobrazCiSkryjPanelNastroju(ByRef myTool As ToolStripMenuItem)

		If myTool.Checked = True Then
			'skryt : invertoval jsem aby se to chovalo tak jak bych čekal
			frmStart.ToolStrip1.Visible = False
			myTool.Checked = False
		Else
			'zobrazit
			frmStart.ToolStrip1.Visible = True
			myTool.Checked = True
		End If
	End Sub

	''' <summary>
	''' Same toggle as the toolbar one, applied to the status bar sb.
	''' </summary>
	Public Sub ZobrazCiSkryjStavovyRadek(ByRef myTool As ToolStripMenuItem)
		If myTool.Checked = True Then
			'skryt
			frmStart.sb.Visible = False
			myTool.Checked = False
		Else
			'zobrazit
			frmStart.sb.Visible = True
			myTool.Checked = True
		End If
	End Sub
	''' <summary>
	''' The Static Random is created once and reused, so quick successive calls do not share a
	''' time-based seed. Random.Next excludes the upper bound: RandomNumber(10) gives 0 to 9, and
	''' RandomNumber(2, 8) swaps to Next(2, 8) and gives 2 to 7. Equal bounds return that value.
	''' </summary>
	Public Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer
		' by default, set the minimum number to 0
		Static r As New Random()
		' initialize random number generator
		If MinNumber > MaxNumber Then
			' swap Min with Max
			Dim t As Integer = MinNumber
			MinNumber = MaxNumber
			MaxNumber = t
		End If
		Return r.Next(MinNumber, MaxNumber)
	End Function

	Public Function CrosstabCanvas(DatumOd As Date, DatumDo As Date, SkupinaTras As String,
								   Optional Podlekategorii As Boolean = False) As clsWelberioReport
		Dim cr As clsWelberioReport
		' The report class depends only on Podlekategorii, while the procedure chosen below also
		' depends on whether the range is a single day.
		If Podlekategorii = True Then
			cr = New rptCrosstabDruhyStravniku
		Else
			cr = New rptCrosstab
		End If
		Dim ds As New Data.SqlDBDataSource
		ds.ConnectionString = myConnection.ConnectionString
		' A single day uses a daily procedure, with or without categories. Any longer range always
		' uses spViceDenniObjednavkaCrosstab, whatever the flag. Apostrophes in SkupinaTras are
		' doubled to keep it one literal.
		If DatumOd = DatumDo And Podlekategorii = False Then
			ds.SQL = String.Format("spDenniObjednavkaCrosstab {0}, '{1}'", SQLDate(DatumOd), Replace(SkupinaTras, "'", "''"))
		ElseIf DatumOd = DatumDo And Podlekategorii = True Then
			ds.SQL = String.Format("spDenniObjednavkaCrosstabDruhyStravniku {0}, '{1}'", SQLDate(DatumOd), Replace(SkupinaTras, "'", "''"))
		Else
			ds.SQL = String.Format("spViceDenniObjednavkaCrosstab {0}, {1}, '{2}'", SQLDate(DatumOd), SQLDate(DatumDo),
								   Replace(SkupinaTras, "'", "''"))
		End If
		cr.DataSource = ds
		' With fewer than three fields the caller gets Nothing instead of a report and must check
		' for it.
		If cr.Fields.Count < 3 Then
			Return Nothing
		Else
			If DatumOd = DatumDo Then
				' Both report classes must contain a PageHeader label named lblFiltr, otherwise
				' this cast fails.
				CType(cr.Sections("PageHeader").Controls("lblFiltr"), GrapeCity.ActiveReports.SectionReportModel.Label).Text =
					String.Format("Platí pro den: {0}", DatumOd.ToShortDateString)
			Else
				CType(cr.Sections("PageHeader").Controls("lblFiltr"), GrapeCity.ActiveReports.SectionReportModel.Label).Text =
					String.Format("Platí pro období od {0} do {1}", DatumOd.ToShortDateString, DatumDo.ToShortDateString)
			End If
		End If
		' The 5.11-wide band starting at 2 is split evenly between columns. Example: 7 fields give
		' 5 columns of width 1.022, at Left 2, 3.022, 4.044 and so on.
		Dim pocetukonu As Int16 = cr.Fields.Count - 2
		Dim pocet As Int16 = 1
		For Each f As Data.Field In cr.Fields
			' Field names are compared in lower case. Every other field becomes one column, and
			' pocet counts only the columns actually added.
			If LCase(f.Name) <> "skupina" And LCase(f.Name) <> "trasa" And LCase(f.Name) <> "druhstravnika" Then
				Dim xLblUkon As New GrapeCity.ActiveReports.SectionReportModel.Label
				cr.Sections("GroupHeader").Controls.Add(xLblUkon)
				With xLblUkon
					' Numbering names by pocet keeps the controls unique within each section.
					.Name = "lblUkon" & pocet
					.Text = f.Name
					.Top = 0.235F
					.Height = 0.55
					.Width = 5.11 / pocetukonu
					' .Width is already set on the previous line, so the column position uses this
					' column's own width.
					.Left = 2 + (pocet - 1) * .Width
					.Alignment = GrapeCity.ActiveReports.Drawing.TextAlignment.Center
					.VerticalAlignment = GrapeCity.ActiveReports.Drawing.VerticalTextAlignment.Middle
					.WordWrap = False
					' More than 15 columns gives 8pt, 11 to 15 gives 9pt, and up to 10 gives 10pt.
					' Only the header labels shrink.
					If pocetukonu > 15 Then
						.Style = "font-size: 8pt;"
					ElseIf pocetukonu > 10 Then
						.Style = "font-size: 9pt;"
					Else
						.Style = "font-size: 10pt;"
					End If
				End With
				Dim DetailText As New GrapeCity.ActiveReports.SectionReportModel.TextBox
				cr.Sections("Detail").Controls.Add(DetailText)
				With DetailText
					.Name = "txtDetail" & pocet
					.Text = f.Name
					' DataField binds the text box to the field of the same name, so each detail
					' row shows that field's value.
					.DataField = f.Name
					.Top = 0.0F
					.Height = 0.23
					.Width = 5.11 / pocetukonu
					.Left = 2 + (pocet - 1) * .Width
					.Alignment = GrapeCity.ActiveReports.Drawing.TextAlignment.Center
				End With
				Dim DetailTextSum As New GrapeCity.ActiveReports.SectionReportModel.TextBox
				cr.Sections("GroupFooter").Controls.Add(DetailTextSum)
				With DetailTextSum
					.Name = "txtDetailSum" & pocet
					.Text = f.Name
					.DataField = f.Name
					.Top = 0.0F
					.Height = 0.23
					.Width = 5.11 / pocetukonu
					.Left = 2 + (pocet - 1) * .Width
					.Alignment = GrapeCity.ActiveReports.Drawing.TextAlignment.Center
					' SubTotal with Sum over GroupHeader restarts the total for every group, so
					' the footer shows the per-group sum of this column.
					.SummaryGroup = "GroupHeader"
					.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Sum
					.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
				End With
				Dim NewLinUkon As New GrapeCity.ActiveReports.SectionReportModel.Line
				cr.Sections("GroupHeader").Controls.Add(NewLinUkon)
				With NewLinUkon
					.Name = "linUkon" & pocet
					' X1 = X2 makes a vertical divider at the column's right edge, as tall as the
					' header label.
					.X1 = xLblUkon.Left + xLblUkon.Width
					.X2 = .X1
					.Y1 = xLblUkon.Top
					.Y2 = xLblUkon.Top + xLblUkon.Height
				End With
				Dim NewLinUkonD As New GrapeCity.ActiveReports.SectionReportModel.Line
				cr.Sections("Detail").Controls.Add(NewLinUkonD)
				With NewLinUkonD
					.Name = "linUkonD" & pocet
					' The detail and footer dividers take their x position from the header line,
					' so all three stay aligned.
					.X1 = NewLinUkon.Left + NewLinUkon.Width
					.X2 = .X1
					.Y1 = 0
					.Y2 = 0.229F
				End With
				Dim NewLinUkonF As New GrapeCity.ActiveReports.SectionReportModel.Line
				cr.Sections("GroupFooter").Controls.Add(NewLinUkonF)
				With NewLinUkonF
					.Name = "linUkonF" & pocet
					.X1 = NewLinUkon.Left + NewLinUkon.Width
					.X2 = .X1
					.Y1 = 0
					.Y2 = 0.247F
				End With
				pocet = pocet + 1
			End If
		Next
		Return cr
	End Function

	Public Sub SaveDBConfig(MyContext As DDataContext, obj As clsKonfigurace)
		If obj Is Nothing Then Exit Sub
		' The serializer uses the object's runtime type, and the whole XML text is passed to
		' SpWriteConfig. A Nothing argument is ignored.
		Dim myds As New XmlSerializer(obj.GetType)
		Dim txt As New StringWriter
		myds.Serialize(txt, obj)
		txt.Close()
		MyContext.SpWriteConfig(txt.ToString)
	End Sub

	Public Function LoadDBConfig(myContext As DDataContext) As clsKonfigurace
		Dim myds As New XmlSerializer(GetType(clsKonfigurace))
		Dim txt As StringReader
		Dim ret As clsKonfigurace
		Try
			' A missing row, NULL data or bad XML all throw here and are caught below.
			txt = New StringReader(myContext.SpReadConfig.FirstOrDefault.DATA)
			ret = myds.Deserialize(txt)
			txt.Close()
		Catch ex As Exception
			' Any load failure yields a fresh default clsKonfigurace, so callers never receive
			' Nothing.
			ret = New clsKonfigurace
		End Try
		Return ret
	End Function


	Public Sub SaveDBConfigUserDB(MyContext As DDataContext, obj As clsKonfiguraceUserDB)
		If obj Is Nothing Then Exit Sub
		' The stored text is keyed by the UserName() result, so each user has a separate record.
		Dim myUsername = UserName()
		Dim myds As New XmlSerializer(obj.GetType)
		Dim txt As New StringWriter
		myds.Serialize(txt, obj)
		txt.Close()
		MyContext.SpWriteUserConfig(myUsername, txt.ToString)
	End Sub

	Public Function LoadDBConfigUserDB(myContext As DDataContext) As clsKonfiguraceUserDB
		Dim myUsername = UserName()
		Dim myds As New XmlSerializer(GetType(clsKonfiguraceUserDB))
		Dim txt As StringReader
		Dim ret As clsKonfiguraceUserDB
		Try
			txt = New StringReader(myContext.SpReadUserConfig(myUsername).FirstOrDefault.DATA)
			ret = myds.Deserialize(txt)
			txt.Close()
		Catch ex As Exception
			' Unlike the shared configuration, a failed load returns Nothing, and the caller must
			' supply defaults.
			ret = Nothing
		End Try
		Return ret
	End Function

	Public Function VSSSSlozenkaAdHoc(mySource As String, mesicrok As String, oscis As String, rodne As String,
							  cjednaci As String, Okrsek As Integer, trasa As Integer) As Decimal
		Try
			' The one-letter T token is marked with ChrW(1) before any value is inserted. Each
			' later token is still searched for inside values inserted before it.
			mySource = Replace(mySource, "T", ChrW(1))
			' yyyy must be replaced before yy, otherwise it would be read as two yy tokens. The
			' last two characters of mesicrok NN become 20NN for yyyy and NN for yy, and the first
			' two become mm.
			mySource = Replace(mySource, "yyyy", Format(2000 + CInt(Microsoft.VisualBasic.Right(mesicrok, 2)), "0000"))
			mySource = Replace(mySource, "yy", Format(CInt(Microsoft.VisualBasic.Right(mesicrok, 2)), "00"))
			mySource = Replace(mySource, "mm", Format(CInt(Microsoft.VisualBasic.Left(mesicrok, 2)), "00"))

			mySource = Replace(mySource, "OC", oscis)
			mySource = Replace(mySource, "RC", rodne)
			mySource = Replace(mySource, "CR", cjednaci)
			mySource = Replace(mySource, "OK", NTS(Udaj(Okrsek, "CISLO", "OKRSEK")))
			' The one-letter token T was marked first, so a T inside inserted values stays.
			mySource = Replace(mySource, ChrW(1), NTS(Udaj(trasa, "ZKRATKA", "TRASY")))

			' Separators are removed so that only digits are left for CDec.
			mySource = Replace(mySource, " ", "")
			mySource = Replace(mySource, "-", "")
			mySource = Replace(mySource, ".", "")
			mySource = Replace(mySource, "/", "")
			' Replace returns Nothing for a zero-length string, so a template that ends up empty
			' gives 0.
			If mySource Is Nothing Then
				Return 0
			Else
				' A non-numeric result makes CDec throw. The empty Catch then falls through, so
				' the Function returns the Decimal default, 0.
				Return CDec(mySource)
			End If

		Catch ex As Exception

		End Try
	End Function

	''' <summary>
	''' K zakodování mezery v řetězci nepoužívá + ale %20
	''' </summary>
	''' <param name="Input"></param>
	''' <returns></returns>
	Public Function urlencode20(ByVal Input As String) As String
		' UrlEncode writes a space as "+" and a literal plus as "%2b", so replacing "+" afterwards
		' turns only spaces into %20.
		Return Replace(HttpUtility.UrlEncode(Input), "+", "%20")
	End Function

	Public Function LinqFieldRealNameForType(ByVal objekt As Type, ByVal vlastnost As String) As String
		Try
			Dim myColumnAttribute As System.Data.Linq.Mapping.ColumnAttribute
			' GetProperty is case-sensitive, so upper case, lower case and the name as given are
			' tried in that order. Single() needs exactly one custom attribute, which must be a
			' ColumnAttribute, otherwise the Catch returns "0".
			If objekt.GetProperty(vlastnost.ToUpper) IsNot Nothing Then
				myColumnAttribute =
					CType(objekt.GetProperty(vlastnost.ToUpper).GetCustomAttributes(False).Single(),
						  System.Data.Linq.Mapping.ColumnAttribute)
			ElseIf objekt.GetProperty(vlastnost.ToLower) IsNot Nothing Then
				myColumnAttribute =
					CType(objekt.GetProperty(vlastnost.ToLower).GetCustomAttributes(False).Single,
						  System.Data.Linq.Mapping.ColumnAttribute)
			Else
				If objekt.GetProperty(vlastnost) IsNot Nothing Then
					If objekt.GetProperty(vlastnost).GetCustomAttributes(False).Count > 0 Then
						myColumnAttribute =
					CType(objekt.GetProperty(vlastnost).GetCustomAttributes(False).Single, System.Data.Linq.Mapping.ColumnAttribute)
					Else
						Return vlastnost
					End If
				Else
					' Returning 0 from a String function yields "0", which is what callers get for
					' a missing property.
					Return 0
				End If
			End If
			' A Name of Nothing falls back to the property name. Brackets and underscores are
			' stripped, so "[DATUM_OD]" becomes "DATUMOD".
			Return If(myColumnAttribute.Name, vlastnost).Replace("[", "").Replace("]", "").Replace("_", "")
		Catch ex As Exception
			Return 0
		End Try

	End Function
	Public Function ZeSlovniku(Zdroj As String) As String
		' The Static dictionary is filled once, on first use, and kept for the rest of the
		' process.
		Static slovnik As Dictionary(Of String, String)
		If slovnik Is Nothing Then
			slovnik = New Dictionary(Of String, String)
		End If
		' If an Add fails partway, the entries already added remain, and Count > 0 prevents a
		' second fill.
		If slovnik.Count = 0 Then
			Try
				slovnik.Add("název", "Název")
				slovnik.Add("pracovník", "Pracovník")
				slovnik.Add("druhsociálnípráce", "Druh sociální práce")
				slovnik.Add("úroveňsociálnípráce", "Úroveň sociální práce")
				slovnik.Add("místosociálnípráce", "Místo sociální práce")
				slovnik.Add("početklientů", "Počet klientů")
				slovnik.Add("početzájemců", "Počet zájemců")
				slovnik.Add("upřesnění", "Upřesnění")
				slovnik.Add("prajm", "Příjmení a jméno")
				slovnik.Add("názevúkonu", "Název úkonu")
				slovnik.Add("počet", "Počet")
				slovnik.Add("datumkontaktu", "Datum kontaktu")
				slovnik.Add("celkembodů", "Celkem bodů")
				slovnik.Add("datumnarození", "Datum narození")
				slovnik.Add("klíčovýpracovník", "Klíčový pracovník")
				slovnik.Add("datumstížnosti", "Datum stížnosti")
				slovnik.Add("datumvyřízení", "Datum vyřízení")
				slovnik.Add("ubytovani klient", "Ubytování klient")
				slovnik.Add("typkontaktu", "Typ kontaktu")
				slovnik.Add("číslojednací", "Číslo jednací")
				slovnik.Add("datumsmlouvy", "Datum smlouvy")
				slovnik.Add("platnostod", "Platnost od")
				slovnik.Add("platnostdo", "Platnost do")
				slovnik.Add("datumhlášení", "Datum hlášení")
				slovnik.Add("druhhlášení", "Druh hlášení")
			Catch ex As Exception

			End Try
		End If
		' Lookup is on the lower-cased text, so "DatumKontaktu" gives "Datum kontaktu". Unknown
		' text becomes proper case, so "CENA ZA DEN" gives "Cena Za Den". Zdroj must not be
		' Nothing.
		If slovnik.ContainsKey(Zdroj.ToLower) = False Then
			Return StrConv(Zdroj.ToLower, VbStrConv.ProperCase)
		Else
			Return slovnik.Item(Zdroj.ToLower)
		End If
	End Function

	Public Function JeInternet(Optional URL As String = "www.google.com") As Boolean
		Try
			' The result is False only when Ping throws one of the two caught exceptions.
			' Otherwise it is True, and any other exception propagates.
			My.Computer.Network.Ping(URL)
		Catch ex As System.Net.NetworkInformation.PingException
			Return False
		Catch ex As InvalidOperationException
			Return False
		End Try
		Return True
	End Function


	Public Function CreateDokumentyAgendaDictionary() As Dictionary(Of Int32, String)
		' Key 0 stands for all agendas and is the no-filter choice.
		Return New Dictionary(Of Int32, String) From {
							{0, "(všechny)"},
							{1, "Klienti"},
							{2, "Pracovníci"},
							{3, "Kniha DPS"},
							{4, "Záznamy"},
							{5, "Události"}
									}
	End Function

	Public Function CreatePracovniciDictionary() As Dictionary(Of Int32, String)
		Return VsechnyPecovatelky
	End Function

	Public Function CreatePracovniciCombo() As List(Of SpSeznamPracovnikuComboCheckSumResult1)
		Return VsechnyPecovatelkyList
	End Function

	Public Function CreateKlientiDictionary() As Dictionary(Of Int32, String)
		Return KlientiCache.GetDictionary
	End Function

	Public Function CreateVzdelaniDictionary(DB As DDataContext) As Dictionary(Of Int32, String)
		' ToDictionary throws if two rows share an ID.
		Return DB.VwVzdelanis.ToDictionary(Function(f) f.ID, Function(f) f.VZDELANI)
	End Function

	Public Function CreateMesiceDictionary() As Dictionary(Of Int32, String)
		Return New Dictionary(Of Integer, String) From
							{
	 {1, "Leden"},
	 {2, "Únor"},
	 {3, "Březen"},
	 {4, "Duben"},
	 {5, "Květen"},
	 {6, "Červen"},
	 {7, "Červenec"},
	 {8, "Srpen"},
	 {9, "Září"},
	 {10, "Říjen"},
	 {11, "Listopad"},
	 {12, "Prosinec"}
							}
	End Function

	Public Function CreateKontrolaDulezitostDictionary(Optional vse As Boolean = False) As _
				Dictionary(Of Int32, String)
		' A new dictionary is built on every call, so removing key 0 never affects another
		' caller's copy.
		Dim tmp As Dictionary(Of Int32, String) = New Dictionary(Of Int32, String) From
							{
		  {0, "(vše)"},
		  {1, "poznámka"},
		  {2, "nedůležité"},
		  {3, "málo důležité"},
		  {4, "středně důležité"},
		  {5, "velmi důležité"}
							}
		If vse = True Then Return tmp
		tmp.Remove(0)
		Return tmp
	End Function

	Public Function CreateKontrolaDulezitostImageList(Optional vse As Boolean = False) As ImageList
		Dim ret As New ImageList
		ret.ImageSize = New Size(16, 16)
		ret.ColorDepth = ColorDepth.Depth16Bit
		' The image keys "0" to "5" match the importance dictionary's keys as text, and "0" is
		' added only when vse is True, as there.
		If vse = True Then ret.Images.Add("0", My.Resources.void16x16)
		ret.Images.Add("1", My.Resources.exclamation1s)
		ret.Images.Add("2", My.Resources.exclamation2s)
		ret.Images.Add("3", My.Resources.exclamation3s)
		ret.Images.Add("4", My.Resources.exclamation4s)
		ret.Images.Add("5", My.Resources.exclamation5s)
		Return ret
	End Function

	Public Function CreateMsgStatusDictionary() As Dictionary(Of Int32, String)
		Return New Dictionary(Of Int32, String) From
						{
						 {0, "Všechny události"},
						 {1, "Jen aktuální události"},
						 {2, "Pouze neaktuální události"}
						}
	End Function

	Public Function CreateMsgNotifikaceDictionary() As Dictionary(Of Long, String)
		' -1 means no reminder and 0 means at the start time. The other keys count 600,000,000 per
		' minute, which is TimeSpan.TicksPerMinute. The L suffix is needed because 5 * 600000000 =
		' 3,000,000,000 overflows Int32. 36000000000 is already Long and is 60 × 600,000,000, so
		' one hour.
		Return New Dictionary(Of Long, String) From
						{
						 {-1, "žádné připomenutí"},
						 {0, "v čase zahájení"},
						 {5 * 600000000L, "5 minut"},
						 {10 * 600000000L, "10 minut"},
						 {15 * 600000000L, "15 minut"},
						 {30 * 600000000L, "30 minut"},
						 {60 * 600000000L, "1 hodina"},
						 {4 * 36000000000, "4 hodiny"},
						 {18 * 36000000000, "18 hodin"},
						 {24 * 36000000000, "1 den"},
						 {168 * 36000000000, "1 týden"}
					 }
	End Function

End Module
