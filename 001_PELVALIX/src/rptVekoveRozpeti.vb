Partial Public Class rptVekoveRozpeti
    Inherits clsWelberioReport

    Public Sub New(ByVal filtr As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Must follow InitializeComponent, which creates lblFiltr and clears its text.
        lblFiltr.Text = filtr

    End Sub

End Class
