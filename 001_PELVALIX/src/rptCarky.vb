Public Class rptCarky
    Public Sub New()
        MyBase.New()

        ' Required for Windows Form Designer support
        InitializeComponent()
        ' Flag inherited from clsWelberioReport, set after InitializeComponent builds the layout.
        Me.muzuBarvitRadkyZprincipu = False
    End Sub

End Class
