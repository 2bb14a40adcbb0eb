''' <summary>
''' Help dialog for a failed database logon. The constructor keeps the error text it is given, fills
''' a wrapping HTML-formatted label with common causes and fixes, and adds tooltips to three
''' buttons. The buttons then close the form, show the kept error text, or start a remote-support
''' program from the application folder.
''' </summary>
Public Class frmLogonHelp
    ''' <summary>
    ''' Set once in the constructor and read only when the error button is clicked, so the raw
    ''' message stays hidden unless the user asks for it.
    ''' </summary>
    Private chyboveHlaseni As String
    Public Sub New(chyboveHlaseni As String)
        Me.chyboveHlaseni = chyboveHlaseni

        ' This call is required by the designer.
        InitializeComponent()

        lblNapis.Text = "Aplikace hlásí chybu při přihlášení do databáze, a proto nemůže být spuštěna." &
            "<br>Nejčastější důvody, proč nejde aplikace spustit:" &
            "<br><b>1. Špatně vyplněné přihlašovací jméno.</b>" &
            "<br><b><color=38, 137, 249>Řešení:</color></b> Vyplnit správné přihlašovací jméno." &
            "<br><b>2. Špatně zadané heslo.</b>" &
            "<br><b><color=38, 137, 249>Řešení:</color></b> Vyplnit správné heslo. Pozor na velká písmena a na klávesy CapsLock a NumLock." &
            "<br><b>3. Chyba v síti nebo nefunkční internet.</b>" &
            "<br><b><color=38, 137, 249>Řešení:</color></b> Kontaktujte vašeho IT specialistu popř. poskytovatele internetu." &
            "<br><b>4. Neznámá chyba.</b>" &
            "<br><b><color=38, 137, 249>Řešení:</color></b> Kontaktujte podporu programu. Viz tlačítko 'Spustit podporu'."
        ' Without this, the br, b and color tags in the text above would show up literally instead
        ' of being rendered.
        lblNapis.AllowHtmlString = True
        lblNapis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        lblNapis.Appearance.Options.UseTextOptions = True
        ' The label grows in height only, so the wrapped lines stay inside its fixed width.
        lblNapis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical ' Adjust label height vertically

        modDevExpress.PridejSuperToolTip(btnKonec, btnKonec.Image, btnKonec.Text, "Ukončí aplikaci.", "", 15000)
        modDevExpress.PridejSuperToolTip(btnChyba, btnChyba.Image, btnChyba.Text, "Zobrazí chybové hlášení.",
                                         "Pouze pro zkušené uživatele nebo správce IT.", 15000)
        modDevExpress.PridejSuperToolTip(btnPodpora, btnPodpora.Image, btnPodpora.Text, "Spustí program pro vzdálenou pomoc.", "",
                                         15000)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnKonec.Click
        Close()
    End Sub

    Private Sub btnChyba_Click(sender As Object, e As EventArgs) Handles btnChyba.Click
        InformacniHlaseni(chyboveHlaseni)
    End Sub

    Private Sub btnPodpora_Click(sender As Object, e As EventArgs) Handles btnPodpora.Click
        'zde se pouští podpora2024
        Process.Start(My.Application.Info.DirectoryPath & "\podpora2024.exe")
    End Sub
End Class
