''' <summary>
''' Edits one PLATY record: setting ID loads it, or creates a new one when ID is 0, and Load binds
''' it to bsData. ID must therefore be set before the form loads.
''' </summary>
Public Class frmPlat
    Implements PELVALIX.IEditForm
    Private tatoEntita As PLATY = Nothing

    Private myConfig As clsKonfiguraceUser

    Public Overrides Property ID() As Integer Implements PELVALIX.IEditForm.ID
        Get
            Return If(tatoEntita Is Nothing, 0, tatoEntita.ID)
        End Get
        Set(ByVal Value As Integer)
            myContext = GetContext(True)
            If Value = 0 Then tatoEntita = New PLATY() Else tatoEntita = FindByID(Of PLATY)(Value, myContext)
        End Set
    End Property

    Private Sub frmPlat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        bsData.DataSource = tatoEntita


        NastavMaxLength(Me)

    End Sub

    Private Sub comboboxParse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' A zero selection is written back as Nothing, so 0 binds as no value.
        If CInt(e.Value) = 0 Then e.Value = Nothing
    End Sub

    Protected Overrides Function prepareToSave() As Boolean

        ' Validate first commits the focused control's value; EndEdit then pushes pending edits
        ' into tatoEntita.
        Validate()
        bsData.EndEdit()

        Return True

    End Function

    Private Sub frmPlat_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("prvnikroky")


    End Sub
End Class
