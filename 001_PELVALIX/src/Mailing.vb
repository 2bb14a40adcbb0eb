' Opens pre-filled email drafts for a list of recipients, either in Outlook through late-bound COM
' automation or in Thunderbird by launching it with a -compose argument; the user setting
' MailyOutlook decides which. The constructor resolves and checks the Thunderbird path once.
' PosliMail validates each address and routes it to the chosen client, collecting blank and
' malformed addresses into two lists instead of failing. PosliMaily runs the batch, and VyhodChyby
' then reports each list in one message. NahradText prepares the body by substituting date tokens.
Imports System.IO
Imports System.Net.Mail

Public Class Mailing

    Private myUserSettings As clsKonfiguraceUser = Nothing

    ''' <summary>
    ''' Hold the names of recipients with no address and the addresses that failed parsing; both
    ''' lists grow across calls on this instance and are reported by VyhodChyby.
    ''' </summary>
    Protected chybejiciAdresy As List(Of String)
    Protected nevalidniAdresy As List(Of String)

    Private objOutlookApp As Object
    Private Const thunderbirdExeDefault As String = "C:\Program Files\Mozilla Thunderbird\thunderbird.exe"
    Private thunderbirdExe As String

    Public Sub New()
        myUserSettings = clsKonfiguraceUser.GetSingleton
        chybejiciAdresy = New List(Of String)
        nevalidniAdresy = New List(Of String)
        If Not myUserSettings.MailyOutlook Then
            If String.IsNullOrWhiteSpace(myUserSettings.ThunderbirdExe) Then
                thunderbirdExe = thunderbirdExeDefault
            Else
                thunderbirdExe = myUserSettings.ThunderbirdExe
            End If

            ' A missing or implausible path is reported once here and blanked, which makes
            ' VytvorMailThunderbird silently do nothing for every later message.
            If Not File.Exists(thunderbirdExe) Then
                ChyboveHlaseni("Nebyla nalezena aplikace ThunderBird. Nainstalujte aplikaci ThunderBird na svůj počítač nebo zkontrolujte Nastavení / Možnosti / Kancelářský balík.")
                thunderbirdExe = ""
            End If

            ' The executable-name check is case-insensitive, so a path ending in THUNDERBIRD.EXE
            ' is accepted.
            If Not String.IsNullOrWhiteSpace(thunderbirdExe) And Not thunderbirdExe.Contains("thunderbird.exe", StringComparison.OrdinalIgnoreCase) Then
                ChyboveHlaseni("Cesta k aplikaci ThunderBird, zdá se, není správná. Zkontrolujte Nastavení / Možnosti / Kancelářský balík.")
                thunderbirdExe = ""
            End If

        End If
    End Sub

    Public Sub PosliMail(jmeno As String, komu As String, predmet As String, text As String, priloha As String)
        If String.IsNullOrWhiteSpace(komu) Then
            chybejiciAdresy.Add(jmeno)
            Exit Sub
        End If

        Dim isValid As Boolean = True
        Try
            ' Only a FormatException from the MailAddress constructor marks an address invalid;
            ' the constructed object is discarded.
            Dim testAddress = New MailAddress(komu)
            ' email validní
        Catch ex As FormatException
            isValid = False
        End Try

        If Not isValid Then
            nevalidniAdresy.Add(komu)
            Exit Sub
        End If

        If myUserSettings.MailyOutlook Then
            VytvorMailOutlook(jmeno, komu, predmet, text, priloha)
        Else
            VytvorMailThunderbird(jmeno, komu, predmet, text, priloha)
        End If
    End Sub

    Public Function NahradText(konfigurace As clsKonfigurace, datum As DateTime) As String
        Dim text As String = konfigurace.emailtext
        If String.IsNullOrWhiteSpace(text) Then Return ""

        ' Longer tokens are replaced first, because replacing "yy" before "yyyy" would turn "yyyy"
        ' into two two-digit years. Matching is case-sensitive, so "YYYY" is left alone, and
        ' "mmmm" becomes the full month name in the current culture.
        text = Replace(text, "yyyy", datum.ToString("yyyy"))
        text = Replace(text, "yy", datum.ToString("yy"))
        text = Replace(text, "mmmm", datum.ToString("MMMM"))
        text = Replace(text, "mm", datum.ToString("MM"))
        text = text.Replace(vbLf, Environment.NewLine) ' ThunderBird ignoruje "vbLf" (<cr>)
        Return text
    End Function

    Private Sub VytvorMailOutlook(jmeno As String, komu As String, predmet As String, text As String, priloha As String)
        objOutlookApp = CreateObject("Outlook.Application")
        If Not objOutlookApp Is Nothing Then
            Dim objOutlookMsg As Object = Nothing
            objOutlookMsg = objOutlookApp.CreateItem(0) ' 0 - olMailItem
            objOutlookMsg.Recipients.Add(komu)
            objOutlookMsg.Subject = predmet
            objOutlookMsg.Body = text
            If Not String.IsNullOrWhiteSpace(priloha) Then
                objOutlookMsg.Attachments.Add(priloha)
            End If
            objOutlookMsg.Unread = True

            ' Display opens the draft for the user to review and send; nothing is sent
            ' automatically.
            objOutlookMsg.Display()
        End If

    End Sub

    Private Sub VytvorMailThunderbird(jmeno As String, komu As String, predmet As String, text As String, priloha As String)
        If thunderbirdExe = "" Then Exit Sub

        ' Thunderbird's -compose option takes comma-separated key='value' pairs, and format='html'
        ' is why the body is HTML-encoded below.
        Dim parametry As String = " -compose "
        parametry &= String.Format("to='{0}'", komu)

        ' pomlčka  je ve jménu agenta a msie  jako  ‘-‘  ta pomlčka  „se jí“ i 2 dash ve Win (–)  
        ' stejně jsem to neřešil a Word zpomlčky  dělal  tu „reálnou“. 
        Dim th_predmet As String = Replace(predmet, "-", Chr(150))
        parametry &= String.Format(",subject='{0}'", th_predmet)
        ' HtmlEncode escapes markup and quotes in the body, and hyphens become the &#45; entity.
        Dim th_text As String = Replace(System.Web.HttpUtility.HtmlEncode(text), "-", "&#45;")
        parametry &= String.Format(",format='html',body='{0}'", th_text)
        If Not String.IsNullOrWhiteSpace(priloha) Then
            parametry &= String.Format(",attachment=""{0}""", priloha)
        End If

        ' Launches Thunderbird with the composed argument string, so the message appears as a
        ' compose window.
        System.Diagnostics.Process.Start(thunderbirdExe, parametry)
    End Sub


    Public Sub PosliMaily(posta As List(Of JmenoKomuPriloha), ByVal predmet As String, ByVal text As String)
        For Each p In posta
            PosliMail(p.JMENO, p.KOMU, predmet, text, p.PRILOHA)
        Next
        ' Errors are reported once after the whole batch, so a blank or malformed address does not
        ' stop the remaining recipients.
        VyhodChyby()
    End Sub

    ''' <summary>
    ''' vyhodí chyby o neobsazených nebo neplatných adresách
    ''' </summary>
    Protected Sub VyhodChyby()
        If chybejiciAdresy.Count > 0 Then
            Dim myJmena As String = String.Join(", ", chybejiciAdresy)
            ChyboveHlaseni("Následující příjemci nemají vyplněné emailové adresy: {0}.", myJmena)
        End If

        If nevalidniAdresy.Count > 0 Then
            Dim myJmena As String = String.Join(", ", nevalidniAdresy)
            ChyboveHlaseni("Následující emailové adresy nejsou platné: {0}.", myJmena)
        End If
    End Sub


End Class
