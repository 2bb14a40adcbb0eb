''' <summary>
''' Summary description for rptPlachta.
''' </summary>
Partial Public Class rptPlachta
    Inherits clsWelberioReport

    Sub New(ByVal filtr As String)
        MyBase.New()

        '
        'Required for Windows Form Designer support
        '
        InitializeComponent()

        ' Must follow InitializeComponent, which sets placeholder text "Label7" here.
        Me.lblFiltr.Text = filtr

    End Sub

End Class
