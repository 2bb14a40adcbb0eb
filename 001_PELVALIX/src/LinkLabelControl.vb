Imports DevExpress.XtraEditors

''' <summary>
''' Popisek s HTML textem (AllowHtmlString), jehož odkazy &lt;link=hodnota&gt;text&lt;/link&gt; hlásí
''' kliknutí událostí HyperlinkClick s hodnotou odkazu, např. ID klienta na ploše.
''' </summary>
Public Class LinkLabelControl
    Inherits LabelControl

    Public Shadows Event HyperlinkClick(ByVal sender As Object, ByVal link As String)

    Private Sub LinkLabelControl_HyperlinkClick(ByVal sender As Object, ByVal e As DevExpress.Utils.HyperlinkClickEventArgs) Handles MyBase.HyperlinkClick
        RaiseEvent HyperlinkClick(Me, e.Link)
    End Sub
End Class
