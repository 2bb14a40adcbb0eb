''' <summary>
''' Edits one UKON_KATEGORIE record and the checklist of UKON entries allowed for it. Setting ID
''' opens a context and either creates the entity or loads it, so ID must be set before Load, which
''' binds the entity and fills the checklist. Each checked-state change records that item's UKON in
''' modifikovane. On save, the base class stores the category first, and then SaveUkony passes the
''' allowed, denied and changed UKON IDs to SetKategoriUkony.
''' </summary>
Public Class frmUkonKategorie
    Implements IEditForm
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
                tatoEntita = New UKON_KATEGORIE
            Else
                tatoEntita = FindByID(Of UKON_KATEGORIE)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmUkonKategorie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
        LoadUkony()
    End Sub

    Private Sub LoadUkony()
        Dim lisUkony As List(Of SpUkonyZKategorieResult)
        ' A new category has no stored links yet, so every UKON is listed by name through the
        ' result's constructor instead of calling the stored procedure.
        If tatoEntita.ID = 0 Then
            lisUkony = New List(Of SpUkonyZKategorieResult)
            For Each u As UKON In (From f In myContext.UKONs Order By f.NAZEV)
                lisUkony.Add(New SpUkonyZKategorieResult(u.ID, u.NAZEV))
            Next
        Else
            lisUkony = myContext.SpUkonyZKategorie(tatoEntita.ID).ToList
        End If
        For Each fu In lisUkony
            chlUkony.Items.Add(fu, fu.ALLOWED)
        Next
    End Sub

    Private Sub SaveUkony()
        Dim allow As New List(Of Integer)
        Dim deny As New List(Of Integer)
        ' Every item goes into exactly one of allow or deny, and only Checked counts as allowed,
        ' so an indeterminate state lands in deny.
        For Each x As DevExpress.XtraEditors.Controls.CheckedListBoxItem In chlUkony.Items
            If x.CheckState = CheckState.Checked Then
                allow.Add(DirectCast(x.Value, SpUkonyZKategorieResult).UKON)
            Else
                deny.Add(DirectCast(x.Value, SpUkonyZKategorieResult).UKON)
            End If
        Next
        tatoEntita.SetKategoriUkony(allow.ToArray, deny.ToArray, modifikovane.ToArray)
    End Sub

    Private Sub frmUkonKategorie_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        PELVALIX.Napoveda("")
    End Sub

    Private tatoEntita As UKON_KATEGORIE = Nothing
    Private modifikovane As New List(Of Integer)
    Private Sub chlUkony_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles chlUkony.ItemCheck
        Try
            Dim it As DevExpress.XtraEditors.Controls.CheckedListBoxItem = chlUkony.GetItem(e.Index)
            Dim sp As SpUkonyZKategorieResult = DirectCast(it.Value, SpUkonyZKategorieResult)
            ' Each UKON is kept once however often it is toggled, so ticking and then unticking an
            ' item still reports it as changed.
            If Not modifikovane.Contains(sp.UKON) Then
                modifikovane.Add(sp.UKON)
            End If
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try

    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate and EndEdit push pending edits from the bound controls into tatoEntita before
        ' the base save runs.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' The ticked tasks are stored under the category's ID, so the category is saved first.
        If Not MyBase.SaveData(False) Then Return False
        SaveUkony()
        If AndClose Then Me.Close()
        Return True
    End Function
End Class
