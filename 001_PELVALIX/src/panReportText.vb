''' <summary>
''' Exposes a search text box's contents as a read-write InputText string.
''' </summary>
Public Class panReportText

    Public Property InputText() As String
        Get
            Return Me.txtHledat.Text
        End Get
        Set(ByVal value As String)
            Me.txtHledat.Text = value
        End Set
    End Property
End Class
