' Edits one STAT_UKONY record. Setting ID opens a fresh context and either loads the record or
' creates a new one for 0, so ID must be set before Load, which queries UKONs in that same
' context. Load fills a combo with UKONs sorted by NAZEV and binds it to the record's UKON field.
' Saving only validates and commits the binding.
Imports DevExpress.XtraEditors.Repository
Public Class frmUkonMimoEvid
    Implements IEditForm

    Private tatoEntita As STAT_UKONY = Nothing
    Private myConfig As clsKonfiguraceUser

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal Value As Integer)
            myContext = GetContext(True)
            If Value = 0 Then
                tatoEntita = New STAT_UKONY
            Else
                tatoEntita = FindByID(Of STAT_UKONY)(Value, myContext)
            End If
        End Set
    End Property

    Private Sub frmUkonMimoEvid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim mypozadavku = From u In myContext.UKONs Order By u.NAZEV
        Dim myUkony = mypozadavku. _
                   Select(Function(u) New With {.ID = u.ID, .NAZEV = u.NAZEV}). _
                   ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)

        ' Key 0 with a blank name is the empty choice. Add throws if a UKON already has ID 0.
        myUkony.Add(0, " ")

        PripojCombo(cmbUkon, myUkony, "key", "value", bsData, "UKON")

        With cmbUkon.DataBindings(0)
            ' Parse runs when the combo value is written back to the record.
            AddHandler .Parse, AddressOf comboboxParse
        End With
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub
    Private Sub comboboxParse(sender As Object, e As ConvertEventArgs)
        ' Choosing the blank entry gives 0, which becomes Nothing, so UKON is left empty instead
        ' of pointing at ID 0.
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub
    Protected Overrides Function prepareToSave() As Boolean
        ' Nejsou vyžadovány žádné kontroly
        Me.Validate()
        ' EndEdit pushes pending combo and editor values into tatoEntita, and the save is never
        ' refused.
        Me.bsData.EndEdit()
        Return True
    End Function

    Private Sub frmUkonMimoEvid_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("Evidencepece")
    End Sub
End Class
