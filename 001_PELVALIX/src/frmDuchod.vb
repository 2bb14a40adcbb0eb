' Edit form for one DUCHOD record. Setting ID chooses the record, loading the form binds it to
' bsData, and prepareToSave pushes the bound edits back into it. ID must be set before the form
' loads, or bsData gets Nothing as its source.
Imports System.Windows.Forms

Public Class frmDuchod
    Implements IEditForm

    Private tatoEntita As DUCHOD = Nothing
    Private myConfig As clsKonfiguraceUser

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            ' Returns 0 while no record has been chosen, the same value the setter uses to mean a
            ' new record.
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            ' A value of 0 creates a new, unsaved DUCHOD instead of looking one up.
            If value = 0 Then
                tatoEntita = New DUCHOD
            Else
                tatoEntita = FindByID(Of DUCHOD)(value, myContext)
            End If

        End Set
    End Property

    Private Sub frmDuchod_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(sender As Object, e As ConvertEventArgs)
        If CInt(e.Value) = 0 Then e.Value = Nothing
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate runs before EndEdit so the control that still has focus commits its text first.
        ' Otherwise the last edit would not reach tatoEntita.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmDuchod_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("prvnikroky")
    End Sub

End Class
