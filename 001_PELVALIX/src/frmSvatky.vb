''' <summary>
''' Edits one SVATKY record: the ID setter obtains a context and loads or creates the entity, the
''' Load handler binds it to bsData, and prepareToSave commits edits into it. A help request opens
''' the topic prvnikroky.
''' </summary>
Public Class frmSvatky : Implements IEditForm
    Private tatoEntita As SVATKY = Nothing
    Private myConfig As clsKonfiguraceUser

#Region "Implementace IEditForm"

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            ' Zero means no record has been assigned yet by the ID setter.
            If tatoEntita Is Nothing Then
                Return 0
            End If
            Return (tatoEntita.ID)
        End Get
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New SVATKY
            Else
                tatoEntita = FindByID(Of SVATKY)(value, myContext)
            End If

        End Set
    End Property
#End Region

    Private Sub frmSvatky_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.bsData.DataSource = Me.tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(sender As System.Object, e As System.Windows.Forms.ConvertEventArgs)
        ' Maps a combobox value of 0 to Nothing; a value that is not a boxed Integer makes
        ' DirectCast throw.
        If DirectCast(e.Value, Integer) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean

        Me.Validate()
        Me.bsData.EndEdit()

        Return True
    End Function
    Private Sub frmSvatky_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("prvnikroky")
    End Sub

End Class
