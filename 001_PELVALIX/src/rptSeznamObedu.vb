' Builds a monthly lunch list report with ActiveReports from okrsek, trasa and stravnici filter
' values. ReportStart resets the row-shading toggle and writes the heading with the record count
' and a filter summary. Each Detail row then alternates its shading and fills in the line total
' and diner label. Clone rebuilds the report from the same three values.
Imports GrapeCity.ActiveReports

Public Class rptSeznamObedu
    Inherits clsWelberioMonthlyReport
    Implements ICloneable


    Private okrsek As String
    Private trasa As String
    Private stravnici As Integer

    ''' <summary>
    ''' Row-shading toggle; false gives a white row next.
    ''' </summary>
    Private sudaLicha As Boolean

    Public Sub New(ByVal okrsek As String, ByVal trasa As String, ByVal stravnici As Integer)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.okrsek = okrsek
        Me.trasa = trasa
        Me.stravnici = stravnici

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format


        ' --- střídání barev
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Drawing.Color.White
        End If

        sudaLicha = Not sudaLicha

        ' The line total is POCET times CENA in currency format, so 3 at 45 shows as 135 in the
        ' current culture's currency.
        txtCelkem.Text = Format(CType(Me.Fields("POCET").Value, Decimal) * CType(Me.Fields("CENA").Value, Decimal), "C")

        ' Any other code leaves txtStravnik with its previous row's text.
        Select Case CInt(Me.Fields("PRACOVNIK").Value)
            Case 1
                txtStravnik.Text = "Pracovník"
            Case 2
                txtStravnik.Text = "Cizí strávník"
            Case 0
                txtStravnik.Text = "Klient"
        End Select

    End Sub

    Private Sub rptSeznamObedu_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart

        sudaLicha = False

        ' --- záhlaví stránky ---
        lblNadpis.Text = String.Format("Obědy - ({0})", CType(Me.DataSource, IList).Count)

        ' filtr
        Dim filtr = ""
        filtr += DatumOd.ToString("MMMM yyyy")
        If Not String.IsNullOrEmpty(okrsek) Then filtr += ", okrsek: " + okrsek
        If Not String.IsNullOrEmpty(trasa) Then filtr += ", trasa: " + trasa
        ' These codes differ from PRACOVNIK: here 1 means clients and 2 means workers.
        Select Case stravnici
            Case 0
                filtr += ", všichni strávníci"
            Case 1
                filtr += ", pouze klienti"
            Case 2
                filtr += ", pouze pracovníci"
            Case 3
                filtr += ", pouze cizí strávníci"
        End Select

        lblFiltr.Text = filtr
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Only the three constructor values carry over.
        Return New rptSeznamObedu(okrsek, trasa, stravnici)
    End Function
End Class
