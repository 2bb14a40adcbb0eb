''' <summary>
''' Chooses how a barcode reader is paired: fixed to one worker picked from a lookup, or left open
''' so each worker scans their own barcode. Load fills the worker lookup and selects the placeholder
''' entry at index 0, which runs the selection handler. That handler sets the description text, the
''' ZpusobParovani string and whether the worker lookup is shown. OK copies the lookup value into
''' myPracovnikID only when it is an Integer.
''' </summary>
Public Class frmParovaniCteckyDialog
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbParovani.SelectedIndexChanged

        If cmbParovani.SelectedIndex = 0 Then
            lblPopis.Text = "Zvolte si, prosím, jednu z možností výše"

            ZpusobParovani = ""

            cmbPracovnik2.Visible = False

        ElseIf cmbParovani.SelectedIndex = 1 Then
            lblPopis.Text = "V tomto případě bude čtečka přiřazena pracovníkovi, kterého ihned zvolíte. Všechny nasnímané kódy budou považovány za kódy nasnímané tímto pracovníkem."

            ZpusobParovani = "natvrdo"
            cmbPracovnik2.Visible = True


        ElseIf cmbParovani.SelectedIndex = 2 Then
            lblPopis.Text = "V tomto případě nebude čtečka implicitně přiřazena. Pracovník, který ji bude chtít použít, bude muset zadat svůj čárový kód pracovníka."

            ZpusobParovani = "kódem"
            cmbPracovnik2.Visible = False
        End If


    End Sub

    Private Sub frmParovaniCteckyDialog_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        modDevExpress.PripojSearchLookUpEditImageRIP(Me.cmbPracovnik2, PELVALIX.modul.CreatePracovniciCombo(), Nothing, "", True, False, False, False)

        cmbParovani.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Holds "", "natvrdo" or "kódem" for the selected index 0, 1 or 2.
    ''' </summary>
    Public ZpusobParovani As String = ""
    Public myPracovnikID As Integer = 0
    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Dim x As Object
        x = cmbPracovnik2.EditValue
        ' An empty or non-Integer selection leaves myPracovnikID at its earlier value, which is 0
        ' unless it was set before.
        If x IsNot Nothing AndAlso TypeOf x Is Integer Then
            myPracovnikID = cmbPracovnik2.EditValue
        End If
    End Sub
End Class
