' Fills and restores data grids, saves LINQ to SQL changes with change logging, opens client,
' worker, diner and cash-desk windows, and exchanges small requests with remote web services.
' NatahniData picks a fixed column layout by the element type of its data source and binds the
' data. It then restores the sort, selection and scroll position captured before binding. SaveToDB
' and SaveToDBJenSubmit read the pending change set before submitting, so that VytvorLog can
' record it and a second submit can store the log. The card openers search frmStart's MDI children
' first and create a new window only when no matching one is open. The web helpers pass a query
' string to modInet.DownloadFile and interpret its text reply.
Imports System.Reflection
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System.Globalization
Imports System.ServiceProcess
Imports System.Security.Principal
Imports System.Management
Imports System.Data.Linq
Imports DevExpress.XtraEditors

Partial Public Module mod9


    ''' <summary>
    ''' Binds DataSource to dbgData while keeping the user's view. The column set depends on the
    ''' element type, headers come from LINQ field names, and the earlier sort, selected row and
    ''' scroll offsets are applied again afterwards.
    ''' </summary>
    Public Sub NatahniData(ByVal dbgData As DataGridView, ByVal DataSource As System.Collections.IEnumerable)
        ' Paired with ResumeLayout(True) at the end, so the column additions, binding and row
        ' styling trigger a single relayout.
        dbgData.SuspendLayout()
        Dim sortedColumnName As String = ""
        Dim sortedordername As SortOrder = SortOrder.None
        Dim selectedIndex As Integer = -1
        Dim firstIndex As Integer = 0
        Dim xPosition As Integer = 0
        ' The selected row index, first visible row, first scrolled column and sort are read
        ' before binding, because the new DataSource replaces the rows they refer to.
        If dbgData.SelectedRows.Count > 0 Then selectedIndex = dbgData.SelectedRows(0).Index
        If dbgData.FirstDisplayedCell IsNot Nothing Then firstIndex = dbgData.FirstDisplayedCell.RowIndex
        xPosition = dbgData.FirstDisplayedScrollingColumnIndex
        ' SortOrder 0 is None. SortedColumn is only read when a sort is active.
        If Not dbgData.SortOrder = 0 Then
            sortedColumnName = dbgData.SortedColumn.Name
            sortedordername = dbgData.SortOrder
        End If
        ' Each known result type gets fixed columns. They are built only while the grid has no
        ' columns, so a grid rebound with the same type keeps its existing columns.
        If TypeOf DataSource Is IEnumerable(Of SpPS9BeginPece2014Result) Then
            dbgData.AutoGenerateColumns = False
            If dbgData.ColumnCount = 0 Then
                dbgData.Columns.Add(VytvorSloupec("ID", "ID", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("PRAJM", "Příjmení a jméno", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("ADRESA", "Adresa", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("NAZEV", "Úkon", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("POCETUKONU", "Počet", DataGridViewContentAlignment.MiddleRight, "0.##", False))
                dbgData.Columns.Add(VytvorSloupec("MINUT", "Minut", DataGridViewContentAlignment.MiddleRight, "0.##", False))
                dbgData.Columns.Add(VytvorSloupec("PRUMCENA", "Cena", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("CELKOVACENA", "Celkem", DataGridViewContentAlignment.MiddleRight, "c", False))

                ' Freezing PRAJM also holds every column to its left, so the name stays visible
                ' during horizontal scrolling.
                dbgData.Columns("PRAJM").Frozen = True
            End If
        ElseIf TypeOf DataSource Is IEnumerable(Of SpPS9BeginObedResult) Then
            dbgData.AutoGenerateColumns = False
            If dbgData.ColumnCount = 0 Then
                'ID	ID	PRAJM	Příjmení a jméno	ULICE	Ulice	PSC	PSČ	MESTO	Město	PRACOVNIK	Strávník	OSCIS	Osobní číslo	POCET	Počet	CENA	Cena	BUDEPLATIT	Bude platit	NAZEVOKRSKU	Okrsek	ZAPLACENO	Zaplaceno	NAZEVTRASY	Název - trasy
                dbgData.Columns.Add(VytvorSloupec("ID", "ID", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("PRAJM", "Příjmení a jméno", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("ULICE", "Ulice", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("PSC", "PSČ", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("MESTO", "Město", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("PRACOVNIK", "Strávník", DataGridViewContentAlignment.MiddleLeft, "Pracovník;;Klient", False))
                dbgData.Columns.Add(VytvorSloupec("OSCIS", "Osobní číslo", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("POCET", "Počet", DataGridViewContentAlignment.MiddleRight, "0", False))
                dbgData.Columns.Add(VytvorSloupec("CENA", "Cena", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("BUDEPLATIT", "Celkem", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("NAZEVOKRSKU", "Okrsek", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("ZAPLACENO", "Zaplaceno", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("NAZEVTRASY", "Trasa - pořadí", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns("PRAJM").Frozen = True
            End If

        ElseIf TypeOf DataSource Is IEnumerable(Of SpPS9BeginPlatbaResult) Or _
        TypeOf DataSource Is IEnumerable(Of SpPS9BeginSpojenaPlatbaResult) Or _
        TypeOf DataSource Is IEnumerable(Of SpPS9BeginSpojenaPlatbaDopreduResult) Or _
        TypeOf DataSource Is IEnumerable(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult) _
         Then
            dbgData.AutoGenerateColumns = False
            If dbgData.ColumnCount = 0 Then
                dbgData.Columns.Add(VytvorSloupec("ID", "ID", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("PRAJM", "Příjmení a jméno", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("ULICE", "Ulice", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("MESTO", "Město", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("NEOBEDY", "Péče", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("OBEDY", "Obědy", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("FAKULTATIVNI", "Fakultativní", DataGridViewContentAlignment.MiddleRight, "c", False))
                ' takovy pokud je dana vynechavka, muze mit jiz Stravné 0 Kč.
                If Not TypeOf DataSource Is ISingleResult(Of SpPS9BeginPlatbaResult) Then
                    dbgData.Columns.Add(VytvorSloupec("STRAVA", "Stravné", DataGridViewContentAlignment.MiddleRight, "c", False))
                End If
                ' Vyjimecne jen pri vydeji pri prsonalni platbe kazde osoby
                If TypeOf DataSource Is IEnumerable(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult) Then
                    ' The refund or surcharge column appears only for the DopreduVratka result
                    ' type, placed just before CELKEM.
                    dbgData.Columns.Add(VytvorSloupec("VRATKA", "+Doplatek -Vratka", DataGridViewContentAlignment.MiddleRight, "c", False))
                End If
                dbgData.Columns.Add(VytvorSloupec("CELKEM", "Celkem", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("MUZEPLATIT", "Může platit", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("BUDEPLATIT", "Bude platit", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("ZPUSOBUHRADY", "Způsob úhrady", DataGridViewContentAlignment.MiddleLeft, "c", False))
                dbgData.Columns.Add(VytvorSloupec("NAZEVOKRSKU", "Okrsek", DataGridViewContentAlignment.MiddleLeft, "c", False))
                dbgData.Columns.Add(VytvorSloupec("ZAPLACENO", "Zaplaceno", DataGridViewContentAlignment.MiddleRight, "c", False))
                dbgData.Columns.Add(VytvorSloupec("NAZEVTRASY", "Trasa-pořadí", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns("PRAJM").Frozen = True
            End If
        ElseIf TypeOf DataSource Is IEnumerable(Of TRASY) Then
            dbgData.AutoGenerateColumns = False
            If dbgData.ColumnCount = 0 Then
                'ID	NAZEV	ZKRATKA	SKUPINA	VIKENDOVASLOVY	POZNAMKA
                dbgData.Columns.Add(VytvorSloupec("ID", "ID", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("NAZEV", "Název", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("ZKRATKA", "Zkratka", DataGridViewContentAlignment.MiddleLeft, "", False))
                dbgData.Columns.Add(VytvorSloupec("SKUPINA", "Skupina", DataGridViewContentAlignment.MiddleRight, "", False))
                dbgData.Columns.Add(VytvorSloupec("VIKENDOVASLOVY", "Víkendová?", DataGridViewContentAlignment.MiddleRight, "", False))
                dbgData.Columns.Add(VytvorSloupec("POZNAMKA", "Poznámka", DataGridViewContentAlignment.MiddleRight, "", False))
            End If
        Else
            ' Any other type gets columns generated from its public properties.
            dbgData.AutoGenerateColumns = True
        End If
        dbgData.DataSource = DataSource

        ' Rows are shaded in alternating blocks by ID. The flag flips whenever the ID differs from
        ' the previous row's ID, which starts at 0. For example, IDs 5,5,7,9 give gray, gray,
        ' white, gray.
        If TypeOf DataSource Is ISingleResult(Of SpPS9BeginPece2014Result) Then
            Dim tmpID As Integer = 0
            Dim tmpOznac = False
            For Each row As DataGridViewRow In dbgData.Rows
                If tmpID <> row.Cells("ID").Value Then
                    tmpOznac = Not tmpOznac
                End If
                If tmpOznac Then
                    row.DefaultCellStyle.BackColor = Color.LightGray
                Else
                    row.DefaultCellStyle.BackColor = Color.White
                End If
                tmpID = row.Cells("ID").Value
            Next

        End If


        ' zjisteni tabulky z nasich dat (jestli je to linq dotaz, nez pozname editovatelnost/viditelnost sloupcu)
        Dim mytable As Type = Nothing
        Try
            ' The enumerator's first generic argument is taken as the row type. If the enumerator
            ' is not generic, indexing the empty argument array throws, and mytable stays Nothing.
            mytable = DataSource.GetEnumerator.GetType.GetGenericArguments()(0)
        Catch ex As Exception

        End Try

        ' The ID column is hidden but keeps its values, so the shading above and callers can still
        ' read it.
        dbgData.Columns("id").Visible = False
        ' sloupce atributy pres linqfieldname mohou pretypovat!
        For Each col As DataGridViewColumn In dbgData.Columns
            ' Without a known row type, underscores in headers become spaces. Otherwise the LINQ
            ' field name is used, and if that lookup throws, ZeSlovniku translates the column name
            ' instead.
            If mytable Is Nothing Then
                col.HeaderText = col.HeaderText.Replace("_", " ")
            Else
                Try
                    col.HeaderText = LinqFieldRealNameForType(mytable, col.Name)
                Catch ex As Exception
                    col.HeaderText = ZeSlovniku(col.Name)
                End Try
            End If
        Next
        ' The sort captured before binding is applied again by column name, in the same direction.
        If Not sortedordername = SortOrder.None Then
            If sortedordername = SortOrder.Ascending Then
                dbgData.Sort(dbgData.Columns(sortedColumnName), System.ComponentModel.ListSortDirection.Ascending)
            ElseIf sortedordername = SortOrder.Descending Then
                dbgData.Sort(dbgData.Columns(sortedColumnName), System.ComponentModel.ListSortDirection.Descending)
            End If
        End If
        ' Restoring only happens if a row was selected before. The selection is cleared first so
        ' that only the remembered index ends up selected, and that index is skipped if the new
        ' data has fewer rows.
        If selectedIndex > -1 Then
            For Each row As DataGridViewRow In dbgData.SelectedRows
                row.Selected = False
            Next
            If dbgData.Rows.Count > selectedIndex Then dbgData.Rows(selectedIndex).Selected = True
            ' The vertical scroll is restored only for a first row index above 0 that still
            ' exists. Column 1 is used because column 0 is the hidden ID in the layouts built
            ' above.
            If dbgData.Rows.Count > firstIndex And firstIndex > 0 Then dbgData.FirstDisplayedCell = dbgData.Rows(firstIndex).Cells(1)
            Try
                ' The horizontal position may be out of range or point at a hidden column for the
                ' new data, so any failure here leaves the scroll unchanged.
                dbgData.FirstDisplayedScrollingColumnIndex = xPosition
            Catch ex As Exception

            End Try


            Try
                ' The current cell follows the restored selection. It uses column 1 because a
                ' hidden cell cannot become current, and the throw is ignored when nothing ended
                ' up selected.
                dbgData.CurrentCell = dbgData.SelectedRows(0).Cells(1)
            Catch ex As Exception

            End Try
        Else
            Try
                ' With no earlier selection, the first row becomes current. An empty grid throws
                ' here, and the throw is ignored.
                dbgData.CurrentCell = dbgData.Rows(0).Cells(1)
            Catch ex As Exception

            End Try
        End If
        dbgData.ResumeLayout(True)
    End Sub

    Public Function ZiskejPrijemky(ByVal mycontext As DDataContext) As IQueryable(Of VwPrijemky)
        ' The three Ziskej functions return queries that have not run yet. Each executes against
        ' the given context when enumerated, so that context must still be usable then.
        Return From prijemka In mycontext.VwPrijemkies
               Select prijemka
    End Function
    Public Function ZiskejPrevodky(ByVal mycontext As DDataContext) As IQueryable(Of VwPrevodky)
        Return From prevodka In mycontext.VwPrevodkies
               Select prevodka
    End Function
    Public Function ZiskejVydejky(ByVal mycontext As DDataContext) As IQueryable(Of VwVydejky)
        Return From vydejka In mycontext.VwVydejkies
               Select vydejka
    End Function


    ''' <summary>
    ''' Reads the whole file as text. Any failure returns an empty string, so a missing file reads
    ''' the same as an empty one.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String) As String
        Try
            Dim strContents As String
            Dim objReader As StreamReader
            objReader = New StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Sub UpravOsobniCile()
        ' Opens the personal-goals agenda with no filter.
        NahrajAgendu(TypAgendy.OsobniCile, Nothing)
    End Sub


    Public Sub Napoveda(ByVal soubor As String)
        Dim path As String = My.Application.Info.DirectoryPath
        ' The help file is looked up next to the application. A trailing \bin\Debug, matched
        ' case-insensitively, is removed first, so a debug build finds ps.chm in the project's chm
        ' folder.
        path = Replace(path, "\bin\Debug", "", 1, -1, CompareMethod.Text) & "\chm\ps.chm"
        ' When running in the IDE and the chm folder holds no file, the help folder is tried
        ' instead.
        If IsIDE() And (Not System.IO.File.Exists(path)) Then
            path = path.Replace("\chm\", "\help\")

        End If
        ' Opens the topic named soubor plus .html inside the compiled help file.
        Help.ShowHelp(Nothing, path, soubor & ".html")
    End Sub

    Public Function NajdiRACislo(ByVal Klient As Long, ByVal Cizi As Long, ByVal Datum As Date, mycontext As DDataContext) As Nullable(Of Integer)
        Dim raCisloID As Nullable(Of Integer) = Nothing
        ' The stored procedure writes the result into raCisloID through its output parameter. The
        ' value starts as Nothing and is returned as the procedure leaves it.
        mycontext.SpNajdiRACislo2(Klient, Cizi, Datum, raCisloID)
        Return raCisloID
    End Function

    Public Function StavPodpory() As String
        Dim konfigurace As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton
        Dim tmpStahnuto As String = ""
        ' The support status is fetched for the login set in the user configuration.
        Dim soubor As String = "http://www.vyvojar-podpora.example/podpora.php?user=" & konfigurace.podporalogin
        tmpStahnuto = modInet.DownloadFile(soubor)
        ' Two fixed replies map to the unknown-user and unlimited-support messages. An empty reply
        ' yields an empty status, and any other reply is shown as the end of support.
        If tmpStahnuto = "1.1.1980" Then
            Return "Podpora: Neznámý uživatel; nastavte v Možnostech"
        ElseIf tmpStahnuto = "31.12.2020" Then
            Return "Podpora na dobu neurčitou"
        ElseIf tmpStahnuto = "" Then
            Return ""
        Else
            Return "Podpora do " & tmpStahnuto
        End If
    End Function

    Public Function NahrajReklamu(ByVal NazevFirmy As String, ByVal NazevDB As String, ByVal Uzivatel As String, ByVal Pocitac As String, ByVal OS As String, ByVal SQLServerName As String, ByVal SQLServerVersion As String, ByVal PocetKlientu As Integer, ByVal Mesto As String, ByVal DBGUID As String) As String
        Dim ICO As String = ""
        Try
            ' ICO comes from the first ZENTETRO row. With no row, or no database, an empty value is
            ' sent.
            ICO = GetContext(True).OKPs.First.ICO & ""
        Catch ex As Exception
            ICO = ""
        End Try

        Try
            ' The fields are joined with pipe separators, and a trailing konec marks the end. An
            ' empty field still keeps its position.
            Dim info As String = NazevFirmy & "|" & NazevDB & "|" & Uzivatel & "|" & Pocitac & "|" & OS & "|" & SQLServerName & "|" & SQLServerVersion & "|" & PocetKlientu & "|" & Mesto & "|" & ICO & "|" & DBGUID & "|konec"
            ' Version is Major plus Minor padded to three digits, so 5.7 gives 5.007. The info is
            ' UTF-8, then Base64, then URL-escaped, because Base64 can contain plus, slash and
            ' equals characters.
            Dim soubor As String = "http://www.vyvojar-podpora.example/reklama.php?version=" & System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Major & "." & System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Minor.ToString("000") & "&info=" & Uri.EscapeDataString(Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(info)))
            ' Any failure while building or downloading returns an empty string.
            Return modInet.DownloadFile(soubor)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function NahrajReklamuKraj(ByVal NazevFirmy As String, ByVal PocetKlientu As Integer, ByVal Mesto As String, ByVal Kraj As String) As String

        ' Uses the same encoding as NahrajReklamu, but with no Try, so exceptions reach the
        ' caller.
        Dim info As String = NazevFirmy & "|" & PocetKlientu & "|" & Mesto & "|" & Kraj
        Dim soubor As String = "http://www.vyvojar-podpora.example/reklama_kraje.php?version=" & System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Major & "." & System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Minor.ToString("000") & "&info=" & Uri.EscapeDataString(Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(info)))
        Return modInet.DownloadFile(soubor)

    End Function

    Public Function NahrajPodporu() As String
        ' The current database is identified by its service broker GUID cast to text.
        ' SingleOrDefault gives Nothing if the query returns no row.
        Dim DBGuid As String = GetAnotherContext.ExecuteQuery(Of String)("Select CAST(service_broker_guid as VARCHAR(36)) from Sys.Databases where name = db_name()").SingleOrDefault
        Dim soubor As String = "https://download.sluzba-vyrobce.example/faktura.php?dbguid=" & DBGuid
        Return modInet.DownloadFile(soubor)
    End Function


    Public Function NahrajSkoleni() As Date
        Dim DBGuid As String = GetAnotherContext.ExecuteQuery(Of String)("Select CAST(service_broker_guid as VARCHAR(36)) from Sys.Databases where name = db_name()").SingleOrDefault
        Dim soubor As String = "https://skoleni.sluzba-vyrobce.example/lecture.php?dbguid=" & DBGuid
        Dim result As String = modInet.DownloadFile(soubor)
        ' Both an empty reply and Ok return Nothing, which for Date is the type's default value.
        If String.IsNullOrEmpty(result) Then
            Return Nothing
        ElseIf result = "Ok" Then
            Return Nothing
        Else
            Dim temp As Date
            ' Any other reply must be day/month/four-digit year separated by slashes, parsed with
            ' the invariant culture. Text in other forms also returns the default Date.
            If Date.TryParseExact(result, "dd/MM/yyyy", DateTimeFormatInfo.InvariantInfo, DateTimeStyles.None, temp) Then
                Return temp
            Else
                Return Nothing
            End If
        End If
    End Function

    ''' <summary>
    ''' Saves pending changes and optionally logs them. It returns True only when both submits
    ''' succeed. On a general failure, myContext is replaced through ByRef so the caller continues
    ''' with fresh data.
    ''' </summary>
    Public Function SaveToDB(ByRef myContext As DDataContext, Optional ByVal loguj As Boolean = True, Optional ByVal zobrazValidacniChybu As Boolean = False) As Boolean
#If DEBUG Then
        ' In debug builds the generated SQL is written to the console.
        myContext.Log = Console.Out
#End If
        Dim tmpzmeny As ChangeSet
        Try
            ' The change set must be read before SubmitChanges, because after a successful submit
            ' it is empty.
            tmpzmeny = myContext.GetChangeSet
            myContext.SubmitChanges()
            If loguj Then
                VytvorLog(tmpzmeny, myContext)
            End If
            ' The second submit stores what VytvorLog added. By then the data changes from the
            ' first submit are already in the database.
            myContext.SubmitChanges()
            Return True
        Catch ex As ValidacniException
            ' On a validation error the context is kept with its pending changes, so the user can
            ' correct them and save again.
            If zobrazValidacniChybu Then ChyboveHlaseni(ex.Message)
            Return False
        Catch ex As Exception
            If zobrazValidacniChybu Then
                ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
            End If
            ' Other errors discard the context and its pending changes. The code tables are then
            ' reloaded from the new context.
            myContext = GetContext(True) ' abych z database konecne nacital data i v pripade chyby
            tmpzmeny = myContext.GetChangeSet()

            NatahniCiselniky(myContext)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same two-step submit as SaveToDB, but errors are always shown and the context is kept after
    ''' a failure. A validation error shows the full exception text.
    ''' </summary>
    Public Function SaveToDBJenSubmit(ByRef myContext As DDataContext, Optional ByVal loguj As Boolean = True) As Boolean
#If DEBUG Then
        myContext.Log = Console.Out
#End If
        Try
            Dim tmpzmeny As ChangeSet
            tmpzmeny = myContext.GetChangeSet
            myContext.SubmitChanges()
            If loguj Then VytvorLog(tmpzmeny, myContext)
            myContext.SubmitChanges()

        Catch ex As ValidacniException
            ChyboveHlaseni(ex.ToString)
            Return False
        Catch ex As Exception
            ' The trigger's abort sentence is removed so only the database's own message remains.
            ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Nothing does nothing. An open card for the same client is brought forward. Otherwise a new
    ''' card opens, but only with the Klienti right, and a missing right shows its message.
    ''' </summary>
    Public Sub ZobrazKartuKlienta(ByVal myKlient As KLIENT)
        If myKlient IsNot Nothing Then
            For Each f In frmStart.MdiChildren
                If TypeOf f Is frmKlient Then
                    If DirectCast(f, frmKlient).ID.Equals(myKlient.ID) Then
                        f.Activate()
                        Exit Sub
                    End If
                End If
            Next
            Dim temppravo2 As PravaEnum = PravaEnum.Klienti
            If JePravo(temppravo2, "") Then
                Dim ff As New frmKlient
                ff.ID = myKlient.ID
                ff.Show()
            Else
                JePravoChyboveHlaseni(temppravo2)
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Like the client card, but a new worker card opens without any rights check.
    ''' </summary>
    Public Sub ZobrazKartuPracovnika(ByVal myPracovnik As PRACOVNIK)
        If myPracovnik IsNot Nothing Then
            For Each f In frmStart.MdiChildren
                If TypeOf f Is frmPracovnik Then
                    If DirectCast(f, frmPracovnik).ID.Equals(myPracovnik.ID) Then
                        f.Activate()
                        Exit Sub
                    End If
                End If
            Next
            Dim ff As New frmPracovnik
            ff.ID = myPracovnik.ID
            ff.Show()
        End If
    End Sub

    Public Sub ZobrazKartuCivilisty(ByVal myCivilista As CIVILISTA)
        If myCivilista IsNot Nothing Then
            ' Same as the worker card: an open card for the same diner is reused, Nothing does
            ' nothing.
            For Each f In frmStart.MdiChildren
                If TypeOf f Is frmCivilista Then
                    If DirectCast(f, frmCivilista).ID.Equals(myCivilista.ID) Then
                        f.Activate()
                        Exit Sub
                    End If
                End If
            Next
            Dim ff As New frmCivilista
            ff.ID = myCivilista.ID
            ff.Show()
        End If
    End Sub

    Public Sub ZobrazNovehoKlienta()
        ' Only one new-client wizard is allowed. An open one is activated instead of creating a
        ' second.
        For Each f In frmStart.MdiChildren
            If TypeOf f Is frmNovyKlient2 Then
                f.Activate()
                Exit Sub
            End If
        Next
        Dim ff As New frmNovyKlient2
        ' The wizard is a window of its own. When it closes, Mono raises no Activated on the main
        ' window's active register (Windows does, and the registers reload on it): raised here.
        AddHandler ff.FormClosed, Sub() If frmStart.ActiveMdiChild IsNot Nothing Then GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frmStart.ActiveMdiChild, {EventArgs.Empty})
        ff.Show()
    End Sub

    ''' <summary>
    ''' Expects a client, because its ID is read without a Nothing check. A cash-desk window already
    ''' filtered to this client is reused, and a new one needs the Uctovani right.
    ''' </summary>
    Public Sub ZobrazZavazkyAPohledavky(ByVal myKlient As KLIENT)
        For Each f In frmStart.MdiChildren
            If TypeOf f Is frmBeginKlient2 Then
                If DirectCast(f, frmBeginKlient2).Agenda = TypAgendy.Pokladna_JedenKlient Then
                    ' The filter is cast to the one-client filter type only after the agenda
                    ' check, so other cash-desk windows are skipped before the cast.
                    If CType(DirectCast(f, frmBeginKlient2).Filtr, PokladnaFiltrJedenKlient).klientid = myKlient.ID Then
                        f.Activate()
                        Exit Sub
                    End If
                End If
            End If
        Next
        Dim temppravo2 As PravaEnum = PravaEnum.Uctovani
        If JePravo(temppravo2, "") Then
            Dim ff As New frmBeginKlient2
            Dim filtr As New PokladnaFiltrJedenKlient
            filtr.klientid = myKlient.ID
            ff.Agenda = TypAgendy.Pokladna_JedenKlient
            ff.Filtr = filtr
            ff.Show()
        Else
            JePravoChyboveHlaseni(temppravo2)
            Exit Sub
        End If
    End Sub

End Module
