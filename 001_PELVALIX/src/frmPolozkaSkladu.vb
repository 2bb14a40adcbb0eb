''' <summary>
''' Edits one ZBOZI record: setting ID opens a fresh context and either creates a new entity for 0
''' or loads the existing one, and Load then binds that entity to bsData, so ID must be set before
''' the form loads.
''' </summary>
Public Class frmPolozkaSkladu : Inherits frmBasicEdit : Implements IEditForm

    Private tatoEntita As ZBOZI = Nothing
    Private myConfig As clsKonfiguraceUser


    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            myContext = mod9.GetContext(True)
            If value = 0 Then
                tatoEntita = New ZBOZI
                Exit Property
            End If
            tatoEntita = mod9.FindByID(Of ZBOZI)(value, myContext)
        End Set
        Get
            If tatoEntita Is Nothing Then Return 0
            Return tatoEntita.ID
        End Get
    End Property


    Private Sub frmPolozkaSkladu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        mod9.NastavMaxLength(Me)
    End Sub


    Protected Overrides Function prepareToSave() As Boolean
        ' Validate commits the focused control's value first, then EndEdit writes the pending
        ' bound edits into the entity; the result is always True.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmPolozkaSkladu_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        mod9.Napoveda("Vytvoreni_polozek")

    End Sub
End Class
