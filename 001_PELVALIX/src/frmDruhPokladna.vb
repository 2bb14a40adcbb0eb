''' <summary>
''' Edits a single DRUHpokladny record through the bsData binding source. Setting ID gets a context
''' from GetContext(True), then creates a new entity when the value is 0 or loads the stored one
''' with FindByID. ID must therefore be set before Load binds that entity and calls NastavMaxLength.
''' Reading ID returns 0 while no entity is held. prepareToSave runs Validate and then EndEdit so
''' pending control edits reach the entity, and it always returns True.
''' </summary>
Public Class frmDruhPokladna
    Implements IEditForm

    Dim tatoEntita As DRUHpokladny = Nothing
    Dim myConfig As clsKonfiguraceUser

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return Nothing
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal Value As Integer)
            myContext = GetContext(True)
            If Value = 0 Then
                tatoEntita = New DRUHpokladny
            Else
                tatoEntita = FindByID(Of DRUHpokladny)(Value, myContext)
            End If
        End Set
    End Property

    Private Sub frmPokladna_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(sender As Object, e As System.Windows.Forms.ConvertEventArgs)
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmPokladna_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("prvnikroky")
    End Sub

End Class
