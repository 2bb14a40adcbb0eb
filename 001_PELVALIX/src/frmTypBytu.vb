' Edits one TYPBYTU record: setting ID creates a new entity for 0 or loads the stored one, Load
' binds it to bsData, and prepareToSave commits pending edits. ID must be set before Load,
' otherwise bsData is bound to Nothing.
Imports DevExpress.XtraGrid

Public Class frmTypBytu
    Inherits frmBasicEdit
    Implements IEditForm

    Dim tatoEntita As TYPBYTU = Nothing
    Dim myConfig As clsKonfiguraceUser

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            ' Each ID assignment takes a fresh context from GetContext; 0 means a new record and
            ' any other value is looked up in that context.
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New TYPBYTU
            Else
                tatoEntita = FindByID(Of TYPBYTU)(value, myContext)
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

    Private Sub frmTypBytu_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.bsData.DataSource = tatoEntita

        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(sender As Object, e As ConvertEventArgs)
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean

        ' Validate pushes the focused control's value into its binding before EndEdit commits all
        ' pending values into the entity.
        Me.Validate()
        Me.bsData.EndEdit()

        Return True
    End Function


    Private Sub frmTypBytu_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("prvnikroky")
    End Sub
End Class
