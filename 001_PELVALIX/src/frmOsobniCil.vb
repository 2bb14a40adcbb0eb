''' <summary>
''' Edit form for one OSOBNICILE record. Setting ID opens a context with GetContext(True) and then
''' either loads the record with that key or creates an empty one when the key is 0. Load binds that
''' entity to bsData, so ID must be set before the form is shown. prepareToSave commits any pending
''' control edits into the entity and returns True.
''' </summary>
Public Class frmOsobniCil
    Implements PELVALIX.IEditForm


#Region "Variables"
    Dim tatoEntita As OSOBNICILE = Nothing
    Dim myConfig As clsKonfiguraceUser
#End Region

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            ' While no entity has been loaded, the getter returns 0, the same value the setter
            ' reads as a request for a new record.
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            myContext = GetContext(True)

            If value = 0 Then
                tatoEntita = New OSOBNICILE
            Else
                tatoEntita = FindByID(Of OSOBNICILE)(value, myContext)
            End If
        End Set

    End Property

#Region "Form events"
    Private Sub frmOsobniCil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

#End Region

    Private Sub comboboxParse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs) 'parsuje hodnotu 0 na Null
        ' A bound value of 0 becomes Nothing. For example, selecting the item with value 0 clears
        ' the bound property instead of storing key 0.
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate runs first so the value in the focused control is written to the binding.
        ' EndEdit then commits it into tatoEntita.
        Me.Validate()
        Me.bsData.EndEdit()
        Return True
    End Function

    Private Sub frmOsobniCil_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("prvnikroky")
    End Sub
End Class
