Partial Public Class rptPomuckyKSSSub
    Inherits clsWelberioReport

    ''' <summary>
    ''' Builds the designer layout, then sets muzuBarvitRadkyZprincipu to False so rows print
    ''' unshaded.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        muzuBarvitRadkyZprincipu = False
    End Sub

End Class
