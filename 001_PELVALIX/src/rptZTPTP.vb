Imports DDCssLib

Public Class rptZTPTP
    Inherits PELVALIX.clsWelberioBimonthlyReport
    Implements ICloneable

    Private okrsek As KeyValuePair(Of Integer, String)

    Public Sub New(ByVal okrsek As KeyValuePair(Of Integer, String))

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.okrsek = okrsek

    End Sub

    Private Sub rtpZTPTP_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Key 0 means all districts. IIf evaluates both branches, so Value is read even then.
        lblFiltr.Text = "Pro období od " & DatumOd.ToShortDateString() & " do " & DatumDo.ToShortDateString() &
            CStr(IIf(okrsek.Key <> 0, ", okrsek: " & okrsek.Value, ", všechny okrsky"))
    End Sub

    ''' <summary>
    ''' The copy gets only the district filter; nothing else set on this instance is passed.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements System.ICloneable.Clone

        'return new instance of the report
        Return New rptZTPTP(okrsek)

    End Function

End Class
