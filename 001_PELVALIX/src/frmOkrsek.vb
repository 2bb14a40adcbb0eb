' Edit form for a single OKRSEK record. Setting ID either creates a new entity (for 0) or loads
' one through a freshly obtained context. The Load handler binds the combos and bsData to that
' entity, so ID must be set before the form loads. Before saving, prepareToSave pushes pending
' edits into the entity and turns the colour value -1 into Nothing.
Imports PELVALIX.modDevExpress
Public Class frmOkrsek
    Implements IEditForm

    Dim tatoEntita As OKRSEK = Nothing
    Dim myConfig As clsKonfiguraceUser

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            ' Reports 0 while no entity is assigned, the same value the setter treats as a new
            ' record.
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            ' The context is replaced on every set, so the loaded entity belongs to the new
            ' context.
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New OKRSEK
            Else
                tatoEntita = FindByID(Of OKRSEK)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmOkrsek_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load


        'Pripoj nastaveni komboru
        PripojSearchLookUpEditImageRIP(cmbPracovnik, CreatePracovniciCombo(), bsData, "PRACOVNIK", True, False, False, False)
        PripojSearchLookUpEditImageRIP(cmbZastupce, CreatePracovniciCombo(), bsData, "ZASTUPCE", True, False, False, False)
        PripojComboImage(cmbBarva, CreateBarvyDictionary(), bsData, "BARVA", CreateBarvyImageList(), True)
        cmbBarva.Properties.NullText = "(bez barvy)"

        ' This runs after the combos are attached, so they pick up the entity's current values
        ' once it is bound.
        bsData.DataSource = tatoEntita

        NastavMaxLength(Me)

    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate and EndEdit move the control values into tatoEntita first; otherwise the BARVA
        ' check below could see a stale value.
        Me.Validate()
        bsData.EndEdit()

        'jde o ComboImage, ktery obsahuje i hodnotu -1 (val -1)
        'vetsinou misto 0 se pouziva null, tj. Nothing
        'takze si to tady prepisu
        If tatoEntita.BARVA = -1 Then tatoEntita.BARVA = Nothing

        Return True

    End Function

    Private Sub frmOkrsek_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested

        Napoveda("Nastaveni_okrsku")

    End Sub

End Class
