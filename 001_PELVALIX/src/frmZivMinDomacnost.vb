' Edit form for one ZMDOMACNOST record: the ID setter opens a data context and creates or loads
' the entity, Load binds it to bsData, and prepareToSave writes pending edits back into it. Set ID
' before showing the form, or Load binds Nothing.
Imports PELVALIX.PSP
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient

Public Class frmZivMinDomacnost
    Implements IEditForm
    Dim tatoEntita As ZMDOMACNOST = Nothing
    Private myConfig As PELVALIX.clsKonfiguraceUser
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            ' An ID of 0 starts a new, unsaved record instead of a lookup.
            If value = 0 Then
                tatoEntita = New ZMDOMACNOST
            Else
                tatoEntita = FindByID(Of ZMDOMACNOST)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                ' Assigning to ID here sets the Get result, so no entity yields 0.
                ID = 0
            Else
                ID = tatoEntita.ID
            End If
        End Get
    End Property

    Private Sub frmZMDOMACNOST_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(sender As Object, e As ConvertEventArgs)
        'Pokud je vybrana prazdna oznacnik, tak uj jeho ID = 0, je treba z toho udelat null
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validation comes first so that EndEdit then commits the bound control values into the
        ' entity; this method never returns False.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmZMDOMACNOST_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("prvnikroky")
    End Sub
End Class
