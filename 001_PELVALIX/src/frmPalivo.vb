''' <summary>
''' Edit form for one Palivo record, built the same way as the personal-goal form. The ID setter
''' loads the record with the given key through a new context, or creates a new Palivo for 0. Load
''' binds that entity to bsData and sets control length limits. prepareToSave pushes control edits
''' into the entity and always returns True.
''' </summary>
Public Class frmPalivo
    Implements PELVALIX.IEditForm

    Dim tatoEntita As Palivo = Nothing
    Dim myConfig As clsKonfiguraceUser

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            myContext = GetContext(True)

            ' Key 0 means a new record, and the entity is created without being looked up in
            ' myContext.
            If value = 0 Then
                tatoEntita = New Palivo
            Else
                tatoEntita = FindByID(Of Palivo)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmPalivo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub


#Region "Funkce"

    Private Sub comboboxParse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs) 'parsuje hodnotu 0 na Null
        ' CInt turns the converted value into a number. Zero is then replaced by Nothing so that
        ' "no selection" is stored as null.
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Without this Validate and EndEdit pair, text still being typed in the focused control
        ' would not reach the Palivo entity.
        Me.Validate()
        Me.bsData.EndEdit()
        Return True
    End Function
#End Region


    Private Sub frmPalivo_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("prvnikroky")
    End Sub
End Class
