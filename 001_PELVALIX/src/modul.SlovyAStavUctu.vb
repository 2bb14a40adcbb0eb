' Shared module functions that turn database rows into figures and text for the rest of the
' application, plus a few form and environment helpers. Most queries build SQL text and run it
' through a context from GetContext(False). SQLDate supplies their date literals. SpotrebaVozu
' reads odometer values through PocatecniStavKm. StavUctu, PozadovanoVObdobi and StavPokladny
' share one convention on POKLADNA: the sign of SLOUPEC marks direction, and StavUctu and
' PozadovanoVObdobi leave out rows with SLOUPEC of 3 or -3. UserName caches the login name it
' parses in the field aal.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Text
Imports System.ComponentModel
Imports System.Math
Imports DevExpress.Utils
Imports PELVALIX.DDataContext
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Module modul

#Region "Funkce ..."

    ''' <summary>
    ''' Returns the odometer reading from the newest refuelling row for the car dated strictly
    ''' before Datum. If no such row exists it returns 0. SpotrebaVozu calls it for both ends of its
    ''' range.
    ''' </summary>
    Public Function PocatecniStavKm(ByVal AutoID As Integer, ByVal Datum As Date) As Decimal
        Dim MyContext As DDataContext = GetContext(False)
        Dim PS = (From tank In MyContext.TANKOVANIs
                  Where tank.AUTOAuto.ID = AutoID AndAlso tank.DATUM < Datum
                  Order By tank.DATUM Descending
                  Select tank).FirstOrDefault

        If PS Is Nothing Then
            Return 0
        Else
            Return PS.TACHOMETR
        End If

    End Function

    ''' <summary>
    ''' The parameters are untyped ByRef, so they are Object and are converted when passed to
    ''' Date.DaysInMonth. The result of 28 to 31 fits in a Byte. A month outside 1 to 12 makes
    ''' DaysInMonth throw.
    ''' </summary>
    Public Function PocetDnu(ByRef Mesic, ByRef Rok) As Byte
        Return Date.DaysInMonth(Rok, Mesic)

    End Function

    Public Function PocetNaTrase(ByRef Datum As Date, ByRef Trasa As Integer, ByRef typ As PocetNaTraseEnum) As Integer?
        Dim context = GetContext(False)
        Dim myPocet As Integer?
        ' The stored procedure writes its count into myPocet through an output parameter. The
        ' PravaNaOkrsek result is passed along as one of its arguments.
        context.SpPocetNaTrase(Datum, Trasa, typ, PravaNaOkrsek("", False), myPocet)
        ' A Nothing count is turned into 0, so callers get a number even though the return type is
        ' nullable.
        If myPocet Is Nothing Then
            Return 0
        Else
            Return myPocet

        End If

    End Function

    Public Function PozadovanoVObdobi(ByRef Pocinaje As Date, ByRef Konce As Date, ByRef Klient As Integer) As Object
        ' SLOUPEC < 0 together with ABS(SLOUPEC) <> 3 keeps negative-column rows except -3.
        ' BETWEEN includes both end dates.
        Dim MySQL As String = "SELECT SUM(CASTKA) AS CELKEM FROM POKLADNA WHERE STRAVNIK = " & Klient & " AND ABS (SLOUPEC) <> 3 AND SLOUPEC < 0 AND DATUM BETWEEN " & SQLDate(Pocinaje) & " AND " & SQLDate(Konce) & ";"
        Dim Pozadovano = GetContext(False).ExecuteQuery(Of Decimal?)(MySQL).FirstOrDefault()

        ' SUM over no matching rows gives NULL, which is reported as 0.
        If Pozadovano Is Nothing Then Return 0 Else Return Pozadovano

    End Function

    Public Function RestoreDatabase() As Boolean
        'Zjistit, zda jsem sám, při jakékoliv jiné variantě zobrazit hlášku a ohlásit kolik s databází pracuje uživatelů

        Dim MyContext = GetContext(False)

        Dim NumUsers As Int16
        ' The stored procedure returns the number of connected users through NumUsers. Anything
        ' above 1 stops the restore.
        MyContext.SpCurrentUsersCount(NumUsers)
        If NumUsers > 1 Then
            InformacniHlaseni("S databází pracuje " & NumUsers & " uživatelů. Abyste mohli povést obnovu dat, musíte být jediným přihlášeným uživatelem")
            Return False
        End If

        With frmStart.dlgBackupOpen
            .Title = "Obnova databáze..."
            .Filter = "Záloha databáze (*.dbb)|*.dbb"
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = "dbb"
            Dim MyPath As String = "C:\Program Files\Microsoft SQL server\MSSQL\Backup"
            .InitialDirectory = MyPath
            ' Cancelling the dialog or leaving the file name empty exits with the function's
            ' default value, False.
            If .ShowDialog() <> DialogResult.OK Then Exit Function
            If .FileName = "" Then Exit Function
        End With

        'Zjistit od uživatele, zda je to pouze pokus
        Message = DotazovaciHlaseni("Opravdu chcete obnovit data? Pokud to uděláte, všechna současná data se NAHRADÍ daty ze zálohy.")
        If Message = vbYes Then
            ' The connection moves to master before the restore, because a database cannot be
            ' restored while this session is using it.
            ExecuteActionCommand(MyContext, "USE MASTER", False)

            Try
                ' Single quotes in the chosen path are doubled so the file name stays a valid
                ' T-SQL string literal.
                ExecuteActionCommand(MyContext, "RESTORE DATABASE " & GlobaldbName & " FROM DISK='" & Replace(frmStart.dlgBackupOpen.FileName, "'", "''") & "'", False)

                ' Both branches of the legacy Err check switch the connection back to
                ' GlobaldbName. An exception thrown by the restore instead goes to the Catch, and
                ' the function then returns its default False.
                If Err.Number <> 0 Then
                    ' Chyba při obnově databáze
                    ChyboveHlaseni(Err.Number & " " & Err.Description)
                    ExecuteActionCommand(MyContext, "USE " & GlobaldbName, False)
                    Return False
                Else
                    ExecuteActionCommand(MyContext, "USE " & GlobaldbName, False)
                    Return True
                End If

            Catch ex As Exception
                ' Chyba při obnově databáze
            End Try
        End If
    End Function

    ''' <summary>
    ''' Builds a comma-separated list of the "ID" cell values. For example, rows with IDs 5, 7 and
    ''' 9, of which 7 and 9 are selected, give "7,9" under Oznacene.
    ''' </summary>
    Public Function SeznamID(ByRef myGrid As DataGridView, Optional Metoda As MetodaVyberuEnum = MetodaVyberuEnum.ZvoleneNeboVsechny) As String
        Dim MySb As New StringBuilder("")
        ' The default mode resolves at run time. More than one selected row means only the
        ' selected rows are used; otherwise all rows are used.
        If Metoda = MetodaVyberuEnum.ZvoleneNeboVsechny Then
            If myGrid.SelectedRows.Count > 1 Then
                Metoda = MetodaVyberuEnum.Oznacene
            Else
                Metoda = MetodaVyberuEnum.Vsechny
            End If
        End If
        Select Case Metoda
            Case MetodaVyberuEnum.Vsechny
                For i As Integer = 0 To myGrid.RowCount - 1
                    MySb.Append(myGrid.Rows.Item(i).Cells.Item("ID").Value)
                    MySb.Append(",")
                Next

            Case MetodaVyberuEnum.Oznacene
                For i As Integer = 0 To myGrid.RowCount - 1
                    If myGrid.Rows.Item(i).Selected = True Then
                        MySb.Append(myGrid.Rows.Item(i).Cells.Item("ID").Value)
                        MySb.Append(",")
                    End If
                Next

            Case MetodaVyberuEnum.Aktivni
                For i As Integer = 0 To myGrid.RowCount - 1
                    ' Only the row holding the current cell matches, so this mode yields at most
                    ' one ID.
                    If i = myGrid.CurrentCell.RowIndex Then
                        MySb.Append(myGrid.Rows.Item(i).Cells.Item("ID").Value)
                        MySb.Append(",")
                    End If
                Next

        End Select
        If MySb.Length = 0 Then Return ""
        ' Drops the trailing comma appended after the last ID.
        Return MySb.ToString.Substring(0, MySb.ToString.Length - 1)
    End Function

    ''' <summary>
    ''' Spells a positive amount in Czech words followed by "Kč", with the first letter capitalised.
    ''' Only whole units are spelled; the fractional part is ignored. Zero or negative amounts
    ''' return "".
    ''' </summary>
    Public Function Slovy(ByRef Castka As Decimal) As String
        Dim ot, dv, DruhaCast As String
        Dim StovkaDesitka, DesitkaJednotka As Byte
        ot = ""
        dv = ""

        If Castka <= 0 Then Return ""

        ' Pads the amount to "00000.00". For example, 12345.67 becomes "12345.67", so characters
        ' 3, 4 and 5 hold the hundreds, tens and units digits.
        ot = String.Format("{0:00000.00}", Castka Mod 100000)

        ' The thousands word comes from Fix(Castka/1000), not from ot. For 12345.67 this is 12,
        ' giving "dvanácttisíc". A thousands count above 20 matches no case and adds no word.
        Select Case Fix(Castka / 1000)
            Case 0
                dv = ""
            Case 1
                dv = "jedentisíc"
            Case 2
                dv = "dvatisíce"
            Case 3
                dv = "třitisíce"
            Case 4
                dv = "čtyřitisíce"
            Case 5
                dv = "pěttisíc"
            Case 6
                dv = "šesttisíc"
            Case 7
                dv = "sedmtisíc"
            Case 8
                dv = "osmtisíc"
            Case 9
                dv = "devěttisíc"
            Case 10
                dv = "desettisíc"
            Case 11
                dv = "jedenácttisíc"
            Case 12
                dv = "dvanácttisíc"
            Case 13
                dv = "třinácttisíc"
            Case 14
                dv = "čtrnácttisíc"
            Case 15
                dv = "patnácttisíc"
            Case 16
                dv = "šestnácttisíc"
            Case 17
                dv = "sedmnácttisíc"
            Case 18
                dv = "osmnácttisíc"
            Case 19
                dv = "devatenácttisíc"
            Case 20
                dv = "dvacettisíc"
        End Select

        Select Case CByte(Mid(ot, 3, 1))
            Case 0
                dv = dv & ""
            Case 1
                dv = dv & "jednosto"
            Case 2
                dv = dv & "dvěstě"
            Case 3
                dv = dv & "třista"
            Case 4
                dv = dv & "čtyřista"
            Case 5
                dv = dv & "pětset"
            Case 6
                dv = dv & "šestset"
            Case 7
                dv = dv & "sedmset"
            Case 8
                dv = dv & "osmset"
            Case 9
                dv = dv & "devětset"
        End Select
        StovkaDesitka = CByte(Mid(ot, 4, 1))

        Select Case StovkaDesitka
            Case 0
                dv = dv & ""

            Case 1
                ' A tens digit of 1 picks a teen word from the units digit and then jumps past the
                ' units block, so 15 becomes "patnáct" and not ten plus five.
                DesitkaJednotka = CByte(Mid(ot, 5, 1))
                Select Case DesitkaJednotka
                    Case 0
                        dv = dv & "deset"
                    Case 1
                        dv = dv & "jedenáct"
                    Case 2
                        dv = dv & "dvanáct"
                    Case 3
                        dv = dv & "třináct"
                    Case 4
                        dv = dv & "čtrnáct"
                    Case 5
                        dv = dv & "patnáct"
                    Case 6
                        dv = dv & "šestnáct"
                    Case 7
                        dv = dv & "sedmnáct"
                    Case 8
                        dv = dv & "osmnáct"
                    Case 9
                        dv = dv & "devatenáct"
                End Select
                GoTo Konec
            Case 2
                dv = dv & "dvacet"
            Case 3
                dv = dv & "třicet"
            Case 4
                dv = dv & "čtyřicet"
            Case 5
                dv = dv & "padesát"
            Case 6
                dv = dv & "šedesát"
            Case 7
                dv = dv & "sedmdesát"
            Case 8
                dv = dv & "osmdesát"
            Case 9
                dv = dv & "devadesát"

        End Select

        Select Case CByte(Mid(ot, 5, 1))
            Case 0
                dv = dv & ""
            Case 1
                dv = dv & "jedna"
            Case 2
                dv = dv & "dva"
            Case 3
                dv = dv & "tři"
            Case 4
                dv = dv & "čtyři"
            Case 5
                dv = dv & "pět"
            Case 6
                dv = dv & "šest"
            Case 7
                dv = dv & "sedm"
            Case 8
                dv = dv & "osm"
            Case 9
                dv = dv & "devět"
        End Select

Konec:
        ' Tracing 12345.67: "dvanácttisíc" + "třista" + "čtyřicet" + "pět" + "Kč". An amount below
        ' 1, such as 0.5, produces only "Kč".
        dv = dv & "Kč"
        DruhaCast = UCase(Left(dv, 1)) & Mid(dv, 2, Len(dv) - 1)
        Return DruhaCast
    End Function

    ''' <summary>
    ''' Returns fuel use in litres per 100 km for one car over a date range, rounded to 2 decimals.
    ''' It returns 0 when no litres were recorded or the distance is zero.
    ''' </summary>
    Public Function SpotrebaVozu(ByRef Auto_Renamed As Integer, ByRef DatumOd As Date, ByVal DatumDo As Date) As Object
        Dim PST, XST As Integer
        Dim Litru As Decimal
        Dim MyContext = GetContext(False)

        PST = PocatecniStavKm(Auto_Renamed, DatumOd)
        ' Adding 23 hours lets refuels on the last day, up to 23:00, count toward the closing
        ' odometer reading.
        XST = PocatecniStavKm(Auto_Renamed, DatumDo.AddHours(23)) 'Konec dne
        Dim SQL = "SELECT SUM (LITRU) AS CELKEM FROM TANKOVANI WHERE DATUM BETWEEN " & SQLDate(DatumOd) & " and " & SQLDate(DatumDo) & " AND AUTO=" & Auto_Renamed & ";"
        ' Any exception from the litre query is treated as zero litres, which makes the result 0.
        Try
            Litru = MyContext.ExecuteQuery(Of Decimal)(SQL).FirstOrDefault
        Catch ex As Exception
            Litru = 0
        End Try

        If Litru = 0 Then
            Return 0
        Else
            If XST - PST = 0 Then
                Return 0
            Else
                ' Example: 40 litres with PST 10000 and XST 10500 gives 40 / 500 * 100 = 8.00.
                Return Round(Litru / (XST - PST) * 100, 2)
            End If

        End If

    End Function

    ''' <summary>
    ''' Produces an ODBC date escape such as {d '2020-01-31'}. The time part is dropped, so SQL
    ''' comparisons against it use midnight of that day.
    ''' </summary>
    Public Function SQLDate(ByRef Datum As Date) As String
        Return "{d '" & Datum.ToString("yyyy-MM-dd") & "'}"
    End Function

    Public Function StavPokladny(ByVal KeDni As Date, DruhPokladny As String) As Decimal
        If IsNothing(KeDni) Then Return 0
        ' Adds the amounts of positive-column rows up to and including KeDni. Cash-desk types are
        ' matched by name prefix through LIKE, with quotes doubled.
        Dim MySql = "SELECT SUM(CASTKA) AS CELKEM FROM POKLADNA JOIN DRUHPOKLADNY ON POKLADNA.DRUHPOKLADNY = DRUHPOKLADNY.ID WHERE SLOUPEC > 0 AND DATUM <= " & SQLDate(KeDni) & " AND DRUHPOKLADNY.NAZEV LIKE '" & Replace(DruhPokladny, "'", "''") & "%';"
        Dim Uhrazeno = GetContext(False).ExecuteQuery(Of Decimal?)(MySql).FirstOrDefault

        If Uhrazeno Is Nothing Then Return 0 Else Return Uhrazeno.Value
    End Function

    Public Function StavUctu(ByRef KeDni As Date, ByVal Klient As Integer) As Decimal
        If IsNothing(KeDni) Then Return 0
        ' Computes the signed balance: positive columns add and negative columns subtract, with ±3
        ' left out. For example, +500 and -120 give 380.
        Dim mySql As String = "SELECT SUM(CASTKA*CASE WHEN SLOUPEC<0 THEN -1 ELSE 1 END ) AS CELKEM FROM POKLADNA WHERE ABS (SLOUPEC) <> 3 AND STRAVNIK = " & Klient & " AND DATUM <= " & SQLDate(KeDni) & ";"
        Dim stav = GetContext(False).ExecuteQuery(Of Decimal?)(mySql).FirstOrDefault

        If stav Is Nothing Then Return 0 Else Return stav.Value
    End Function

    Function Udaj(ByVal ID As Integer, ByVal JakyUdaj As String, Optional ByVal Tabulka As String = "KLIENT") As String
        If IsDBNull(ID) Then
            Return ""
        Else
            Dim myContext = GetContext(False)
            ' Reads one column of the row with the given id, cast to varchar(max). Column and
            ' table names are bracketed, with any ] doubled. No matching row gives Nothing.
            Dim mySql As String = "SELECT Cast([" & Replace(JakyUdaj, "]", "]]") & "] as varchar(max)) FROM [" & Replace(Tabulka, "]", "]]") & "] where id = " & ID.ToString
            Return myContext.ExecuteQuery(Of String)(mySql).FirstOrDefault
        End If
    End Function

    Private aal As String
    Public Function UserName() As String
        ' The name is cached in aal only when it was parsed from the connection string. The server
        ' lookup runs again on each call.
        If aal = "" Then
            Dim s = myConnection.ConnectionString
            If s.ToLower.Contains("user id=") Then
                ' The index is found in the lowercased copy but used on the original string.
                ' Lowercasing keeps positions here, so ";User ID=abc;" yields "abc" from the text
                ' after the 8-character key.
                Dim a = s.ToLower.IndexOf("user id=")
                Dim b = s.IndexOf(";", a)
                If b < 0 Then b = s.Length
                aal = s.Substring(a + 8, b - a - 8)
                Return aal
            Else
                ' With no user id in the connection string, such as with integrated login, the
                ' server reports the login name instead.
                Return GetContext(False).ExecuteQuery(Of String)("SELECT SUSER_SNAME() as xUser").FirstOrDefault
            End If
        Else
            Return aal
        End If
    End Function

    Public Sub AktualizujCetnostPSC()
        GetContext(False).ExecuteCommand("spAktualizujCetnostPSC")
    End Sub

    Public Sub Center(ByRef Okno As Form)
        ' Centres the form within frmStart's client area. The division gives a Double, which is
        ' implicitly rounded to Integer on assignment.
        Okno.Left = (frmStart.ClientRectangle.Width - Okno.Width) / 2
        Okno.Top = (frmStart.ClientRectangle.Height - Okno.Height) / 2
    End Sub

    Public Sub CenterUp(ByRef Okno As Form)
        ' Centres the form horizontally against its top edge. Any exception while positioning it
        ' is ignored.
        Try
            Okno.Left = (frmStart.ClientRectangle.Width - Okno.Width) / 2
            Okno.Top = 0
        Catch ex As Exception

        End Try

    End Sub

    Public Function IsExcel() As Boolean
        Try
            ' Success in creating the COM object by its ProgID is taken to mean Excel is
            ' installed. The created instance is not kept.
            CreateObject("Excel.Application")
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

#End Region

End Module
