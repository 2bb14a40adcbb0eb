' Edit form for one customizable KSS need record and its ordered list of detail items. Setting ID
' loads or creates the entity in a fresh context, Load binds it, and Shown attaches the topic from
' Tema, shows the area name and fills the detail list. Each detail button first saves the main
' record through SaveData. It then changes details through its own context or a stored procedure
' and reloads the list from SpKSSPotrebaDetailyCustomized.
Imports DevExpress.XtraEditors

Imports System.Data.Linq.SqlClient
Imports PELVALIX.mod9
Imports DevExpress.XtraEditors.ImageListBoxControl

Public Class frmKSSPotreba
    Inherits frmBasicEdit
    Implements IEditForm

    ''' <summary>
    ''' Bound entity; stays Nothing until ID is assigned, and the ID getter then returns 0.
    ''' </summary>
    Dim tatoEntita As KSSPOTREBA = Nothing
    ''' <summary>
    ''' Topic ID set by the caller before showing; used only when the entity has no topic yet.
    ''' </summary>
    Public Tema As Integer = 0

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            ' The entity found or created below belongs to this new context, which NactiDetaily
            ' also queries.
            myContext = GetContext(True)
            If value = 0 Then
                ' A new entity keeps ID 0 until it is saved.
                tatoEntita = New KSSPOTREBA
            Else
                Dim entita = FindByID(Of KSSPOTREBA)(value, myContext)
                ' Only records flagged CUSTOMIZED may be edited; others raise an exception to
                ' whoever assigns ID.
                If entita.CUSTOMIZED = False Then
                    Throw New Exception("Tato potřeba není editovatelná.")
                Else
                    tatoEntita = entita
                End If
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

    Private Sub frmKSSPotreba_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
        Me.MdiParent = frmStart
    End Sub

    Private Sub frmKSSPotreba_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Runs after Load has bound the entity, so ID must be assigned before the form is shown.
        If tatoEntita.KSSTEMA Is Nothing And Tema > 0 Then
            tatoEntita.KSSTEMA = mod9.FindByID(Of KSSTEMA)(Tema, myContext)
        End If
        ' The area name is read through the topic, so a topic must be attached by this point.
        txtOblast.Text = tatoEntita.KSSTEMA.KSSOBLAST.NAZEV
        NactiDetaily()
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate pushes pending editor values into the bindings before EndEdit commits them to
        ' the entity.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub NactiDetaily()
        ' ToList materializes the procedure result, so the list is a snapshot that each detail
        ' action reloads.
        Dim detaily = myContext.SpKSSPotrebaDetailyCustomized(tatoEntita.ID).ToList
        bsDetaily.DataSource = detaily
    End Sub

    Private Sub cmdNovy_Click(sender As System.Object, e As System.EventArgs) Handles cmdNovyDetail.Click
        ' Saving first gives a new record a real ID, which the detail's POTREBA key then points
        ' to.
        If SaveData(False) = False Then Exit Sub
        Dim m As String = "Zadejte, prosím, název nové detailní potřeby:"
        Dim t As String = "Nová detailní potřeba"
        Dim d As String = "(zadejte název)"
        Dim offset As Object = InputBox(m, t, d)
        ' An empty reply from InputBox ends the action without a message.
        If offset Is "" Then Exit Sub
        If String.IsNullOrEmpty(offset.ToString) Then
            ChyboveHlaseni("Název detailní potřeby musí být zadán.")
            Exit Sub
        End If
        Dim FKSSPOTREBADETAIL = New KSSPOTREBADETAIL
        FKSSPOTREBADETAIL.NAZEV = offset.ToString
        FKSSPOTREBADETAIL.POTREBA = tatoEntita.ID
        Dim aDB = GetContext(True)
        Try
            aDB.KSSPOTREBADETAILs.InsertOnSubmit(FKSSPOTREBADETAIL)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
            Exit Sub
        End Try
        SaveToDB(aDB, True, False)
        NactiDetaily()
    End Sub

    Private Sub btnUpravitDetail_Click(sender As Object, e As System.EventArgs) Handles btnUpravitDetail.Click
        If SaveData(False) = False Then Exit Sub
        If imlDetailniPotreby.SelectedIndex = -1 Then Exit Sub
        Dim aDB = mod9.GetContext(True)
        ' The selected row is a procedure result, so its ID is used to load the tracked entity
        ' into aDB, where the rename is saved.
        Dim zaznam As KSSPOTREBADETAIL = mod9.FindByID(Of KSSPOTREBADETAIL)(CType(imlDetailniPotreby.SelectedItem, SpKSSPotrebaDetailyCustomizedResult).ID.Value, aDB)
        Dim m As String = "Upravte, prosím, název detailní potřeby:"
        Dim t As String = "Detailní potřeba"
        Dim d As String = zaznam.NAZEV
        Dim offset As Object = InputBox(m, t, d)
        If offset Is "" Then Exit Sub
        If String.IsNullOrEmpty(offset.ToString) Then
            ChyboveHlaseni("Název detailní potřeby musí být zadán.")
            Exit Sub
        End If

        zaznam.NAZEV = offset.ToString
        mod9.SaveToDB(aDB, True, False)
        NactiDetaily()
    End Sub

    Private Sub btnSmazatDetail_Click(sender As Object, e As System.EventArgs) Handles btnSmazatDetail.Click
        If SaveData(False) = False Then Exit Sub
        If imlDetailniPotreby.SelectedIndex = -1 Then Exit Sub
        Dim aDB = mod9.GetContext(True)
        Dim zaznam As KSSPOTREBADETAIL = mod9.FindByID(Of KSSPOTREBADETAIL)(CType(imlDetailniPotreby.SelectedItem, SpKSSPotrebaDetailyCustomizedResult).ID.Value, aDB)

        ' Deletes only after the user confirms with Yes.
        If DotazovaciHlaseni(String.Format("Opravdu chcete smazat: {0}?", zaznam)) = MsgBoxResult.Yes Then
            aDB.KSSPOTREBADETAILs.DeleteOnSubmit(zaznam)
            mod9.SaveToDB(aDB, True, False)
            NactiDetaily()
        End If
    End Sub

    Private Sub btnDetailNahoru_Click(sender As Object, e As System.EventArgs) Handles btnDetailNahoru.Click
        If SaveData(False) = False Then Exit Sub
        If imlDetailniPotreby.SelectedIndex = -1 Then Exit Sub
        Dim aDB = mod9.GetContext(True)
        Dim zaznam As SpKSSPotrebaDetailyCustomizedResult = CType(imlDetailniPotreby.SelectedItem, SpKSSPotrebaDetailyCustomizedResult)
        ' A shift of -1 asks the procedure to move the item one place up in the stored order.
        aDB.SpKSSPotrebaDetailNovePoradi(zaznam.ID, -1)
        NactiDetaily()
        ' After reloading, the selection moves with the item, but not past the first row.
        If imlDetailniPotreby.SelectedIndex > 0 Then imlDetailniPotreby.SelectedIndex -= 1

    End Sub

    Private Sub btnDetailDolu_Click(sender As Object, e As System.EventArgs) Handles btnDetailDolu.Click
        If SaveData(False) = False Then Exit Sub
        If imlDetailniPotreby.SelectedIndex = -1 Then Exit Sub
        Dim aDB = mod9.GetContext(True)
        Dim zaznam As SpKSSPotrebaDetailyCustomizedResult = CType(imlDetailniPotreby.SelectedItem, SpKSSPotrebaDetailyCustomizedResult)
        myContext.SpKSSPotrebaDetailNovePoradi(zaznam.ID, 1)
        NactiDetaily()
        ' The selection follows the item downward, but not past the last row.
        If imlDetailniPotreby.SelectedIndex < imlDetailniPotreby.ItemCount - 1 Then imlDetailniPotreby.SelectedIndex += 1
    End Sub

    Private Sub frmKSSPotreba_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' Opens the help topic for custom KSS needs.
        mod9.Napoveda("Vlastni_potreby_KSS")
    End Sub

End Class
