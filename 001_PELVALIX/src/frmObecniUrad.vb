''' <summary>
''' Edit form for a single DONATOR record, built the same way as the LEKAR form. Assigning ID
''' fetches the context and either looks the record up or, for 0, creates a new one. The load
''' handler binds the form's controls to that record. prepareToSave flushes control edits into the
''' record before the save, and the help key opens the main-window topic.
''' </summary>
Public Class frmObecniUrad
    Implements PELVALIX.IEditForm

    Private tatoEntita As DONATOR = Nothing

    Private myConfig As clsKonfiguraceUser


    Public Overrides Property ID() As Integer Implements PELVALIX.IEditForm.ID
        Set(ByVal value As Integer)
            ' The context is obtained on every ID assignment, before the record is created or
            ' looked up.
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New DONATOR
            Else
                tatoEntita = FindByID(Of DONATOR)(value, myContext)
            End If
        End Set
        Get
            ' 0 stands for "nothing loaded yet".
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property



    Private Sub frmUrad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ID must already be assigned here, because this binding uses the record that the setter
        ' created or found.
        bsData.DataSource = tatoEntita

        NastavMaxLength(Me)
    End Sub


    Private Sub comboboxParse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' For example, a combo that returns 0 is parsed to Nothing, so the bound property gets no
        ' value instead of key 0.
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' The order matters: Validate commits the active control's text, and only then does
        ' EndEdit write the current edit into tatoEntita.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmUrad_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("hlavniokno")
    End Sub
End Class
