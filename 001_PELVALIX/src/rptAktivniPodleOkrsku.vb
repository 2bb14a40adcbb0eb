' A report that keeps an optional district value from its constructor, sets a filter caption from
' that value and the inherited DatumOd and DatumDo when the report starts, and clones itself by
' building a new instance with the same value.
Partial Public Class rptAktivniPodleOkrsku
  Inherits clsWelberioSeasonReport
  Implements ICloneable

  ''' <summary>
  ''' Nothing or empty selects the all-districts wording in the caption.
  ''' </summary>
  Private okrsek As String

  Public Sub New(okrsek As String)
    MyBase.New()


    'This call is required by the ActiveReports designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call.


    Me.okrsek = okrsek

  End Sub
  Private Sub rptAktivniPodleOkrsku_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart


    Dim sFiltr As String = ""

    If String.IsNullOrEmpty(okrsek) = False Then
      sFiltr = "Pouze aktivní, okrsek " & okrsek & ", období od " & DatumOd.ToShortDateString & " do " & DatumDo.ToShortDateString
    Else
      sFiltr = "Pouze aktivní, všechny okrsky, období od " & DatumOd.ToShortDateString & " do " & DatumDo.ToShortDateString
    End If


    Me.lblFiltr.Text = sFiltr

  End Sub

  Public Function Clone() As Object Implements ICloneable.Clone
    ' Only the district is passed on; everything else comes from a fresh construction.
    Return New rptAktivniPodleOkrsku(okrsek)
  End Function
End Class
