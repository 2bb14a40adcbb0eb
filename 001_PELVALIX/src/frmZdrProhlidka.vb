''' <summary>
''' Edit form for a single ZDRAVOTNIPROHLIDKA entity. Assigning ID obtains a fresh context from
''' GetContext(True), then creates a new entity for 0 or loads the existing one through FindByID, so
''' ID must be set before the form loads and shows. Load binds that entity to bsData. Shown links
''' the PRACOVNIK given in the Pracovnik field, but only when the entity has none and Pracovnik is
''' positive. prepareToSave validates and commits pending binding edits, then reports True.
''' </summary>
Public Class frmZdrProhlidka
    Implements IEditForm

    Dim tatoEntita As ZDRAVOTNIPROHLIDKA = Nothing
    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            Me.myContext = GetContext(True)
            If value = 0 Then
                'Nový záznam - vytvoříme novou entitu
                tatoEntita = New ZDRAVOTNIPROHLIDKA
            Else
                'Edit záznamu - načteme entitu podle ID
                tatoEntita = FindByID(Of ZDRAVOTNIPROHLIDKA)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property

    Public Pracovnik As Integer

    Private Sub frmZdrProhlidka_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.bsData.DataSource = tatoEntita

        NastavMaxLength(Me)

    End Sub

    Private Sub frmZdrProhlidka_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If (tatoEntita.PRACOVNIKPRACOVNIK Is Nothing) And (Me.Pracovnik > 0) Then
            tatoEntita.PRACOVNIKPRACOVNIK = FindByID(Of PRACOVNIK)(Me.Pracovnik, myContext)
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        Me.bsData.EndEdit()
        prepareToSave = True
    End Function

    Private Sub frmZdrProhlidka_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub
End Class
