' Edit form for one ZdrojKontaktu record: setting ID loads or creates the entity in a fresh data
' context, Load binds it to bsData, and prepareToSave commits pending edits into it. ID must be
' set before the form loads, since Load binds whatever tatoEntita then holds.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports PELVALIX.PSP

Public Class frmZdrojKontaktu
    Implements IEditForm
    Dim tatoEntita As ZdrojKontaktu = Nothing
    Private myConfig As PELVALIX.clsKonfiguraceUser

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            ' Zero means a new record; any other value is looked up in the context just obtained.
            If value = 0 Then
                tatoEntita = New ZdrojKontaktu
            Else
                tatoEntita = FindByID(Of ZdrojKontaktu)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                ' Inside Get, assigning to the property name sets its return value, so a form with
                ' no entity reports 0.
                ID = 0
            Else
                ID = tatoEntita.ID
            End If
        End Get
    End Property

    Private Sub frmZdrojKontaktu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        ' Validate runs control validation and EndEdit pushes pending bound values into the
        ' entity; the result is always True.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmZdrojKontaktu_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("prvnikroky")
    End Sub
End Class
