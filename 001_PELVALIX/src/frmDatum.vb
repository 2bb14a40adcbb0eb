''' <summary>
''' Keeps two dates in text boxes, a main date and an earlier comparison date, and shows the weekday
''' name of each in a label. On load, and whenever the main date is left or stepped with the arrow
''' buttons, the comparison date is recomputed as the nearest earlier day whose JeSoNeSv result
''' matches the main date's. VseOK checks both texts before the confirming button may close the
''' form. The Datum and DatumVcera properties then read the parsed values back.
''' </summary>
Friend Class frmDatum
	
	Private IsInitializing As Boolean = True
	
	''' <summary>
	''' The text is parsed on every read, so CDate raises InvalidCastException when the text is not
	''' a date.
	''' </summary>
	Public ReadOnly Property Datum() As Date
		Get
			Datum = CDate(txtDatum.Text)
		End Get
	End Property
	
	Public ReadOnly Property DatumVcera() As Date
		Get
			DatumVcera = CDate(txtZmeny.Text)
		End Get
	End Property
	
	''' <summary>
	''' Returns True only when both texts parse and give equal JeSoNeSv results; otherwise it shows
	''' a message and returns False.
	''' </summary>
	Function VseOK() As Boolean
		Dim DatumTXT As Date
		Dim VcerejsiDatumTXT As Date
		
		' A failed CDate on either text jumps to Chyba, which shows the general bad-date message
		' instead of the pairing message.
		On Error GoTo Chyba
		
		DatumTXT = CDate(txtDatum.Text)
		VcerejsiDatumTXT = CDate(txtZmeny.Text)
		
		If JeSoNeSv(DatumTXT) = JeSoNeSv(VcerejsiDatumTXT) Then
			VseOK = True
		Else
			Call ChyboveHlaseni("Změny lze vyhodnocovat buď pouze mezi dvěma všedními dny, nebo mezi dvěma víkendovými dny, nebo mezi víkendovým dnem a svátkem. Nelze provést vyhodnocení změn mezi všedním dnem a víkendovým dnem ani mezi všedním dnem a svátkem. Opravte jeden z datumů.")
			VseOK = False
		End If
		
		Exit Function
		
Chyba: 
		Call ChyboveHlaseni("Jedno z dat je špatně. Opravte jej, prosím.")
		VseOK = False
		
	End Function
	
	Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
		Try
			txtDatum.Text = DateAdd(Microsoft.VisualBasic.DateInterval.Day, 1, CDate(txtDatum.Text)).ToShortDateString
		Catch ex As Exception
			Call ChyboveHlaseni("Jedno z dat je špatně. Opravte jej, prosím.")
			Exit Sub
		End Try
		' Calling the Leave handler directly recomputes txtZmeny for the new date.
		Call txtDatum_Leave(txtDatum, New System.EventArgs())
	End Sub
	
	Sub cmdPrev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrev.Click
		Try
			txtDatum.Text = DateAdd(Microsoft.VisualBasic.DateInterval.Day, -1, CDate(txtDatum.Text)).ToShortDateString
		Catch ex As Exception
			Call ChyboveHlaseni("Jedno z dat je špatně. Opravte jej, prosím.")
			Exit Sub
		End Try
		Call txtDatum_Leave(txtDatum, New System.EventArgs())
	End Sub
	
	Private Sub frmDatum_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Datum As Date
		Dim OD As Date
		
		Call Center(Me)
		
		' Adding 1 to the OLE Automation value gives tomorrow and keeps the current time of day.
		Datum = Date.FromOADate(Now.ToOADate + 1)
		OD = Datum
		
		' The loop runs at least once, so OD is always before Datum. For example, if the previous
		' day gives a different JeSoNeSv result but the day before that matches, OD ends two days
		' before Datum.
		Do 
			OD = Date.FromOADate(OD.ToOADate - 1)
		Loop While JeSoNeSv(Datum) <> JeSoNeSv(OD)
		
		txtDatum.Text = Datum.ToShortDateString
		txtZmeny.Text = OD.ToShortDateString
	End Sub
	
	Private Sub txtDatum_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDatum.TextChanged
		If IsInitializing Then Exit Sub
		On Error GoTo Chyba2
		' "dddd" gives the full weekday name in the current culture; text that is not a date
		' clears the label.
		lblDatum.Text = CDate(txtDatum.Text).ToString("dddd")
		Exit Sub
Chyba2: 
		lblDatum.Text = ""
	End Sub
	
	
	Private Sub txtDatum_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDatum.Leave
		Dim Datum As Date
		Dim OD As Date
		
		' A text that cannot be parsed is ignored here, so txtZmeny keeps its old value.
		Try
			Datum = CDate(txtDatum.Text)
			OD = Datum
			Do 
				OD = Date.FromOADate(OD.ToOADate - 1)
			Loop While JeSoNeSv(Datum) <> JeSoNeSv(OD)
			txtZmeny.Text = OD.ToShortDateString
		Catch ex As Exception
		End Try
	End Sub
	
	Private Sub txtZmeny_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZmeny.TextChanged
		If IsInitializing Then Exit Sub
		On Error GoTo Chyba2
		lblZmeny.Text = CDate(txtZmeny.Text).ToString("dddd")
		Exit Sub
Chyba2: 
		lblZmeny.Text = ""
	End Sub
	
	
	Private Sub _cmdDvojice_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdDvojice_0.Click
		' Resetting DialogResult to None keeps the form open so a date can be corrected.
		If Not VseOK() Then Me.DialogResult = System.Windows.Forms.DialogResult.None
	End Sub
	
	Private Sub _cmdDvojice_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdDvojice_1.Click
	End Sub
	
	Private Sub _cmdDvojice_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdDvojice_2.Click
		Call Napoveda("Denni_objednavka")
	End Sub
End Class
