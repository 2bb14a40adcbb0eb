' Runs a password-change dialog for the user name read with LoadFromRegistry. On load it opens a
' data context and appends that user name to the title. Confirming checks that both new-password
' boxes match, then runs sp_password on that context, logs the change and ends the program.
' Cancelling just closes the form.
Option Compare Binary
Option Explicit On

Imports System.Data.Linq

Friend Class frmNoveHeslo
	Inherits System.Windows.Forms.Form
	Private IsInitializing As Boolean = True
	Private myContext As DDataContext = Nothing
	Public Zruseno As Boolean

	Public Function VseOK() As Boolean
		' Under Option Compare Binary the comparison is case-sensitive, so "Abc" and "abc" count
		' as different.
		If txtNove1.Text <> txtNove2.Text Then
			ChyboveHlaseni("Nové heslo a jeho potvrzení se liší. Opravte to.")
			Return False
		Else
			Return True
		End If
	End Function

	Private Sub frmNoveHeslo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		myContext = GetContext(False)
		Center(Me)
		Me.Text = Me.Text & " uživatele " + LoadFromRegistry("UsedUser", "")

	End Sub
	Private Sub cmdDvojice_0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdDvojice_0.Click
		Dim s1 As String
		Dim s2 As String
		If VseOK() Then
			' Doubling apostrophes makes a SQL string literal: O'Neil becomes 'O''Neil', and an
			' empty box gives ''.
			s1 = IIf(txtStare.Text = "", "''", "'" & Replace(txtStare.Text, "'", "''") & "'")
			s2 = IIf(txtNove1.Text = "", "''", "'" & Replace(txtNove1.Text, "'", "''") & "'")
			Try
				' Doubling ] keeps the bracketed user name intact: a]b becomes [a]]b].
				ExecuteActionCommand(myContext, "EXEC sp_password " + s1 + "," + s2 & ",[" + Replace(CStr(LoadFromRegistry("UsedUser", "")), "]", "]]") + "]", False)
				If Err.Number Then
					'Chyba
					ChyboveHlaseni("Nepodařilo se změnit heslo. Operace vrátila chybu č. " & Err.Number & ", '" & Err.Description & "'.")
					Exit Sub
				End If
				InformacniHlaseni("Vaše heslo bylo úspěšně změněno. Program se nyní ukončí. Přihlašte, se, prosím, se svým novým heslem.")
				VytvorLogManualne(myContext, "UZIVATEL", ChangeAction.Update, String.Format("Změna vlastního hesla uživatele - {0}", LoadFromRegistry("UsedUser", "")), 0)
				End 'Ending ..
			Catch ex As Exception
			End Try
			' Reached only when the command throws, because the empty Catch swallows it.
			Me.Close()
		End If
	End Sub

	Private Sub cmdDvojice_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdDvojice_1.Click
		Me.Close()
	End Sub

	Private Sub cmdDvojice_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdDvojice_2.Click

	End Sub
End Class
