Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports System.IO

Partial Public Module mod9
    ''' <summary>
    ''' Vrací hlavní verzi OS. Například pro Windows 7 (6.1) vrací 6, pro Vista (6.0) vrací také 6.
    ''' </summary>
    ''' <returns></returns>
    Public Function ZiskejVerziOS() As Integer
        Try
            ' Získání informací o verzi Windows pomocí WMI
            Dim query As String = "SELECT * FROM Win32_OperatingSystem"
            Dim searcher As New System.Management.ManagementObjectSearcher(query)
            Dim match = System.Text.RegularExpressions.Regex.Match(searcher.Get().Cast(Of System.Management.ManagementObject)().FirstOrDefault().Properties("Version").Value.ToString(), "^\d+")

            Dim parseSuccess As Integer
            If match.Success AndAlso Integer.TryParse(match.Value, parseSuccess) Then
                Return parseSuccess
            End If
        Catch ex As Exception
            ' Chyba při získávání informací o verzi Windows
        End Try

        ' Pokud se nepodaří zjistit verzi, vrátí velmi velké číslo
        Return Integer.MaxValue
    End Function

    Public Function ZiskejUzivatelskaData() As String
        Dim pocitac, uzivatel As String
        Try
            pocitac = Left(Environment.MachineName, 30) ' Název počítače
        Catch ex As InvalidOperationException
            pocitac = ""
        End Try

        uzivatel = Left(Environment.UserName, 20) ' Jméno přihlášeného uživatele

        Return $"{uzivatel}@{pocitac}"
    End Function

    Public Function SQLServerVersion(myContext As DDataContext) As Integer
        Return myContext.ExecuteQuery(Of Integer)("SELECT CAST(LEFT(CAST(SERVERPROPERTY('ProductVersion') AS nvarchar(max)),CHARINDEX('.',CAST(SERVERPROPERTY('ProductVersion') AS nvarchar(max))) - 1) AS INTEGER)").First()
    End Function

    Public Function ZkusSePripojit(servername As String, dbname As String, dbFriendlyName As String, username As String, password As String, Optional UseTrustedMethod As Boolean = False) As Boolean
        Dim MyCon As String
        If UseTrustedMethod Then
            MyCon = "Connect Timeout=10;Data Source=" & servername & ";Initial Catalog='" & dbname & "';Integrated Security=True;"
        Else
            MyCon = "Connect Timeout=10;Data Source=" & servername & ";Initial Catalog='" & dbname & "';Persist Security Info=True;User ID=" & Trim(username) & ";Password=" & password & ";"
        End If

        If myConnection IsNot Nothing Then myConnection.Close()
        myConnection = New SqlConnection(MyCon)
        Try
            myConnection.Open()
        Catch ex As Exception
            Dim frmh As New frmLogonHelp(ex.Message)
            frmh.ShowDialog()
            Return False
        End Try
        GlobalServerName = servername
        GlobaldbName = dbname
        GlobalDbFriendlyName = dbFriendlyName
        GlobalUserName = Trim(username)
        Try
            Dim myContext As DDataContext = GetContext(True)
            myContext.CommandTimeout = 240
            If Not myContext.DatabaseExists Then
                Return modul.Attach(MyCon)
            End If

            ' Otestuje se, zda je uzivatel pouzil, v pripade ze ano, upozorni se a nabidne se mu prechod do formu ZMENY HESLA
            If Not IsIDE() And JeHesloVychozi(username, password) Then
                If DotazovaciHlaseni("Používáte výchozí heslo. To je nebezpečné. Chcete heslo změnit nyní?") = MsgBoxResult.Yes Then
                    Dim frm As New frmNoveHeslo
                    frm.ShowDialog()
                End If
            End If

            'Kontrola, zda ma uzivatel pravo do desktopu, pokud ne, tak se ohlasi chyba a ukonci se funkce s False, prihlasovaci okno se hned zavre
            If Not JePravoDesktop(myContext, username) Then
                modul.ChyboveHlaseni("Uživatel '{0}' nemá povolen přístup do desktopové aplikace Pečovatelská služba. Proto vám nebude umožněno přihlášení.{1} Kontaktujte člověka, který má ve Vaší firmě na starosti přidělování Oprávnění aplikace Pečovatelská služba a požádejte jej, aby Vám toto oprávnění přidělil.", username, vbCrLf)
                Return False
            End If


            Return True
        Catch ex As Exception
            Dim frmh As New frmLogonHelp(ex.Message)
            frmh.ShowDialog()
            Return False
        End Try

    End Function

    Private Function JePravoDesktop(DB As DDataContext, username As String) As Boolean
        'Tohle se zrealizuje ne u vsech uzivatelu, ale musi se to udelat u uzivatele 'Pecovatelska sluzba', jinak se s tim nelze prihlasit!!!
        Try
            If username = "Pecovatelska sluzba" Or username = "sa" Then Return True

            'Pokud je uzivatel autorizovan pro databazi a je to uzivatel, ktery je prihlasen do Wordu, pak zjistim zda se muze prihlasit do desktopu

            Dim sqlStr As String = "SELECT CAST(IS_SRVROLEMEMBER('sysadmin') AS BIT)"
            Dim JeSysAdmin As Boolean? = DB.ExecuteQuery(Of Boolean?)(sqlStr).FirstOrDefault
            'Pokud uzivatel nema prava na urovni DB, pak zde nevratim chybu, ale predpokladam, ze ma povolen DESKTOP = True. 
            'Stejne bude serverovou aplikaci SvetoveSestavy odmitnut a tak to bude i bez logovani
            If Not JeSysAdmin.HasValue Then Return True
            If JeSysAdmin.Value Then Return True

            'Kontrola, zda uzivatel ma povoleno prihlaseni do desktopovych aplikaci. Staci jedna aplikace?
            Return (From pr In DB.OBEDies Where pr.NAZEV = username Select pr.DESKTOP).SingleOrDefault()

        Catch ex As Exception
            'Budu predpokladat, ze pokud se vyskytne chyba, pak se prihlasi
            If IsIDE() Or IsDEbug() Then
                ChyboveHlaseni(ex.Message)
            End If
            'Predpokladam , ze uzivatel muze pokracovat. Pokud ne, uvidim to na dalsich obrazovkach a o LOGGING ani o bezpecnost nepridu:-)
            Return True
        End Try
    End Function

    Private Function JeHesloVychozi(username As String, password As String) As Boolean
        If username = "Pecovatelska sluzba" And password = "ps" Then
            Return True
        End If
        Return False
    End Function

    Public Sub StartBackupService()
        Try
            Dim sc = New System.ServiceProcess.ServiceController("PZSUBackup")
            If sc.Status.Equals(ServiceProcess.ServiceControllerStatus.Stopped) Or sc.Status.Equals(ServiceProcess.ServiceControllerStatus.StopPending) Then
                sc.Start()
            End If
        Catch ex As Exception
            ' V případě chyby nic neděláme, program dál normálně poběží
        End Try
    End Sub


    Enum PredpisyAUhradyAgendaEnum
        OBEDY
        Ukony
        UKONY_A_OBEDY
        Objednavky
        Bankovnictvi
        Pokladna
    End Enum

    Public Enum UzivatelPrava
        VOID
        READ_ONLY
        READ_WRITE
        NON_VISIBLE
    End Enum
    Public Enum ZaokrouhleniEnum
        NEZAOKROUHLOVAT
        ZAPOCATE_PETIMINUTY
        ZAPOCATE_DESETIMINUTY
        ZAPOCATE_CTVRTHODINY
        ZAPOCATE_MINUTY
    End Enum

    Public Class SIPOHelper
        Public Property MESICROK As String
        Public Property SIPO As Decimal
        Public Property BUDEPLATIT As Integer
        Public Property PRAJM As String
    End Class


    'Vraci prvek [0] jako list sloupcu. Pokud je Nothing, pak ze se zatim nenastavuje
    'Vraci prvek [1] jako Filtr
    Public Function LoadDBConfigGridyPopupForm(myUzivatel As String, myAgenda As TypAgendy) As Object()
        Dim arr(2) As Object
        'Deserializace dat pro jakoukoliv grid
        Dim reader As System.IO.StringReader
        Dim tmp As New XmlSerializer(GetType(Byte()))
        Dim druhAgendyString As String = System.Enum.GetName(GetType(TypAgendy), myAgenda)
        If myUzivatel Is Nothing Then Return Nothing

        Dim myRadek = GetAnotherContext.SpReadUserGridConfigPopup(myUzivatel, druhAgendyString).FirstOrDefault            'Spolecne pro vsechny typy tabulek vyjmenovane v tomto modulu

        Try

            reader = New IO.StringReader(myRadek.DATA)
            arr(0) = CType(tmp.Deserialize(reader), Byte())
            reader.Close()
        Catch ex As Exception
            arr(0) = Nothing
            arr(1) = ""
            Return arr
        End Try

        arr(1) = myRadek.FILTR

        Return arr
    End Function

    Public Sub SaveDBConfigGridyPopupForm(myContext As DDataContext, myUzivatel As String, myAgenda As TypAgendy, Data As Byte(), filtr As String)
        If myUzivatel Is Nothing Then Exit Sub
        If Data Is Nothing Then Exit Sub 'Nelze provest, data v gridu se nejeví nastavena

        'Serializace dat pro gridu
        Dim druhAgendyString As String = System.Enum.GetName(GetType(TypAgendy), myAgenda)
        Dim tmp As New XmlSerializer(Data.GetType)
        Dim writer As New System.IO.StringWriter()
        tmp.Serialize(writer, Data)
        writer.Close()
        Dim xfiltr As String = Left(filtr, 256)
        GetAnotherContext.SpWriteUserGridConfigPopup(myUzivatel, druhAgendyString, writer.ToString, xfiltr)
    End Sub


End Module
