' Part of the options form: it declares some designer controls, and its cmdMore click handler
' opens frmNastaveniRozhodnuti.
Partial Friend Class frmMoznosti
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the partial class bind to these controls'
    ''' events.
    ''' </summary>
    Public WithEvents txtAtopAlonz As System.Windows.Forms.TextBox
    Public WithEvents txtNadpisStvrzenkyUkony As System.Windows.Forms.TextBox
    Public WithEvents txtNadpisStvrzenkyObedy As System.Windows.Forms.TextBox
    Public WithEvents btnThunderbird As System.Windows.Forms.Button
    Public WithEvents btnEmailTextVychozi As System.Windows.Forms.Button
#End Region 
	Private Sub cmdMore_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMore.Click
        ' Show opens the other form modelessly, so this form stays usable and the handler returns
        ' at once.
        frmNastaveniRozhodnuti.Show()
    End Sub
End Class
