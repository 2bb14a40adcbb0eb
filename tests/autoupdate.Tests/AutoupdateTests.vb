Imports Xunit

''' <summary>
''' Both calls get the same second argument, so the round trip depends on SaveMisc and LoadMisc
''' being given the same key text.
''' </summary>
Public Class MiscCipherTests

    <Fact>
    Public Sub SaveMiscThenLoadMiscGivesBackThePassword()
        Dim cipher As String = autoupdate.modul.SaveMisc("tajné heslo", "My.Settings.Password")
        ' Checking inequality proves SaveMisc really changes the text; the round trip alone would
        ' also pass if it returned its input unchanged.
        Assert.NotEqual("tajné heslo", cipher)
        Assert.Equal("tajné heslo", autoupdate.modul.LoadMisc(cipher, "My.Settings.Password"))
    End Sub

    <Fact>
    Public Sub LoadMiscAnswersAnErrorTextForPlainText()
        ' LoadMisc does not throw on text that is no cipher. It answers a non-empty string other
        ' than its input, so a caller cannot tell failure from success by an exception or an empty
        ' result.
        Dim answer As String = autoupdate.modul.LoadMisc("not a cipher!", "My.Settings.Password")
        Assert.NotEqual("not a cipher!", answer)
        Assert.False(String.IsNullOrEmpty(answer))
    End Sub

End Class

<Collection("My.Settings")>
Public Class Form1StatusTests

    <Fact>
    Public Sub WithoutUserNameTheFormAsksForNameAndPassword()
        ' Clearing the user name and login flag puts Form1 in its first-login state. Show runs the
        ' form's start-up handling before the labels are read.
        autoupdate.My.MySettings.Default.username = ""
        autoupdate.My.MySettings.Default.successfulLogin = False
        Using f As New autoupdate.Form1
            f.Show()
            Assert.Equal("Vyplňte své jméno a heslo, prosím", f.lblSupport.Text)
            Assert.Equal("Přihlásit", f.cmdDo.Text)
            Assert.True(f.txtUserName.Visible)
            Assert.True(f.txtPassword.Visible)
        End Using
    End Sub

End Class
