' Formats a per-date work report: ReportStart fills the header with the worker and the date range,
' and Detail_Format colours each row. Note text equal to one of the dictionary's reason values
' turns firebrick. When the flag is on, the detail background alternates between gainsboro and
' white each time the date changes. ReportStart must run first, because it resets the tracked date
' and the toggle.
Imports System.Drawing
Imports GrapeCity.ActiveReports

Public Class rptVykazPrace
    Implements ICloneable

    Dim pracovnik As String
    Dim Duvody As Dictionary(Of Integer, String)
    Public Sub New(pracovnik As String)
        InitializeComponent()

        Me.pracovnik = pracovnik
        ' Row shading starts switched off and stays off unless this flag is set to True later.
        muzuBarvitRadkyZprincipu = False

        Duvody = CreateNeodpracDuvody()
    End Sub

    Dim sudaLicha As Boolean
    Dim den As Date

    Private Sub rptVykazPrace_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' A first row dated DatumOd keeps the toggle False and gets white; a first row on another
        ' date flips it and gets gainsboro.
        den = DatumOd
        sudaLicha = False

        lblFiltr.Text = $"Pracovník: {pracovnik}, období: {DatumOd:d} - {DatumDo:d}"
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim datumRadku = CType(Fields("DATUM").Value, Date)

        'obarveni sudych a lichych dnu
        If Me.den.Date <> datumRadku.Date Then
            ' Only a change from the previous row's date flips the toggle, so dates 1, 1, 2 give
            ' same, same, other.
            Me.den = datumRadku
            sudaLicha = Not sudaLicha
        End If


        'obarveni duvodu neodpracovani
        Dim poznamka = Fields("POZNAMKA").Value.ToString

        ' A row matches only if its note text exactly equals a reason value.
        If Duvody.Values.Contains(poznamka) Then
            txtPoznamka.ForeColor = Color.Firebrick
        Else
            txtPoznamka.ForeColor = Color.Black
        End If

        If muzuBarvitRadkyZprincipu Then
            If sudaLicha Then
                Sections("Detail").BackColor = Color.Gainsboro
            Else
                Sections("Detail").BackColor = Color.White
            End If
        End If
    End Sub

    Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Only pracovnik reaches the copy; the constructor sets everything else afresh.
        Return New rptVykazPrace(pracovnik)
    End Function
End Class
