' A dialog that collects a date range and, on confirmation, lists clients who took no lunch in
' that period. The first button validates both boxes and builds the SQL with the range embedded.
' It then hands the SQL and a titled report to mod9.ZobrazReport and closes the form.
Option Strict Off
Option Explicit On

Friend Class frmDlouho
	Inherits System.Windows.Forms.Form

	Dim IsInitializing As Boolean = True

	Public Zruseno As Boolean
	''' <summary>
	''' Checks that both boxes are non-empty and that their text parses as a date.
	''' </summary>
	Function VseOK() As Boolean
		' Emptiness is checked before date parsing, so the user gets a distinct message for each
		' case.
		If Me.txtOD.Text = "" Or Me.txtDo.Text = "" Then
			modul.ChyboveHlaseni("Oba datumy musejí být zadány!")
			Return False
		End If
		If Not IsDate(Me.txtOD.Text) Or Not IsDate(Me.txtDo.Text) Then
			modul.ChyboveHlaseni("Oba datumy musejí být platné!")
			Return False
		End If
		Return True
	End Function

	Private Sub frmDlouho_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		modul.Center(Me)
	End Sub

	
	Private Sub _cmdDvojice_0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdDvojice_0.Click
		' Validation must come first, because CDate below would throw on text that is not a date.
		If Not Me.VseOK() Then Exit Sub
		' Only clients with a valid decision (PLATNE=1, TYP other than 4) that covers a lunch act
		' are considered, and the right join keeps such clients even when they have no route. The
		' HAVING clause keeps those whose lunch records in the range sum to zero. For example,
		' three records with Pocet 0 are listed, while any record with Pocet 1 excludes the
		' client. A client with no records at all in the range drops out at the inner join.
		Dim SQLh As String = "SELECT KLIENT.PRIJMENI + ' ' + KLIENT.JMENO + ', ' + KLIENT.ULICE + ', ' + KLIENT.MESTO AS KLIENT, " & _
"TRASY.NAZEV AS TRASA, OKRSEK.NAZEV AS OKRSEK " & _
"FROM OKRSEK INNER JOIN ((TRASY RIGHT JOIN ((KLIENT INNER JOIN ROZHODNUTI ON KLIENT.ID = ROZHODNUTI.KLIENT) " & _
"INNER JOIN UKONY ON ROZHODNUTI.ID = UKONY.ROZHODNUTI) ON TRASY.ID = KLIENT.TRASAVS) INNER JOIN PECE ON UKONY.ID = PECE.UKONY) " & _
"ON OKRSEK.ID = KLIENT.OKRSEK " & _
"WHERE (((PECE.DATUM) Between " & modul.SQLDate(CDate(Me.txtOD.Text)) & " And " & modul.SQLDate(CDate(Me.txtDo.Text)) & ") " & _
"AND ((UKONY.UKON) In (SELECT ID FROM UKON WHERE OBEDOVY=1 ))" & _
" AND ((KLIENT.ID) In (SELECT DISTINCT (ROZHODNUTI.KLIENT) " & _
"FROM ROZHODNUTI INNER JOIN UKONY ON ROZHODNUTI.ID = UKONY.ROZHODNUTI " & _
"WHERE UKONY.UKON IN (SELECT ID FROM UKON WHERE OBEDOVY=1) AND ROZHODNUTI.PLATNE=1 AND ROZHODNUTI.TYP <> 4))) " & _
"GROUP BY KLIENT.ID, KLIENT.PRIJMENI + ' ' + KLIENT.JMENO + ', ' + KLIENT.ULICE + ', ' + KLIENT.MESTO, TRASY.NAZEV, OKRSEK.NAZEV " & _
"Having (((Sum(PECE.Pocet)) = 0)) " & _
"ORDER BY OKRSEK.NAZEV, KLIENT.PRIJMENI + ' ' + KLIENT.JMENO + ', ' + KLIENT.ULICE + ', ' + KLIENT.MESTO;"
mod9.ZobrazReport(New PELVALIX.rptPreruseneObedy("Klienti, kteří neměli v období od " & CDate(Me.txtOD.Text).ToShortDateString & " do " & CDate(Me.txtDo.Text).ToShortDateString() & " žádný odebraný oběd."), SQLh)
		Me.Close()
	End Sub

	
	''' <summary>
	''' Closes without producing a report.
	''' </summary>
	Private Sub _cmdDvojice_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdDvojice_1.Click
		Me.Close()
	End Sub

End Class
