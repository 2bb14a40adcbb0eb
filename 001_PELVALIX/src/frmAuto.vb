''' <summary>
''' Edit form for one Auto entity. Setting ID opens a context and either loads the entity or creates
''' a new one. Load then fills the fuel combo and binds bsData to that entity, so ID must be set
''' before the form loads. prepareToSave commits pending edits.
''' </summary>
Public Class frmAuto : Inherits frmBasicEdit : Implements IEditForm

    Dim tatoEntita As Auto = Nothing
    Dim myConfig As clsKonfiguraceUser

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            myContext = GetContext(True)
            ' For an Integer, Nothing equals 0, so an ID of 0 starts a new Auto instead of a
            ' lookup.
            If value = Nothing Then
                tatoEntita = New Auto
            Else
                tatoEntita = FindByID(Of Auto)(value, myContext)
            End If
        End Set
        Get
            Return If(tatoEntita Is Nothing, Nothing, tatoEntita.ID)
        End Get
    End Property

    Private Sub frmAuto_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim paliva = (From p As Palivo In myContext.Palivos Order By p.NAZEV Select p.ID, p.NAZEV).ToDictionary(Function(p) New Integer?(p.ID), Function(p) p.NAZEV)
        ' Key 0 with blank text acts as the empty choice; comboboxParse turns it back into
        ' Nothing.
        paliva.Add(0, " ")
        PripojCombo(cmbPalivo, paliva, "key", "value", bsData, "PALIVO")

        AddHandler CType(cmbPalivo.DataBindings.Item(0), Binding).Parse, AddressOf comboboxParse

        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If CInt(e.Value) = 0 Then e.Value = Nothing 'Bindovaný controll (rodičovský závazek) je NOT NULL a tedy nepřijde s hodnotou (Nothing). Místo toho se objeví 0 jako "(Prázdná položka comboboxu)", což se neslučuje s pravidlem. Tato procedura tedy převede 0 na Nothing 
    End Sub

    Protected Overrides Function prepareToSave() As Boolean

        ' Validate pushes the focused control's value into its binding before EndEdit commits it
        ' to the entity.
        Validate()
        bsData.EndEdit()
        Return True

    End Function

    Private Sub frmAuto_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Nastaveni_okrsku")
    End Sub
End Class
