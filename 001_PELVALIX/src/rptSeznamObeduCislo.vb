''' <summary>
''' Renders a monthly report whose detail rows alternate grey and white backgrounds, restarting the
''' pattern at each group header. The constructor stores okrsek, trasa and the stravnici code, which
''' ReportStart turns into a filter caption after the month of DatumOd. The title shows the row
''' count of DataSource, which must be an IList when the report starts. Clone builds a new report
''' from the same three constructor values.
''' </summary>
Public Class rptSeznamObeduCislo
    Inherits clsWelberioMonthlyReport
    Implements ICloneable

    Private okrsek As String
    Private trasa As String
    Private stravnici As Integer

    Public Sub New(ByVal okrsek As String, ByVal trasa As String, ByVal stravnici As Integer)
        Me.InitializeComponent()
        Me.okrsek = okrsek
        Me.trasa = trasa
        Me.stravnici = stravnici
    End Sub

    ''' <summary>
    ''' Flipped after every detail row, so a False value paints white and True paints grey.
    ''' </summary>
    Private sudaLicha As Boolean

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub rptSeznamObeduCislo_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
        Me.lblNadpis.Text = String.Format("Obědy - ({0})", DirectCast(Me.DataSource, IList).Count)
        Dim filtr As String = ""
        filtr &= DatumOd.ToString("MMMM yyyy")
        If Not String.IsNullOrEmpty(okrsek) Then
            filtr &= ", okrsek: " & Me.okrsek
        End If
        If Not String.IsNullOrEmpty(trasa) Then
            filtr &= ", trasa: " & Me.trasa
        End If
        ' Codes outside 0 to 3 add no text to the caption.
        Select Case Me.stravnici
            Case 0
                filtr &= ", všichni strávníci"
            Case 1
                filtr &= ", pouze klienti"
            Case 2
                filtr &= ", pouze pracovníci"
            Case 3
                filtr &= ", pouze cizí strávníci"
        End Select
        Me.lblFiltr.Text = filtr
    End Sub

    Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format
        Me.sudaLicha = False
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptSeznamObeduCislo(Me.okrsek, Me.trasa, Me.stravnici)
    End Function
End Class
