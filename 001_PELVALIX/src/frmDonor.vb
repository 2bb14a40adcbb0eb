' Edits one DONOR record: setting ID loads it from the shared context or creates a new one, Load
' binds it to bsData, and prepareToSave commits pending control edits to it.
Option Explicit On
Imports System.ComponentModel.DataAnnotations

Public Class frmDonor
    Inherits frmBasicEdit
    Implements IEditForm

    Private tatoEntita As DONOR = Nothing
    Private myConfig As clsKonfiguraceUser


#Region "ID"

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            ' Reports 0 until ID has been set.
            If tatoEntita Is Nothing Then Return 0
            Return tatoEntita.ID
        End Get
        Set(value As Integer)
            myContext = GetContext(True) 'nadřazené okno formuláře má vlastní myContext jen si ho vezmu
            ' Zero creates a new DONOR instead of looking one up.
            If value = 0 Then
                tatoEntita = New DONOR()
            Else
                tatoEntita = FindByID(Of DONOR)(value, myContext)
            End If
        End Set
    End Property

#End Region

    Private Sub frmDonor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ID must be set before Load, or nothing gets bound.
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(sender As Object, e As ConvertEventArgs)
        ' A combo value of 0 is stored as Nothing.
        If CInt(e.Value) = 0 Then e.Value = Nothing
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Pushes typed values into tatoEntita, and always returns True.
        Validate()
        bsData.EndEdit()

        Return True
    End Function


    Private Sub frmDonor_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Nastaveni_okrsku")
    End Sub
End Class
