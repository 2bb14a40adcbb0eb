Imports GrapeCity.ActiveReports

Public Class rptInventura
    ''' <summary>
    ''' Sets the header filter text after InitializeComponent, which resets it to Nothing.
    ''' </summary>
    Sub New(filtr As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.lblFiltr.Text = filtr
    End Sub


End Class
