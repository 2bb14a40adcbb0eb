''' <summary>
''' Prints a report whose detail rows alternate white and gainsboro backgrounds and whose bound
''' columns are rewritten into single-letter codes as each row is formatted. The constructor sets
''' the heading label from the caller's text. ReportStart resets the stripe flag so that each run
''' begins with a white row. Detail_Format then paints the row, flips the flag and converts the MUZ
''' field, twelve "1"-or-other text columns and the MASTRAVU field.
''' </summary>
Public Class rptMPSV2013_ODL

	''' <summary>
	''' True means the next detail row is painted gainsboro. Detail_Format flips it after every row,
	''' and ReportStart resets it.
	''' </summary>
	Private sudaLicha As Boolean

	Public Sub New(ByVal nadpis As String)
		MyBase.New()

		Me.InitializeComponent()
		' This must follow InitializeComponent, which builds the designer controls that include
		' lblNadpis.
		Me.lblNadpis.Text = nadpis

	End Sub

	Private Sub rptMPSV2013_OA_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
		' Resetting here makes a re-run start with a white row instead of carrying over the last
		' run's parity.
		sudaLicha = False

	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

		If sudaLicha Then
			Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
		Else
			Me.Sections("Detail").BackColor = System.Drawing.Color.White
		End If
		' The toggle runs before the Try, so striping stays in step even when a conversion below
		' throws. Rows 1, 2 and 3 come out white, gainsboro, white.
		sudaLicha = Not (sudaLicha)

		' Any exception here ends the conversions for this row. The remaining columns then print
		' their raw bound values instead of A/N.
		Try
			' Zero prints "Ž" and any other number prints "M". A value that is not a number leaves
			' this column as bound.
			If IsNumeric(Me.Fields.Item("MUZ").Value) Then
				' CInt rounds, so a MUZ of 0.4 counts as zero and prints "Ž". A numeric value
				' beyond Integer range throws here and skips every later conversion for the row.
				If CInt(Me.Fields.Item("MUZ").Value) = 0 Then
					CType(Me.Sections("Detail").Controls.Item("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "Ž"
				Else
					CType(Me.Sections("Detail").Controls.Item("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "M"
				End If
			End If

			' Each column is tested against its own bound text. Only exactly "1" becomes "A", and
			' anything else, including "", "0" or "1 ", becomes "N".
			CType(Me.Sections("Detail").Controls.Item("txtBeznapeceT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtBeznapeceT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")

			CType(Me.Sections("Detail").Controls.Item("txtHygienaT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtHygienaT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")


			CType(Me.Sections("Detail").Controls.Item("txtKontaktSPT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtKontaktSPT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")


			CType(Me.Sections("Detail").Controls.Item("txtVychovneT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtVychovneT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")

			CType(Me.Sections("Detail").Controls.Item("txtPravaZajmyT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtPravaZajmyT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")


			CType(Me.Sections("Detail").Controls.Item("txtTerapeutickeT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtTerapeutickeT"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")


			' The A-suffixed columns follow the same "1" to "A", else "N" rule as the T-suffixed
			' ones above.
			CType(Me.Sections("Detail").Controls.Item("txtBeznapeceA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtBeznapeceA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")

			CType(Me.Sections("Detail").Controls.Item("txtHygienaA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtHygienaA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")

			CType(Me.Sections("Detail").Controls.Item("txtKontaktSPA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtKontaktSPA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")

			CType(Me.Sections("Detail").Controls.Item("txtVychovneA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtVychovneA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")


			CType(Me.Sections("Detail").Controls.Item("txtPravaZajmyA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtPravaZajmyA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")

			CType(Me.Sections("Detail").Controls.Item("txtTerapeutickeA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(CType(Me.Sections("Detail").Controls.Item("txtTerapeutickeA"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N")

			' AndAlso keeps CInt away from non-numeric values. Unlike MUZ, a missing or
			' non-numeric MASTRAVU still overwrites the column with "N". A value of 1.4 rounds to
			' 1 and prints "A".
			If IsNumeric(Me.Fields.Item("MASTRAVU").Value) AndAlso CInt(Me.Fields.Item("MASTRAVU").Value) = 1 Then
				CType(Me.Sections("Detail").Controls.Item("txtStrava"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "A"
			Else
				CType(Me.Sections("Detail").Controls.Item("txtStrava"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "N"
			End If


		Catch ex As Exception

		End Try

	End Sub

End Class
