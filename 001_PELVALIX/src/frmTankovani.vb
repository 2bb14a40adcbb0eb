''' <summary>
''' Edits one TANKOVANI record: setting ID gets a context and either creates a new entity (for 0) or
''' loads one by ID, then Load fills the car and worker pickers and binds that entity to bsData. ID
''' must be set before Load, since Load reads myContext and tatoEntita.
''' </summary>
Public Class frmTankovani
    Inherits frmBasicEdit
    Implements IEditForm
    Private tatoEntita As TANKOVANI = Nothing
    Private myConfig As clsKonfiguraceUser

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0

            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(value As Integer)
            ' The same context serves the lookup below and the car query in Load.
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New TANKOVANI

                Return
            End If
            tatoEntita = FindByID(Of TANKOVANI)(value, myContext)

        End Set
    End Property


    Private Sub frmTankovani_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each car is listed as its SPZ, a space, then POPIS, sorted by SPZ and then POPIS.
        Dim vsechnyAuta = From a In myContext.Autos Order By a.SPZ, a.POPIS Select New With {.ID = a.ID, .NAZEV = a.SPZ & " " & a.POPIS}
        PripojCombo(cmbAuto, vsechnyAuta.ToDictionary(Of Integer?, String)(Function(f) f.ID, Function(f) f.NAZEV), "key", "value", bsData, "AUTO")
        PripojSearchLookUpEditImageRIP(cmbPracovnik2, VsechnyPecovatelkyList, bsData, "PRACOVNIK", True, False, False, False)
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate pushes the focused control's pending value, and EndEdit then writes bsData's
        ' edits into the entity.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmTankovani_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("prvnikroky")

    End Sub
End Class
