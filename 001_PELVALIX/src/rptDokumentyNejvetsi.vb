''' <summary>
''' Its constructor does nothing beyond running InitializeComponent to set up the component.
''' </summary>
Public Class rptDokumentyNejvetsi

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
