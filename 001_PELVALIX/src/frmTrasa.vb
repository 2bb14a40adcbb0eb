' Edit form for one TRASY record. Setting ID opens a new context and either creates a blank entity
' (for 0) or loads the existing one. Load then binds that entity to bsData, so ID must be set
' before the form is shown.
Partial Friend Class frmTrasa
    Implements IEditForm

    Private tatoEntita As TRASY

    Overrides Property ID As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(value As Integer)
            ' Each assignment replaces myContext, and the lookup below uses the new context.
            myContext = GetAnotherContext()
            If value = 0 Then
                tatoEntita = New TRASY
            Else
                tatoEntita = FindByID(Of TRASY)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmTrasa_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' This reads tatoEntita directly, so it fails if ID was never set.
        If tatoEntita.ID = 0 Then
            Me.Text = "Nová rozvozová trasa"
        Else
            Me.Text = "Úprava trasy " & tatoEntita.NAZEV
        End If
        PripojComboImage(cmbBarva, CreateBarvyDictionary(), Me.bsData, "BARVA", CreateBarvyImageList(), True)
        cmbBarva.Properties.NullText = "(bez barvy)"

        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)

    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        ' EndEdit writes pending control values into tatoEntita before the save continues.
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("")
    End Sub

End Class
