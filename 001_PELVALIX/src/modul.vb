' Shared helpers for the whole program: version and title strings, colour settings, message boxes
' and a few database and birth-number routines. The version strings all end in "cloud" or
' "desktop" from CloudText, and every message box uses AplikaceVerze as its caption. The database
' helpers take a DDataContext or a connection string from the caller and hold no connection of
' their own. Birth-number input is cleaned the same way in both birth-number routines: slashes,
' spaces and dots are removed before the length is checked.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Module modul
    Public ProgramStartedAt As Date

#Region "konstanty"
    Public Const PS = "Pečovatelská služba Eltator edition"
    Public Const PRIJEM As Int16 = 1
    Public Const VYDEJ As Int16 = -1
    Public Const EmailVychoziText = "Posíláme Vám vyúčtování péče za měsíc mmmm/yyyy."
#End Region

    Public PracujeVDebugModu As Boolean = False
    Public Message As MsgBoxResult 'slouží pro ukládání výsledku volby uživatele. nahrazuje dialogové okno v design modu.

#Region "Sestavy"
    Public SestavaDD As New SestavyDD
    Public ReportDD, ReportDDSub As Object
#End Region

#Region "Verze"
    ReadOnly Property AplikaceVerze As String
        Get
            ' The result looks like "Eltator edition 3.2 - desktop", built from the assembly's
            ' major and minor version numbers.
            Return $"Eltator edition {My.Application.Info.Version.Major}.{My.Application.Info.Version.Minor} - {CloudText()}"
        End Get
    End Property

    ''' <summary>
    ''' Takhle je to jenom pro nekonzistenci zápisu v jednotlivých reportech
    ''' </summary>
    ReadOnly Property VerzeProgramuVZapatiSestav As String
        Get
            With My.Application.Info.Version
                Return $"Pečovatelská služba {.Major}.{.Minor}-{CloudText()}"
            End With
        End Get
    End Property

    ReadOnly Property TitulekAplikace As String
        Get
            ' Unlike the other two version strings, the window title also names the database
            ' currently in use, read from modStart.GlobalDbFriendlyName.
            Return $"{PS} {My.Application.Info.Version.Major}.{My.Application.Info.Version.Minor} (databáze: {modStart.GlobalDbFriendlyName}) - {CloudText()}"
        End Get
    End Property

    Private Function CloudText() As String
        If Cloud.IsCloud() Then
            Return "cloud"
        Else
            Return "desktop"
        End If
    End Function
#End Region

#Region "anonymizace a další setupy"
    Public AnonymBackcolor As Color = Color.DarkGray
    Public PseudoAnonymBackcolor As Color = Color.SteelBlue
    Public AnonymForecolor As Color = Color.WhiteSmoke
    Public KontaktInformovatBackcolor As Color = Color.LightGreen
    Public KontaktInformovatOmezeneBackcolor As Color = Color.Gold
#End Region

#Region "formulář Hlavní okno"
    Public ZaznamDulezitost5Color As Color = Color.FromArgb(red:=255, green:=209, blue:=209)
    Public ZaznamDulezitost4Color As Color = Color.FromArgb(red:=255, green:=236, blue:=209)
    Public ZaznamDulezitost3Color As Color = Color.FromArgb(red:=209, green:=236, blue:=255)
    Public ZaznamDulezitost2Color As Color = Color.FromArgb(red:=209, green:=246, blue:=209)
#End Region

    Public dashboardTlacitkoOkraj As Color = Color.Black
    Public dashboardTlacitkoOkrajAktivni As Color = Color.DodgerBlue

    ''' <summary>
    ''' Při startu je aplikace pokusně připojena k databázi stejného názvu. Pokud přidáme
    ''' na server jinou databázi (pokusy, instalační zkouška), je prostě vybrána z nabídky formuláře
    ''' jako jiná. Potom už je neměnná až do restartu této aplikace.
    ''' </summary>
    Public Function Attach(ConnectionString As String) As Boolean
        Dim command As String
        command = "sp_attach_db @dbname = @dbname, @filename1 = @filename1, @filename2 = @filename2"
        Try
            ' This removes the catalog clause so the connection opens at the server's default
            ' database before the attach. The clause is removed only when it appears exactly as
            ' Initial Catalog='name'; with quotes and a trailing semicolon; any other form leaves
            ' the string unchanged.
            ConnectionString = ConnectionString.Replace($"Initial Catalog='{GlobaldbName}';", "")
            Using Spojeni As New SqlConnection(ConnectionString)
            Spojeni.Open()

            Dim Prikaz As New SqlCommand(command, Spojeni)
            Prikaz.Parameters.AddWithValue("@dbname", modStart.GlobaldbName)
            ' The data file and log file paths are both built from GlobaldbName, so the files on
            ' the server must be named after the database.
            Prikaz.Parameters.AddWithValue("@filename1", "C:\Program Files\Microsoft SQL Server\MSSQL\Data\" & modStart.GlobaldbName & ".mdf")
            Prikaz.Parameters.AddWithValue("@filename2", "C:\Program Files\Microsoft SQL Server\MSSQL\Data\" & modStart.GlobaldbName & "_log.LDF")
            Prikaz.ExecuteNonQuery()
            Spojeni.Close()
            End Using
            Return True
        Catch ex As Exception
            ' On any failure the server's error text is shown and False is returned, so callers
            ' only need the Boolean.
            ChyboveHlaseni($"Nepodařilo se připojit k databázi. Server vrátil chybu '{ex.Message}'")
            Return False
        End Try
    End Function

#Region "MsgBox"
    ''' <summary>
    ''' Standardní Msgbox, obsahuje název aplikace a verzi programu
    ''' </summary>
    ''' <param name="zprava">Text zprávy</param>
    Public Sub ChyboveHlaseni(zprava As String)
        ' A call with a single string resolves to this overload rather than the ParamArray one, so
        ' text containing braces, such as a server error message, is shown exactly as given.
        MsgBox(zprava, vbCritical, AplikaceVerze)
    End Sub

    Public Sub ChyboveHlaseni(zprava As String, ParamArray format() As Object)
        ' The message is passed through String.Format, so {0}, {1} and so on are replaced by the
        ' extra arguments.
        MsgBox(String.Format(zprava, format), vbCritical, AplikaceVerze)
    End Sub

    ''' <summary>
    ''' verze s ikonou informace místo ?
    ''' </summary>
    ''' <param name="zprava">Text zprávy</param>
    Public Sub InformacniHlaseni(zprava As String)
        MsgBox(zprava, vbInformation, AplikaceVerze)
    End Sub

    Public Sub InformacniHlaseni(zprava As String, ParamArray format() As Object)
        MsgBox(String.Format(zprava, format), vbInformation, AplikaceVerze)
    End Sub

    Public Sub VystrazneHlaseni(zprava As String)
        MsgBox(zprava, vbExclamation, AplikaceVerze)
    End Sub
#End Region

    ''' <summary>
    ''' Přidělí nové číslo kontraktu oddílu
    ''' </summary>
    ''' <param name="myContext">datový kontext</param>
    ''' <param name="okrsek">číslo oddílu, pro nějž se číslo přiděluje</param>
    ''' <returns>nové číslo kontraktu</returns>
    Public Function CisloKlienta(myContext As DDataContext, ByRef okrsek As Integer) As Integer?
        Try
            Dim Cislo As Integer?
            ' The number is whatever SpDalsiCisloKlienta leaves in Cislo. Any exception from the
            ' call gives Nothing instead of an error dialog.
            myContext.SpDalsiCisloKlienta(okrsek, Cislo)
            Return Cislo
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function CisloSmlouvy(ByRef RSablona As Integer) As Integer
        Dim Vysledek = Udaj(RSablona, "CISLO", "RSABLONA")
        ' A DBNull result from Udaj becomes 1.
        If IsDBNull(Vysledek) Then
            Vysledek = 1
        End If
        Return CInt(Vysledek)
    End Function

    Public Function DatumZRodnehoCislaBezMezer(ByRef Rodne As String) As Date?
        Dim Digits As String, Rok, Mesic, Den As Integer, Datum As Date

        Digits = Replace(Rodne, "/", "")
        Digits = Replace(Digits, " ", "")
        Digits = Replace(Digits, ".", "")

        ' Only 9 or 10 digits are accepted once the separators are removed; anything else gives
        ' Nothing.
        If Len(Digits) < 9 Or Len(Digits) > 10 Then
            Return Nothing
        Else
            Try
            Rok = CInt(Left(Digits, 2))
            Mesic = CInt(Mid(Digits, 3, 2))
            ' A month above 12 is reduced by 50, so 62 becomes 12.
            If Mesic > 12 Then Mesic -= 50
            Den = CInt(Mid(Digits, 5, 2))

                ' Nine digits always mean 1900 plus the year digits. With ten digits, years below
                ' 54 mean 2000 and above. For example, "8062151234" gives 15 December 1980, and
                ' "456215123" gives 15 December 1945.
                Datum = DateSerial(CInt(IIf(Len(Digits) = 9, 1900 + Rok, IIf(Rok < 54, 2000 + Rok, 1900 + Rok))), Mesic, Den)
                ' DateSerial rolls invalid parts forward, so 30 February becomes 1 March.
                ' Comparing the month and day with the parsed values rejects such dates, including
                ' months left outside 1 to 12.
                If Err.Number = 0 AndAlso Datum.Month = Mesic AndAlso Datum.Day = Den Then
                    Return Datum
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Return Nothing
            End Try
        End If
    End Function

    Public Function DBVerze(myContext As DDataContext) As Int16?
        ' Returns the highest verze in versiontracking4, or Nothing if the table has no rows.
        Return myContext.ExecuteQuery(Of Int16?)("select top 1 verze from versiontracking4 order by verze desc").FirstOrDefault
    End Function

    Public Function ExecuteActionCommand(myContext As DDataContext, SQL As String, Optional IgnoreErrors As Boolean = False) As Boolean
        Try
            myContext.ExecuteCommand(SQL)
            If Err.Number <> 0 Then
                If IgnoreErrors = False Then
                    ChyboveHlaseni("Nelze provést [" & SQL & "]. Při pokusu o změnu dat došlo k chybě č. " & Err.Number & ", '" & Err.Description & "'")
                End If
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            ' Exceptions are caught here too. With IgnoreErrors set, the message is suppressed but
            ' the result is still False, so callers can test the return value quietly.
            If IgnoreErrors = False Then
                ChyboveHlaseni("Nelze provést [" & SQL & "]. Při pokusu o změnu dat došlo k chybě č. " & Err.Number & ", '" & Err.Description & "'")
            End If
            Return False
        End Try
    End Function

    Public Function FileExists(FileFullPath As String) As Boolean
        ' FileInfo.Exists is False for a directory path as well as for a missing file.
        Return New FileInfo(FileFullPath).Exists
    End Function

    ''' <summary>
    ''' Rodné číslo v tomto tvaru mění na '54 11 19/2552'
    ''' </summary>
    ''' <param name="Rodne">RČ zadáno uživatelem</param>
    ''' <returns></returns>
    Public Function FormatujRodne(ByRef Rodne As String) As String
        Dim Digits, Rok, Mesic, Den, Kontrola As String
        'cifry rodného čísla (prostě poodstraňuju všechno, kromě číselných znaků)
        Digits = Replace(Rodne, "/", "")
        Digits = Replace(Digits, " ", "")
        Digits = Replace(Digits, ".", "")

        If Len(Digits) < 9 Or Len(Digits) > 10 Then
            'když to nemá ani přiměřenou délku, s tím se spokojit nedá
            Return Rodne
        Else
            Rok = Left(Digits, 2)
            Mesic = Mid(Digits, 3, 2)
            Den = Mid(Digits, 5, 2)
            Kontrola = Mid(Digits, 7, 4)
            ' A nine-digit number has only three trailing digits, so a dot is appended. For
            ' example, "456215123" becomes "45 62 15/123.".
            If Len(Kontrola) = 3 Then Kontrola &= "."
            ' The month is kept as typed, including any +50, so only the spacing changes. Input of
            ' the wrong length is returned unchanged rather than as Nothing.
            Return Rok & " " & Mesic & " " & Den & "/" & Kontrola
        End If
    End Function

End Module
