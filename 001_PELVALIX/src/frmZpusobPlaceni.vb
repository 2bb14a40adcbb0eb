''' <summary>
''' Edits one PLACENI record bound through bsData, in the same order as frmZivMinVyziva: ID is set
''' first, 0 creates a new entity and any other value loads it through a newly obtained context,
''' then Load binds it. Help requests open the hlavniokno topic.
''' </summary>
Public Class frmZpusobPlaceni
    Inherits PELVALIX.frmBasicEdit
    Implements IEditForm

    Private tatoEntita As PLACENI = Nothing
    Private myConfig As clsKonfiguraceUser

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New PLACENI()
            Else
                tatoEntita = FindByID(Of PLACENI)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property

    Private Sub frmSkupinaUkonu_Load(sender As Object, e As EventArgs) Handles Me.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(sender As Object, e As ConvertEventArgs)

        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate commits the focused control's value through its binding and EndEdit applies the
        ' pending bsData edit to the entity, so the last typed value is included in the save. The
        ' method always reports that the form is ready to save.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function


    Private Sub frmSkupinaUkonu_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("hlavniokno")
    End Sub

End Class
