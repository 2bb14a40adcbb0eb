' Renders a report of data-source rows with alternating shading, a line total of POCET times CENA,
' and a label chosen from the PRACOVNIK code. At report start, the heading shows the data source's
' row count and a filter line built from okrsek, trasa and stravnici. sudaLicha is reset at report
' start and at each group header, so every group begins white.
Partial Public Class rptSeznamObedu2
    Implements ICloneable
    Dim okrsek As String
    Dim trasa As String
    Dim stravnici As Integer
    Dim sudaLicha As Boolean

    Public Sub New(ByVal okrsek As String, ByVal trasa As String, ByVal stravnici As Integer)
        Me.InitializeComponent()
        Me.okrsek = okrsek
        Me.trasa = trasa
        Me.stravnici = stravnici
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

        ' Flipping after each row gives white, Gainsboro, white within a group.
        sudaLicha = Not sudaLicha

        ' For example, POCET 3 and CENA 45 give 135, formatted as currency.
        txtCelkem.Text = Format(CDec(Fields("POCET").Value) * CDec(Fields("CENA").Value), "C")

        ' Any other code leaves txtStravnik's earlier text unchanged.
        Select Case CInt(Fields("PRACOVNIK").Value)
            Case 0
                txtStravnik.Text = "Klient"
            Case 1
                txtStravnik.Text = "Pracovník"
            Case 2
                txtStravnik.Text = "Cizí strávník"
        End Select
    End Sub

    Private Sub rptSeznamObedu2_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        sudaLicha = False
        ' This requires DataSource to implement IList.
        lblNadpis.Text = String.Format("Obědy - ({0})", CType(DataSource, IList).Count)

        Dim filtr As String = ""
        filtr &= DatumOd.ToString("MMMM yyyy")
        If Not String.IsNullOrEmpty(okrsek) Then filtr &= ", okrsek: " & okrsek
        If Not String.IsNullOrEmpty(trasa) Then filtr &= ", trasa: " & trasa
        ' These codes are shifted by one from PRACOVNIK: 1 matches PRACOVNIK 0, and 0 adds no type
        ' restriction.
        Select Case stravnici
            Case 0
                filtr &= ", všichni strávníci"
            Case 1
                filtr &= ", pouze klienti"
            Case 2
                filtr &= ", pouze pracovníci"
            Case 3
                filtr &= ", pouze cizí strávníci"
        End Select

        lblFiltr.Text = filtr
    End Sub

    Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format
        sudaLicha = False
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptSeznamObedu2(okrsek, trasa, stravnici)
    End Function
End Class
