' Changes the SQL Server login password of the user in Uzivatel, which callers set before the form
' loads since Load puts it in the title. OK validates both entries with VseOK, runs ALTER LOGIN
' through the context from Load, reports success, logs the change and closes the form.
Option Strict Off
Option Explicit On
Friend Class frmNoveHesloCizimu
	Inherits System.Windows.Forms.Form
	
    Private myContext As DDataContext = Nothing
    Public Uzivatel As String
    Public Function VseOK() As Boolean
        ' Mismatch is checked first, so only matching entries reach the length test, where 3
        ' characters fail.
        If txtNove1.Text <> txtNove2.Text Then
            ChyboveHlaseni("Nové heslo a jeho potvrzení se liší. Opravte to.")
            VseOK = False
        ElseIf txtNove1.Text.Length < 4 Then
            ChyboveHlaseni("Nové heslo by mělo mít minimálně 4 znaky. Opravte to.")
            VseOK = False
        Else
            VseOK = True
        End If

    End Function

    Private Sub frmNoveHeslo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        myContext = GetContext(False)
        Center(Me)
        Me.Text = Me.Text & " uživatele " & Uzivatel

    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click

        If VseOK() = False Then Exit Sub

        Try
            ' Doubling ] inside the bracketed name and ' inside the literal keeps the input inside
            ' its delimiters, so password O'k is sent as 'O''k'.
            Dim Prikaz = String.Format("ALTER LOGIN [{0}] WITH PASSWORD = '{1}'", Replace(Uzivatel, "]", "]]"), txtNove1.Text.Replace("'", "''"))
            ExecuteActionCommand(myContext, Prikaz, False)

            If Err.Number Then
                ChyboveHlaseni("Nepodařilo se změnit heslo. Operace vrátila chybu č. " & Err.Number & ", '" & Err.Description & "'.")
                Exit Sub
            End If

            InformacniHlaseni(String.Format("Heslo uživatele {0} bylo úspěšně změněno.", Uzivatel))

            VytvorLogManualne(myContext, "UZIVATEL", System.Data.Linq.ChangeAction.Update, String.Format("Změna hesla uživatele - {0}", Uzivatel), 0)

        Catch ex As Exception

        End Try

        Me.Close()

    End Sub

    Private Sub cmdZrusit_Click(sender As Object, e As EventArgs) Handles cmdZrusit.Click

        Me.Close()

    End Sub

    Private Sub cmdNapoveda_Click(sender As Object, e As EventArgs) Handles cmdNapoveda.Click
        Napoveda("Zmena_hesla_uzivatele")
    End Sub
End Class
