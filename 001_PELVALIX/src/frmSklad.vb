''' <summary>
''' Edits one SKLADY record: setting ID loads it or creates a new one for 0, the Load handler binds
''' it to bsData, and prepareToSave commits control edits into it. ID must be set before the form
''' loads, since only its setter assigns tatoEntita.
''' </summary>
Public Class frmSklad : Implements IEditForm
    Private tatoEntita As SKLADY = Nothing
    Private myConfig As clsKonfiguraceUser


#Region "Implementace IEditForm"
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            End If
            Return (tatoEntita.ID)
        End Get
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New SKLADY
            Else
                tatoEntita = FindByID(Of SKLADY)(value, myContext)
            End If

        End Set
    End Property
#End Region

    Private Sub frmSklad_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.bsData.DataSource = Me.tatoEntita
        NastavMaxLength(Me)
    End Sub

    Protected Overrides Function prepareToSave() As Boolean

        ' Validate pushes the focused control's value through its binding before EndEdit commits
        ' the pending edit; the function always returns True.
        Me.Validate()
        Me.bsData.EndEdit()

        Return True
    End Function

    Private Sub frmSklad_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Sklady")
    End Sub
End Class
