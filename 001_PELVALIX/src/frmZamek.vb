' Edits a PELVALIX.LOCK entity in its own context. Setting ID to zero creates a new entity; any
' other value loads it by ID. Load then binds the entity to bsData and the lock-type combo. ID
' must be set before Load, because Load reads tatoEntita.ID and tatoEntita is Nothing until then.
' prepareToSave commits pending edits into the entity.
Partial Class frmZamek
    Implements IEditForm

    Private tatoEntita As PELVALIX.LOCK

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            ' Reads 0 while no entity is assigned.
            Return If(tatoEntita Is Nothing, 0, tatoEntita.ID)
        End Get
        Set(ByVal value As Integer)
            myContext = GetAnotherContext()
            If value = 0 Then
                tatoEntita = New PELVALIX.LOCK()
            Else
                tatoEntita = FindByID(Of PELVALIX.LOCK)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmKnihaDPS_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        PripojCombo(cmbDPS, VsechnyTypyZamku, "ID", "NAZEV", bsData, "TYPZAMKU")
        If tatoEntita.ID = 0 Then
            Me.Text = "Nový zámek"
        Else
            Me.Text = "Úprava zámku"
        End If
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate pushes the focused editor's value into the binding before EndEdit commits it.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("zamky")
    End Sub
End Class
