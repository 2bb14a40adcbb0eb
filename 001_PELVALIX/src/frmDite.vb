''' <summary>
''' Edits one DETI entity. Setting ID creates a context and either loads the entity or creates a new
''' one, so it must happen before Load binds the entity to bsData. Shown assigns the PRACOVNIK given
''' by the Pracovnik field when none is set. prepareToSave commits pending binding edits.
''' </summary>
Public Class frmDite

    Inherits frmBasicEdit

    Implements IEditForm

    Private tatoEntita As DETI = Nothing

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New DETI
            Else
                tatoEntita = FindByID(Of DETI)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmDite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Public Pracovnik As Integer
    Private Sub frmDite_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Pracovnik must be set before the form is shown, and a value of 0 or less leaves the
        ' relation empty.
        If tatoEntita.PRACOVNIKPRACOVNIK Is Nothing And Pracovnik > 0 Then
            tatoEntita.PRACOVNIKPRACOVNIK = FindByID(Of PRACOVNIK)(Me.Pracovnik, myContext)
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        Me.bsData.EndEdit()

        Return True
    End Function

    Private Sub frmHelpRequested(sender As System.Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub


End Class
