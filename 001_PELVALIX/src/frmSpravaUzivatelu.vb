''' <summary>
''' Lets the user see the entries recorded in OBEDies under their own Vlastnik value, create or
''' remove SQL Server logins and database users, and edit the rights of the selected entry. Loading
''' the form opens myContext, which every query and SQL command here shares, and then fills the
''' list. Filling the list calls the selection handler directly, and that handler loads the chosen
''' user's rights into the checkboxes and the two text boxes. Any change to those controls is
''' written back at once through NastavPravo, NastavPravoOkrsek or NastavPravoPokladna, keyed by the
''' text of the selected list item. Every selection, checkbox and text handler returns early while
''' IsInitializing is True.
''' </summary>
Friend Class frmSpravaUzivatelu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as True; while it stays True, the selection, checkbox and text handlers return at
    ''' once, so setting controls writes no rights and loads nothing.
    ''' </summary>
    Private IsInitializing As Boolean = True

    ''' <summary>
    ''' Stays Nothing until Load assigns it, so no list query or SQL command in this form can run
    ''' before Load.
    ''' </summary>
    Private myContext As DDataContext = Nothing

    ''' <summary>
    ''' Rebuilds the list with one NAZEV per OBEDies row whose Vlastnik equals modul.UserName, then
    ''' refreshes the rights panel to match.
    ''' </summary>
    Sub NaplnSeznamUzivatelu()

        ' The query is deferred and only reaches the database when the For Each below enumerates
        ' it; an empty result leaves the list empty.
        Dim obdky = From pr In myContext.OBEDies _
                    Where pr.Vlastnik = modul.UserName _
                    Select pr

        lstUzivatele.Items.Clear()
        For Each lzd In obdky
            lstUzivatele.Items.Add(lzd.NAZEV)
        Next

        ' After Clear and re-adding, no item is selected, so the handler sees an empty Text and
        ' disables the whole panel. Calling it directly keeps the panel in step with the list even
        ' if no selection event was raised.
        lstUzivatele_SelectedIndexChanged(lstUzivatele, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Escapes a value for a single-quoted T-SQL literal by doubling each apostrophe, e.g. O'Neil
    ''' becomes O''Neil, so the value cannot close the literal early.
    ''' </summary>
    Private Function TextProSql(ByVal hodnota As String) As String
        Return Replace(hodnota, "'", "''")
    End Function

    ''' <summary>
    ''' Escapes a value for a bracketed T-SQL identifier by doubling each closing bracket, e.g. a]b
    ''' becomes a]]b inside [ ].
    ''' </summary>
    Private Function NazevProSql(ByVal hodnota As String) As String
        Return Replace(hodnota, "]", "]]")
    End Function

    ''' <summary>
    ''' Removes the selected login in steps: an empty selection does nothing, the question comes
    ''' before the securityadmin check, and the application rights are removed only after the
    ''' server-side steps.
    ''' </summary>
    Private Sub cmdDelete_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdDelete.Click
        Dim jmeno As String

        jmeno = lstUzivatele.Text

        If jmeno = "" Then
            Exit Sub
        End If

        Message = DotazovaciHlaseni( _
            "Opravdu chcete odstranit uživatele <" & jmeno & "> z databáze?" & vbNewLine & vbNewLine & _
            "Pokud to provedete, tento uživatel se již nebude moci přihlásit.")
        If Message <> MsgBoxResult.Yes Then Exit Sub

        If Not JsemSecurityAdmin() Then
            ChyboveHlaseni( _
                "Oprávnění, které je fyzicky přiděleno tomuto účtu bohužel neumožňuje odstraňovat další uživatele " & _
                "v databázi." & vbNewLine & vbNewLine & _
                "(Pokud to chcete změnit, požádejte administrátora databázového serveru, " & _
                "aby Vás přidal do skupiny 'securityadmin')")
            Exit Sub
        End If

        Try
            ' Works from the database outward: the db_owner role membership goes first, then the
            ' database access, and the server login last.
            ExecuteActionCommand(myContext, "EXEC sp_droprolemember N'db_owner', N'" & TextProSql(jmeno) & "'", False)
            ExecuteActionCommand(myContext, "EXEC dbo.sp_revokedbaccess '" & TextProSql(jmeno) & "'", False)
            ExecuteActionCommand(myContext, "EXEC master.dbo.sp_droplogin @loginame = '" & TextProSql(jmeno) & "'", False)
            ' Err.Number is tested only once, after all three commands. spOdstranPrava, the list
            ' refresh and the success message run only when it is zero; otherwise its number and
            ' description are shown.
            If Err.Number = 0 Then 'v případě chyby má error číslo různé od nuly
                ExecuteActionCommand(myContext, "spOdstranPrava '" & TextProSql(jmeno) & "'", False)
                NaplnSeznamUzivatelu()
                InformacniHlaseni("Uživatel <" & jmeno & "> byl odstraněn z databáze.")
            Else
                ChyboveHlaseni("Při odstraňování uživatele došlo k chybě č. " & Err.Number & ", '" & _
                    Err.Description & "'" & vbNewLine & vbNewLine & _
                    "Je možné, že zadaný uživatel již v databázi neexistuje.")
            End If
        Catch ex As Exception
            ' Neřeší se.
        End Try

    End Sub

    ''' <summary>
    ''' Creates a login and a database user, both named by txtJmeno, with the password from
    ''' txtHeslo. It adds the user to db_owner, then sets up rights. An empty name does nothing, and
    ''' securityadmin is required.
    ''' </summary>
    Private Sub cmdNewUser_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdNewUser.Click
        Dim jmeno As String

        jmeno = txtJmeno.Text

        If jmeno = "" Then
            Exit Sub
        End If

        If Not JsemSecurityAdmin() Then
            ChyboveHlaseni( _
                "Oprávnění, které je fyzicky přiděleno tomuto účtu bohužel neumožňuje zřizovat další uživatele " & _
                "v databázi." & vbNewLine & vbNewLine & _
                "(Pokud to chcete změnit, požádejte administrátora databázového serveru, " & _
                "aby Vás přidal do skupiny 'securityadmin')")
            Exit Sub
        End If

        Try

            ' A server major version below 10 uses sp_addlogin with GlobaldbName as the default
            ' database. Version 10 and above use CREATE LOGIN with master as the default database
            ' and with the expiration and policy checks turned off.
            If SQLServerVersion(myContext) < 10 Then
                ExecuteActionCommand(myContext, "exec sp_addlogin N'" & TextProSql(jmeno) & "', '" & TextProSql(txtHeslo.Text) & "', '" & TextProSql(GlobaldbName) & "'", False)
            Else
                ExecuteActionCommand(myContext, String.Format("CREATE LOGIN [{0}] WITH PASSWORD=N'{1}', DEFAULT_DATABASE=[master], CHECK_EXPIRATION=OFF, CHECK_POLICY=OFF", NazevProSql(jmeno), TextProSql(txtHeslo.Text)), False)
            End If
            ' Any schema or user already named after the new login is dropped first, so that the
            ' CREATE USER below can bind a fresh user to the new login.
            ExecuteActionCommand(myContext, String.Format("DROP SCHEMA [{0}]", NazevProSql(jmeno)), True) 'chyba se ignoruje, protože schema pravděpodobně ještě neexistuje
            ExecuteActionCommand(myContext, String.Format("DROP USER [{0}]", NazevProSql(jmeno)), True) 'chyba se ignoruje, protože uživatel pravděpodobně ještě neexistuje
            ' The database user takes the same name as the login, so {0} fills both brackets.
            ExecuteActionCommand(myContext, String.Format("CREATE USER [{0}] FOR LOGIN [{0}]", NazevProSql(jmeno)), False)
            ExecuteActionCommand(myContext, "EXEC sp_grantdbaccess N'" & TextProSql(jmeno) & "'", True) '(na prázdné databázi je v pořádku, na těch našich, s již přidanými objekty, vypisuje chybu, tak to needitovat)
            ExecuteActionCommand(myContext, "EXEC sp_addrolemember N'db_owner', N'" & TextProSql(jmeno) & "'", True)
            ' As in deletion, one Err.Number test after all the commands decides between setting
            ' up rights and reporting the error.
            If Err.Number = 0 Then
                ' Rights for the current user are set up before those for the new user, because
                ' the new user's call names the current user as its second argument.
                ExecuteActionCommand(myContext, "spZalozPrava '" & TextProSql(UserName()) & "', NULL", False) 'Security Admin dostává komplet práva
                ExecuteActionCommand(myContext, "spZalozPrava '" & TextProSql(jmeno) & "', '" & TextProSql(UserName()) & "'", False) 'Jmenovanec dostává od své matky protekci
                NaplnSeznamUzivatelu()
                InformacniHlaseni("Nový uživatel <" & jmeno & "> byl založen s heslem <" & txtHeslo.Text & ">.")
            Else
                ChyboveHlaseni("Při zakládání nového uživatele došlo k chybě č. " & Err.Number & ", '" & _
                    Err.Description & "'" & vbNewLine & vbNewLine & _
                    "Je možné, že zadaný uživatel již v databázi existuje.")
            End If
        Catch ex As Exception
            ' Neřeší se.
        End Try

    End Sub

    Private Sub cmdOk_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' The context has to exist before NaplnSeznamUzivatelu, because that method queries it.
    ''' </summary>
    Private Sub frmSpravaUzivatelu_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load

        myContext = GetContext(True)
        NaplnSeznamUzivatelu()

    End Sub


    ''' <summary>
    ''' Each checkbox handler writes one right for the selected list entry. The Indeterminate guard
    ''' skips the state that the empty-selection branch sets, so clearing the panel writes nothing.
    ''' When a user is loaded, each box is set to Checked or Unchecked, and that raises this event,
    ''' so the loaded value is written back through NastavPravo.
    ''' </summary>
    Private Sub chkKontakty_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkKontakty.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkKontakty.CheckState = CheckState.Indeterminate Then Exit Sub
        ' IIf returns an Object: Checked passes True, and Unchecked passes False.
        NastavPravo(PravaEnum.Kontakty, IIf(chkKontakty.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkKontroly_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkKontroly.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkKontroly.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.Kontroly, IIf(chkKontroly.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkPracovnici_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkPracovnici.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkPracovnici.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.Pracovnici, IIf(chkPracovnici.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkSetreni_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkSetreni.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkSetreni.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.Setreni, IIf(chkSetreni.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkSmlouvy_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkSmlouvy.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkSmlouvy.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.Smlouvy, IIf(chkSmlouvy.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkSpravce_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkSpravce.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkSpravce.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.Spravce, IIf(chkSpravce.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkStandardy_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkStandardy.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkStandardy.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.STANDARDY, IIf(chkStandardy.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkUkony_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkUkony.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkUkony.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.CiselnikUkonu, IIf(chkUkony.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkZamky_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkZamky.CheckStateChanged
        If IsInitializing Then Exit Sub
        If chkZamky.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.ZamkyPece, IIf(chkZamky.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    ''' <summary>
    ''' This handler and the next two listen to CheckedChanged, which fires only when Checked flips.
    ''' Checked is True for both Checked and Indeterminate, so a move from Indeterminate to Checked
    ''' raises nothing here, while a move to Unchecked does.
    ''' </summary>
    Private Sub chkStiznosti_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkStiznosti.CheckedChanged
        If IsInitializing Then Exit Sub
        If chkStiznosti.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.Stiznosti, IIf(chkStiznosti.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkGDPR_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkGDPR.CheckedChanged
        If IsInitializing Then Exit Sub
        If chkGDPR.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.GDPR, IIf(chkGDPR.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    Private Sub chkLidskeZdroje_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkLidskeZdroje.CheckedChanged
        If IsInitializing Then Exit Sub
        If chkLidskeZdroje.CheckState = CheckState.Indeterminate Then Exit Sub
        NastavPravo(PravaEnum.LidskeZdroje, IIf(chkLidskeZdroje.CheckState = CheckState.Checked, True, False), lstUzivatele.Text)
    End Sub

    ''' <summary>
    ''' Shows the selected entry's rights. Whether a box can be edited and whether it is ticked are
    ''' decided separately below.
    ''' </summary>
    Private Sub lstUzivatele_SelectedIndexChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles lstUzivatele.SelectedIndexChanged

        Dim Jmeno As String

        If IsInitializing Then Exit Sub

        Jmeno = lstUzivatele.Text

        ' With no selection, every control is disabled and each checkbox is set to Indeterminate,
        ' meaning no value. The checkbox handlers skip that state, and the text handlers exit on
        ' the empty name.
        If Jmeno = "" Then
            lblJakNaTomJsem.Text = ""
            chkSpravce.Enabled = False
            chkPracovnici.Enabled = False
            chkUkony.Enabled = False
            chkZamky.Enabled = False
            chkSetreni.Enabled = False
            chkKontroly.Enabled = False
            chkKontakty.Enabled = False
            chkStandardy.Enabled = False
            chkSmlouvy.Enabled = False
            chkStiznosti.Enabled = False
            chkGDPR.Enabled = False
            chkLidskeZdroje.Enabled = False
            chkSpravce.CheckState = CheckState.Indeterminate
            chkPracovnici.CheckState = CheckState.Indeterminate
            chkUkony.CheckState = CheckState.Indeterminate
            chkZamky.CheckState = CheckState.Indeterminate
            chkSetreni.CheckState = CheckState.Indeterminate
            chkKontroly.CheckState = CheckState.Indeterminate
            chkKontakty.CheckState = CheckState.Indeterminate
            chkStandardy.CheckState = CheckState.Indeterminate
            chkSmlouvy.CheckState = CheckState.Indeterminate
            chkStiznosti.CheckState = CheckState.Indeterminate
            chkGDPR.CheckState = CheckState.Indeterminate
            chkLidskeZdroje.CheckState = CheckState.Indeterminate
            txtOkrsky.Text = ""
            txtOkrsky.Enabled = False
            txtPokladny.Text = ""
            txtPokladny.Enabled = False
            cmdDelete.Text = "Odstranit uživatele"
            cmdDelete.Enabled = False
            Exit Sub
        End If

        ' Editing depends on JePravo with an empty name. Each box is enabled only when that call
        ' returns true for its own right, and all boxes stay disabled when it returns false for
        ' Spravce.
        If modul.JePravo(PravaEnum.Spravce, "") Then 'pokud jste sám správce
            lblJakNaTomJsem.Text = Jmeno & " má následující práva:"
            chkSpravce.Enabled = modul.JePravo(PravaEnum.Spravce, "")
            chkPracovnici.Enabled = modul.JePravo(PravaEnum.Pracovnici, "")
            chkUkony.Enabled = modul.JePravo(PravaEnum.CiselnikUkonu, "")
            chkZamky.Enabled = modul.JePravo(PravaEnum.ZamkyPece, "")
            chkSetreni.Enabled = modul.JePravo(PravaEnum.Setreni, "")
            chkKontroly.Enabled = modul.JePravo(PravaEnum.Kontroly, "")
            chkKontakty.Enabled = modul.JePravo(PravaEnum.Kontakty, "")
            chkStandardy.Enabled = modul.JePravo(PravaEnum.STANDARDY, "")
            chkSmlouvy.Enabled = modul.JePravo(PravaEnum.Smlouvy, "")
            chkStiznosti.Enabled = modul.JePravo(PravaEnum.Stiznosti, "")
            chkGDPR.Enabled = modul.JePravo(PravaEnum.GDPR, "")
            chkLidskeZdroje.Enabled = modul.JePravo(PravaEnum.LidskeZdroje, "")
        Else 'pokud nejste sám správce
            lblJakNaTomJsem.Text = "Nemám právo přidělovat práva ;-("
            chkSpravce.Enabled = False
            chkPracovnici.Enabled = False
            chkUkony.Enabled = False
            chkZamky.Enabled = False
            chkSetreni.Enabled = False
            chkKontroly.Enabled = False
            chkKontakty.Enabled = False
            chkStandardy.Enabled = False
            chkSmlouvy.Enabled = False
            chkStiznosti.Enabled = False
            chkGDPR.Enabled = False
            chkLidskeZdroje.Enabled = False
        End If

        ' The ticks come from JePravo with the selected name, whatever the enabled state. For
        ' example, a user holding Smlouvy shows that box ticked even when it is disabled.
        If modul.JePravo(PravaEnum.Spravce, Jmeno) Then
            chkSpravce.CheckState = CheckState.Checked
        Else
            chkSpravce.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.Pracovnici, Jmeno) Then
            chkPracovnici.CheckState = CheckState.Checked
        Else
            chkPracovnici.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.CiselnikUkonu, Jmeno) Then
            chkUkony.CheckState = CheckState.Checked
        Else
            chkUkony.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.ZamkyPece, Jmeno) Then
            chkZamky.CheckState = CheckState.Checked
        Else
            chkZamky.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.Setreni, Jmeno) Then
            chkSetreni.CheckState = CheckState.Checked
        Else
            chkSetreni.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.Kontroly, Jmeno) Then
            chkKontroly.CheckState = CheckState.Checked
        Else
            chkKontroly.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.Kontakty, Jmeno) Then
            chkKontakty.CheckState = CheckState.Checked
        Else
            chkKontakty.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.STANDARDY, Jmeno) Then
            chkStandardy.CheckState = CheckState.Checked
        Else
            chkStandardy.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.Smlouvy, Jmeno) Then
            chkSmlouvy.CheckState = CheckState.Checked
        Else
            chkSmlouvy.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.Stiznosti, Jmeno) Then
            chkStiznosti.CheckState = CheckState.Checked
        Else
            chkStiznosti.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.GDPR, Jmeno) Then
            chkGDPR.CheckState = CheckState.Checked
        Else
            chkGDPR.CheckState = CheckState.Unchecked
        End If

        If modul.JePravo(PravaEnum.LidskeZdroje, Jmeno) Then
            chkLidskeZdroje.CheckState = CheckState.Checked
        Else
            chkLidskeZdroje.CheckState = CheckState.Unchecked
        End If

        ' Setting these texts raises TextChanged, whose handlers pass the loaded text straight
        ' back to NastavPravoOkrsek or NastavPravoPokladna for the same user.
        txtOkrsky.Text = PravaNaOkrsek(Jmeno, True)
        txtOkrsky.Enabled = True
        txtPokladny.Text = PravaNaPokladnu(myContext, Jmeno, True)
        txtPokladny.Enabled = True
        cmdDelete.Text = "Odstranit <" & Jmeno & ">"
        cmdDelete.Enabled = True

    End Sub
    ''' <summary>
    ''' Saves the whole text on every change, so each keystroke issues its own save for the selected
    ''' user.
    ''' </summary>
    Private Sub txtOkrsky_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOkrsky.TextChanged

        Dim jmeno As String

        If Me.IsInitializing Then Exit Sub

        jmeno = lstUzivatele.Text

        ' The empty-selection branch clears this box; this check keeps that clearing from being
        ' saved against an empty name.
        If jmeno = "" Then Exit Sub

        NastavPravoOkrsek(myContext, txtOkrsky.Text, jmeno)

    End Sub

    ''' <summary>
    ''' Mirrors the okrsky handler: each change saves the whole text through NastavPravoPokladna for
    ''' the selected user, and does nothing when there is no selection.
    ''' </summary>
    Private Sub txtPokladny_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPokladny.TextChanged

        Dim jmeno As String

        If Me.IsInitializing Then Exit Sub

        jmeno = lstUzivatele.Text

        If jmeno = "" Then Exit Sub

        NastavPravoPokladna(myContext, txtPokladny.Text, jmeno)

    End Sub
    ''' <summary>
    ''' Opens help at the Pridani_uzivatele topic.
    ''' </summary>
    Private Sub btnNapoveda_Click(sender As System.Object, e As System.EventArgs) Handles btnNapoveda.Click
        Napoveda("Pridani_uzivatele")
    End Sub

End Class
