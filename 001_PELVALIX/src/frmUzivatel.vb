''' <summary>
''' An editing form for one OBEDY record. It creates the record or looks it up by NAZEV, binds it to
''' the controls, and on save creates or updates the matching database user before submitting. The
''' ID setter is the only place that sets tatoEntita and isNew, so it must run before Load, which
''' binds that entity. SaveData runs prepareToSave first, then the database-user calls, then
''' SaveToDB on the same myContext that the setter obtained.
''' </summary>
Public Class frmUzivatel


    Dim tatoEntita As OBEDY = Nothing
    Dim isNew As Boolean

    ''' <summary>
    ''' An empty string means a new record. Any other value is matched against NAZEV, and the getter
    ''' returns that NAZEV, or "" when nothing is loaded.
    ''' </summary>
    Public Shadows Property ID As String
        Set(ByVal value As String)
            myContext = GetContext(False)

            If value = "" Then
                'Novy zaznam
                isNew = True
                tatoEntita = New OBEDY
            Else
                isNew = False
                ' FirstOrDefault leaves tatoEntita as Nothing when no NAZEV matches, and isNew
                ' stays False in that case.
                tatoEntita = (From o In myContext.OBEDies Where (o.NAZEV = value)).FirstOrDefault
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return ""
            Else
                Return tatoEntita.NAZEV
            End If

        End Get
    End Property


    Private Sub frmUzivatel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetWindowSize()
        PripojCombo(cmbPracovnik, CreatePracovniciDictionary(), "key", "value", bsData, "PRACOVNIK")

        ' Binding happens after the combo is attached to bsData, so PRACOVNIK follows the entity
        ' once the data source is set.
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)

        ' An existing record keeps its login and password fixed and opens on the permissions tab.
        If Not isNew Then
            txtLogin.Enabled = False
            txtHeslo1.Enabled = False
            txtHeslo2.Enabled = False
            XtraTabControl.SelectedTabPage = tabOpravneni
        End If

        ' Without the Spravce right, both rights tabs are disabled. With it, each checkbox is
        ' enabled only when the current user holds the matching right, so nobody can grant a right
        ' they lack.
        If JePravo(PravaEnum.Spravce, "") Then
            chkSpravce.Enabled = JePravo(PravaEnum.Spravce, "")
            chkPracovnici.Enabled = JePravo(PravaEnum.Pracovnici, "")
            chkUkony.Enabled = JePravo(PravaEnum.CiselnikUkonu, "")
            chkZamkyPece.Enabled = JePravo(PravaEnum.ZamkyPece, "")
            chkZamkyZaznamu.Enabled = JePravo(PravaEnum.ZamkyKontroly, "")
            chkSetreni.Enabled = JePravo(PravaEnum.Setreni, "")
            chkKontroly.Enabled = JePravo(PravaEnum.Kontroly, "")
            chkKontakty.Enabled = JePravo(PravaEnum.Kontakty, "")
            chkStandardy.Enabled = JePravo(PravaEnum.STANDARDY, "")
            chkSmlouvy.Enabled = JePravo(PravaEnum.Smlouvy, "")
            chkStiznosti.Enabled = JePravo(PravaEnum.Stiznosti, "")
            chkGDPR.Enabled = JePravo(PravaEnum.GDPR, "")
            chkPlachta.Enabled = JePravo(PravaEnum.Plachta, "")
            chkDokumenty.Enabled = JePravo(PravaEnum.Dokumenty, "")
            chkLidskeZdroje.Enabled = JePravo(PravaEnum.LidskeZdroje, "")
            chkZamkyPeceKlient.Enabled = JePravo(PravaEnum.ZamkyKlient, "")
            chkZamkyIPP.Enabled = JePravo(PravaEnum.ZamkyIPP, "")
        Else
            tabOpravneni.PageEnabled = False
            tabPristupy.PageEnabled = False
        End If
        panCudliky.SetVisibleHistorieZaznamy(False)

        If UserName() = "sa" And Cloud.IsCloud() Then
            chkQRPoloha.Visible = True
        End If
    End Sub


    Protected Overrides Function prepareToSave() As Boolean
        ' The two password boxes are compared only for a new record, because they are disabled
        ' when editing.
        If isNew And Not (txtHeslo1.Text = txtHeslo2.Text) Then
            ChyboveHlaseni("Hesla nejsou v pořádku. Zadejte hesla znovu.")
            Return False
        End If

        ' Validate and EndEdit push pending control values into tatoEntita before the save reads
        ' it.
        tatoEntita.Vlastnik = UserName()
        Validate()
        bsData.EndEdit()
        Return True
    End Function


    Protected Overrides Function SaveData(Optional AndClose As Boolean = True) As Boolean
        If Not prepareToSave() Then Return False

        Try
            If isNew Then
                ' If creating the database user returns False, the method stops before
                ' InsertOnSubmit, so no record is queued without its user.
                If Not tatoEntita.CreateUserDB(myContext, txtHeslo1.Text) Then Return False

                tatoEntita.SetUserDBStatus(myContext)
                myContext.OBEDies.InsertOnSubmit(tatoEntita)
            Else
                tatoEntita.SetUserDBStatus(myContext)
            End If

        Catch ex As Exception
            ZobrazChybuVBalonu(ex.ToString, XtraTabControl)
            eprError.UpdateBinding()
            Return False
        End Try

        ' SaveToDB runs outside the Try, so its failure is reported through the return value
        ' rather than the balloon.
        If SaveToDB(myContext, False, False) Then
            If AndClose Then
                Close()
                Return True
            Else
                Return True
            End If
        Else
            ClosedByButton = False 'Tim zastavim ukladani tlacitkem OK
            eprError.UpdateBinding()
            Return False
        End If

    End Function

    Private Sub frmUzivatel_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' The help topic depends on the tab: the permissions page has its own topic, and every
        ' other tab shares the add-user topic.
        If XtraTabControl.SelectedTabPage.Equals(tabOpravneni) Then
            Napoveda("Opravneni")
        Else
            Napoveda("Pridani_uzivatele")
        End If
    End Sub

    Private Sub picQrKontroly_Click(sender As Object, e As EventArgs) Handles picQrKontroly.Click
        Napoveda("QR_kody_zaznam")
    End Sub

    Private Sub picQrKontakty_Click(sender As Object, e As EventArgs) Handles picQrKontakty.Click
        Napoveda("QR_detail")
    End Sub
End Class
