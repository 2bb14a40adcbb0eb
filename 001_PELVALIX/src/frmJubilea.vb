' Collects a date range and a jubilee interval, then builds a call to the stored procedure
' spJubilea and hands it to ZobrazReport together with a titled rptJubilea report. The caller sets
' Okrsek before the form is used. The setter updates the district label, and the district name is
' sent to the procedure. The form closes after the report is requested.
Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Friend Class frmJubilea
	Inherits System.Windows.Forms.Form
	
	Private IsInitializing As Boolean
    ''' <summary>
    ''' A Key of 0 is labelled as all districts. The Value is the name passed to the procedure.
    ''' </summary>
    Private _myOkrsek As New KeyValuePair(Of Integer, String)

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
		' The form opens as an MDI child of frmStart, so frmStart is shown as well.
		Me.MdiParent = My.Forms.frmStart
		My.Forms.frmStart.Show()
	End Sub

    Public Property Okrsek As KeyValuePair(Of Integer, String)
        Get
            Return _myOkrsek
        End Get
        Set(value As KeyValuePair(Of Integer, String))
            _myOkrsek = value
            If value.Key = 0 Then
                lblOkrsek.Text = "všechny okrsky"
            Else
                lblOkrsek.Text = "Okrsek: " & value.Value
            End If
        End Set
    End Property

    Private Sub frmJubilea_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        modul.Center(Me)
        ' The defaults span the current calendar year, from 1 January to 31 December.
        txtDatumOd.Text = DateSerial(Year(Now), 1, 1).ToShortDateString
        txtDatumDo.Text = DateSerial(Year(Now), 12, 31).ToShortDateString
    End Sub

    Private Sub _cmdX_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdX_1.Click

        Me.Close()
	End Sub
	
	Private Sub _cmdX_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdX_0.Click
		
		Dim SQL As String = ""
		Dim tzajem As String = ""
		Dim NazevReportu As String = ""
		
		If Not IsDate(txtDatumOd.Text) OrElse Not IsDate(txtDatumDo.Text) Then
			ChyboveHlaseni("Zadejte platné datum.")
			Exit Sub
		End If
		' Both dates must fall in the same year.
		If Year(CDate(txtDatumOd.Text)) <> Year(CDate(txtDatumDo.Text)) Then
			ChyboveHlaseni("Oba datumy by měly být v témže roce.")
			Exit Sub
		End If
		
		If CDate(txtDatumDo.Text) < CDate(txtDatumOd.Text) Then
			ChyboveHlaseni("Datum do by měl být větší než datum od")
			Exit Sub
		End If
		
		' The interval sent to the procedure is 1 for every birthday, 5 for five-year jubilees and
		' 10 for ten-year jubilees.
		If _optXleta_0.Checked = True Then
			tzajem = "1"
			NazevReportu = "Narozeniny klientů v období "
		ElseIf _optXleta_1.Checked = True Then
			tzajem = "5"
			NazevReportu = "Pětiletá jubilea klientů v období "
		ElseIf _optXleta_2.Checked = True Then
			tzajem = "10"
			NazevReportu = "Desetiletá jubilea klientů v období "
		End If
		
		' Single quotes are doubled so the district name stays inside its quoted SQL literal;
		' O'Neil becomes O''Neil.
		SQL = String.Format("spJubilea {0}, {1}, {2}, '{3}'", SQLDate(CDate(txtDatumOd.Text)), SQLDate(CDate(txtDatumDo.Text)), tzajem, Replace(Okrsek.Value, "'", "''"))
        NazevReportu &= " od " & CDate(txtDatumOd.Text).ToShortDateString & " do " & CDate(txtDatumDo.Text).ToShortDateString
		
		ZobrazReport(New rptJubilea(NazevReportu), SQL)
		
		Me.Close()
	End Sub
End Class
