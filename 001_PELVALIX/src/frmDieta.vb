''' <summary>
''' Edits a single DIETA record bound through bsData: assigning ID loads or creates the entity, Load
''' binds it, and prepareToSave pushes pending control edits back into it.
''' </summary>
Public Class frmDieta
    Implements IEditForm

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            ' A zero ID creates a new, unsaved DIETA instead of looking one up.
            If value = 0 Then
                tatoEntita = New DIETA
            Else
                tatoEntita = FindByID(Of DIETA)(value, myContext)
            End If

        End Set
        Get
            If tatoEntita Is Nothing Then
                Return 0
            End If

            Return tatoEntita.ID
        End Get
    End Property

    Dim tatoEntita As DIETA = Nothing
    Dim myConfig As clsKonfiguraceUser
    Private Sub frmDieta_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' ID must be set before Load, or the binding source gets Nothing.
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub
    Private Sub comboboxParse(sender As Object, e As ConvertEventArgs)
        ' A bound value of 0 is stored as Nothing.
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean

        ' Validate runs before EndEdit so the focused control's value is committed; the result is
        ' always True.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmDieta_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("prvnikroky")
    End Sub
End Class
