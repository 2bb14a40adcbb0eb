''' <summary>
''' Edit form for one PRACOVISTE record. Setting ID picks the entity, new for 0 or looked up in the
''' GetContext(True) context, and Load binds it to bsData with a district combo whose blank entry 0
''' the Parse handler stores as Nothing.
''' </summary>
Public Class frmPracoviste
    Inherits PELVALIX.frmBasicEdit
    Implements IEditForm

    Private tatoEntita As PRACOVISTE = Nothing
    Private myConfig As clsKonfiguraceUser


    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            ' Load binds whatever tatoEntita holds, so ID must be set before the form loads.
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New PRACOVISTE
            Else
                tatoEntita = FindByID(Of PRACOVISTE)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then Return 0 Else Return tatoEntita.ID
        End Get
    End Property

    Private Sub frmPracoviste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim okrsky As Dictionary(Of Integer?, String) = VsechnyOkrsky.OrderBy(Function(o) o.NAZEV).Select(Function(o) New With {.ID = o.ID, .NAZEV = o.NAZEV}).ToDictionary(Function(p) CType(p.ID, Integer?), Function(p) p.NAZEV)
        ' Blank entry for "no district"; Add throws if a real district already has ID 0.
        okrsky.Add(0, " ")
        PripojCombo(cmbOkrsek, okrsky, "key", "value", Me.bsData, "OKRSEK")
        AddHandler Me.cmbOkrsek.DataBindings.Item(0).Parse, AddressOf Me.comboboxParse
        bsData.DataSource = tatoEntita


        NastavMaxLength(Me)
    End Sub

    Private Sub comboboxParse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' Blank choice 0 becomes Nothing in OKRSEK; other keys, e.g. 5, pass unchanged.
        If CInt(e.Value) = 0 Then
            e.Value = Nothing
        End If
    End Sub


    Protected Overrides Function prepareToSave() As Boolean
        ' Pushes pending control edits into tatoEntita before reporting readiness.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmPracoviste_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Nastaveni_pracovist")
    End Sub

End Class
