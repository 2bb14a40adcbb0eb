' Builds a printed detail listing whose rows get alternating background shading. Each row's coded
' values are turned into letters before the row is printed. ReportStart resets the shading flag at
' the start of each run. Detail_Format then flips the flag for every row and rewrites the row's
' text boxes. It relies on NaCislo to turn raw field values into integers.
#Region "Použité Namespaces "
Imports GrapeCity.ActiveReports.SectionReportModel
#End Region

Partial Public Class rptMPSV2017_ODL
    Inherits PELVALIX.clsWelberioReport

#Region "ActiveReports Designeru"
    ''' <summary>
    ''' The caption is passed in by the caller and set only after InitializeComponent, because the
    ''' lblNadpis label does not exist before that call.
    ''' </summary>
    Public Sub New(nadpis As String)
        ' Toto volání vyžaduje Návrhář sestav.
        InitializeComponent()

        lblNadpis.Text = nadpis

    End Sub

#End Region

#Region "Deklarace proměnných "
    ''' <summary>
    ''' Shading toggle shared by ReportStart and Detail_Format. False means the next detail row is
    ''' drawn white.
    ''' </summary>
    Private sudaLicha As Boolean

#End Region

#Region "Metody zprávy "
    Private Sub rptMPSV2017_OA_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        ' Resetting here makes every run, including a re-run of the same instance, start with a
        ' white first row.
        sudaLicha = False

    End Sub

#End Region

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' The colour is chosen before the flag flips, so rows 1, 2, 3 come out White, Gainsboro,
        ' White.
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        sudaLicha = Not sudaLicha

        ' A null or non-numeric MUZ or meal field is read as 0, so it does not stop the remaining
        ' steps for that row.
        Try

            ' Only a value of exactly 0 gives "Ž". Any other number, such as 1 or 2, gives "M",
            ' and an unreadable value also falls to "Ž" through NaCislo.
            If NaCislo(Me.Fields("MUZ").Value) = 0 Then
                CType(Me.Sections("Detail").Controls("txtPohlavi"), TextBox).Text = "Ž"
            Else
                CType(Me.Sections("Detail").Controls("txtPohlavi"), TextBox).Text = "M"
            End If

            ' These eighteen conversions read the text the bound control already holds for the
            ' row. An exact "1" becomes "A" and anything else, including "", "0" or "1.0", becomes
            ' "N".
            CType(Me.Sections("Detail").Controls("txtBeznapeceT"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtBeznapeceT"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtHygienaT"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtHygienaT"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtKontaktSPT"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtKontaktSPT"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtVychovneT"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtVychovneT"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtPravaZajmyT"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtPravaZajmyT"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtTerapeutickeT"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtTerapeutickeT"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtBeznapeceA"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtBeznapeceA"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtHygienaA"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtHygienaA"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtKontaktSPA"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtKontaktSPA"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtVychovneA"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtVychovneA"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtPravaZajmyA"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtPravaZajmyA"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtTerapeutickeA"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtTerapeutickeA"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtBeznapeceP"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtBeznapeceP"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtHygienaP"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtHygienaP"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtKontaktSPP"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtKontaktSPP"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtVychovneP"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtVychovneP"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtPravaZajmyP"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtPravaZajmyP"), TextBox).Text = "1", "A", "N")
            CType(Me.Sections("Detail").Controls("txtTerapeutickeP"), TextBox).Text = _
                IIf(CType(Me.Sections("Detail").Controls("txtTerapeutickeP"), TextBox).Text = "1", "A", "N")

            ' Unlike the text boxes above, the meal fields are compared as numbers, so a stored
            ' 1.0 or "1" still gives "A". A value of 2 gives "N".
            If NaCislo(Me.Fields("mastravu_terenni").Value) = 1 Then
                CType(Me.Sections("Detail").Controls("txtStravaT"), TextBox).Text = "A"
            Else
                CType(Me.Sections("Detail").Controls("txtStravaT"), TextBox).Text = "N"
            End If

            If NaCislo(Me.Fields("mastravu_ambulatni").Value) = 1 Then
                CType(Me.Sections("Detail").Controls("txtStravaA"), TextBox).Text = "A"
            Else
                CType(Me.Sections("Detail").Controls("txtStravaA"), TextBox).Text = "N"
            End If

            If NaCislo(Me.Fields("mastravu_pobyt").Value) = 1 Then
                CType(Me.Sections("Detail").Controls("txtStravaP"), TextBox).Text = "A"
            Else
                CType(Me.Sections("Detail").Controls("txtStravaP"), TextBox).Text = "N"
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Converts a field value to Integer with VB conversion rules, so "1" gives 1 and 0.6 rounds to
    ''' 1. Nothing also gives 0 without an exception.
    ''' </summary>
    Private Function NaCislo(ByVal hodnota As Object) As Integer
        Try
            Return CType(hodnota, Integer)
        Catch ex As Exception
            ' Any value the cast rejects, such as DBNull or "abc", becomes 0 instead of an
            ' exception reaching Detail_Format.
            Return 0
        End Try
    End Function

End Class
