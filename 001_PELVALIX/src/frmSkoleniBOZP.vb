''' <summary>
''' Edits one SKOLENI record: setting ID opens a context and either creates a new entity or loads
''' the existing one, Load binds it to bsData, Shown attaches the PRACOVNIK given by Pracovnik when
''' none is set, and prepareToSave commits bound edits. ID must be set before the form loads, since
''' Load binds and Shown reads tatoEntita.
''' </summary>
Public Class frmSkoleniBOZP
    Implements IEditForm

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            ' For an Integer, Nothing equals 0, so ID 0 creates a new entity.
            If value = Nothing Then
                tatoEntita = New SKOLENI()
            Else
                tatoEntita = FindByID(Of SKOLENI)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return Nothing
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property

    Private tatoEntita As SKOLENI = Nothing
    ''' <summary>
    ''' Worker ID to preassign; 0 or less leaves the worker unset.
    ''' </summary>
    Public Pracovnik As Integer
    Private Sub frmSkoleniBOZP_Load(sender As Object, e As EventArgs) Handles Me.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub frmSkoleniBOZP_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If tatoEntita.PRACOVNIKPRACOVNIK Is Nothing And Pracovnik > 0 Then
            tatoEntita.PRACOVNIKPRACOVNIK = FindByID(Of PRACOVNIK)(Pracovnik, myContext)
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        'Tady je závislost na použitých prvcích – pokud nejsou všechny Bindovány
        bsData.EndEdit()
        Return True

    End Function

    Private Sub frmSkoleniBOZP_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub
End Class
