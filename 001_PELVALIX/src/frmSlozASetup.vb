' Edits the user's settings for bank accounts, the bank, the owner's address, the distribution
' method, the contract number and the file name. On load the form takes the shared settings object
' from clsKonfiguraceUser.GetSingleton and copies each value into its controls. OK copies the
' controls back through Zapis and saves, while Cancel closes without writing anything. Option
' Strict Off lets the distribution method move between its stored text form and the combo's
' numeric index by implicit conversion.
Option Strict Off
Option Explicit On

Partial Friend Class frmSlozASetup
	Inherits System.Windows.Forms.Form
	
	Private IsInitializing As Boolean = True
	''' <summary>
	''' Stays Nothing until the Load handler runs, so Zapis must only be called after the form has
	''' loaded.
	''' </summary>
	Private myuserSettings As clsKonfiguraceUser = Nothing

    Public Sub Zapis()

        myuserSettings.ucet1 = txtUcet1.Text
        myuserSettings.ucet2 = txtUcet2.Text
        myuserSettings.kodbanky = txtKodBanky.Text
        myuserSettings.ks = txtKS.Text
        myuserSettings.nazevasidlobanky = txtNazevASidloBanky.Text
        myuserSettings.adresamajitele1 = txtAdresaMajitele1.Text
        myuserSettings.adresamajitele2 = txtAdresaMajitele2.Text
        myuserSettings.ulicemajitele = txtUliceMajitele.Text
        myuserSettings.ObecMajitele = txtObecMajitele.Text
        myuserSettings.PscMajitele = txtPscMajitele.Text
        ' The combo index is zero-based while the stored code is one-based, so index 2 is saved as
        ' 3.
        myuserSettings.ZpusobDistribuce = cmbZpusobDistribuce.SelectedIndex + 1
        myuserSettings.CisloSmlouvy = txtCisloSmlouvy.Text
        myuserSettings.NazevSouboru = txtNazevSouboru.Text

        myuserSettings.Save()

    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        mod9.Napoveda("emitace")
    End Sub

    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Zapis()
        Me.Close()
    End Sub

    Private Sub frmSlozASetup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        myuserSettings = clsKonfiguraceUser.GetSingleton

        Call Center(Me)

        txtUcet1.Text = myuserSettings.ucet1
        txtUcet2.Text = myuserSettings.ucet2
        txtKodBanky.Text = myuserSettings.kodbanky
        txtKS.Text = myuserSettings.ks
        txtNazevASidloBanky.Text = myuserSettings.nazevasidlobanky
        txtAdresaMajitele1.Text = myuserSettings.adresamajitele1
        txtAdresaMajitele2.Text = myuserSettings.adresamajitele2
        txtUliceMajitele.Text = myuserSettings.ulicemajitele

        txtObecMajitele.Text = myuserSettings.ObecMajitele
        txtPscMajitele.Text = myuserSettings.PscMajitele
        cmbZpusobDistribuce.Items.Add("01 - objednatel převezme")
        cmbZpusobDistribuce.Items.Add("02 - zhotovitel zašle objednateli")
        cmbZpusobDistribuce.Items.Add("03 - zhotovitel rozesílá obyč. (po jedné)")
        cmbZpusobDistribuce.Items.Add("04 - zhotovitel rozesílá obyč. (po shodných)")
        cmbZpusobDistribuce.Items.Add("05 - zhotovitel rozesílá dopor. (po jedné)")
        cmbZpusobDistribuce.Items.Add("06 - zhotovitel rozesílá dopor. (po shodných)")

        ' An empty stored code falls back to 1, which selects the first item instead of failing
        ' the numeric conversion below.
        If String.IsNullOrEmpty(myuserSettings.ZpusobDistribuce) = True Then myuserSettings.ZpusobDistribuce = "1"

        ' Runs after the six items have been added, so the index is in range; a stored "4" selects
        ' index 3, the "04" entry.
        cmbZpusobDistribuce.SelectedIndex = CDbl(myuserSettings.ZpusobDistribuce) - 1
        txtCisloSmlouvy.Text = myuserSettings.CisloSmlouvy
        txtNazevSouboru.Text = myuserSettings.NazevSouboru

    End Sub

End Class
