' Records the end of a client's care on a ROZHODNUTI record, which TatoSmlouvaID must load before
' the form is shown, because Load edits it straight away. The property and Load share one data
' context, created on first use, so every later change goes through it. OK first saves the record,
' then asks before zeroing later care entries and soft-deleting future events, and saves again. If
' the user declines, the first save is already done and the form stays open.
Partial Friend Class frmSmlouvaKonec
    Inherits System.Windows.Forms.Form

    Dim IsInitializing As Boolean
    Dim myContext As DDataContext = Nothing
    Dim JeToNovaSmlouva As Boolean = False

    Dim _tatoSmlouva As ROZHODNUTI

    Property TatoSmlouvaID As Integer
        Set(value As Integer)
            If myContext Is Nothing Then
                myContext = GetContext(True)
            End If
            ' The record is loaded into the shared context, so the later deletes, inserts and
            ' Refresh calls act on it.
            _tatoSmlouva = FindByID(Of ROZHODNUTI)(value, myContext)
            lblPrajm.Text = _tatoSmlouva.KLIENTKLIENT.PRAJM
        End Set
        Get
            Return _tatoSmlouva.ID
        End Get
    End Property

    Private Sub frmRozhodnuti_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If myContext Is Nothing Then
            myContext = GetContext(True)
        End If
        ' The bindings do on Mono what they do on .NET, as in the edit forms (an empty reason is Nothing, not DBNull).
        frmBasicEdit.VazbyJakoNET(Me)
        PripojCombo(cmbUkonceni, VsechnyDuvodyUkonceni, "id", "nazev", bsSmlouva, "UKONCENI")
        ' The combo is bound to bsSmlouva before the record becomes its source.
        bsSmlouva.DataSource = _tatoSmlouva

        NastavMaxLength(Me)

        ' DZAHAJENI holds the end date and defaults to today.
        _tatoSmlouva.TYP = TYPSML.UKONCIT
        _tatoSmlouva.DZAHAJENI = Today
        _tatoSmlouva.CJEDNACI = ""
        ' Mono shows values set in code in the bound boxes only when the list is reset (the end date).
        bsSmlouva.ResetBindings(False)
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Validate and EndEdit copy the control values into the record before the checks read
        ' them.
        Me.Validate()
        bsSmlouva.EndEdit()

        If (_tatoSmlouva.UKONCENI Is Nothing) Then
            ChyboveHlaseni("Důvod ukočení musí být zadán.")
            Exit Sub
        End If

        If (_tatoSmlouva.DZAHAJENI Is Nothing) Then
            ChyboveHlaseni("Datum ukončení musí být vyplněn.")
            Exit Sub
        End If

        ' The filing, decision and start dates all become the end date, and any earlier end date
        ' is cleared.
        _tatoSmlouva.DPODANI = _tatoSmlouva.DZAHAJENI
        _tatoSmlouva.DROZHODNUTI = _tatoSmlouva.DZAHAJENI
        _tatoSmlouva.DUKONCENI = Nothing


        ' The record's existing UKONies are queued for deletion with the next save.
        For Each u In _tatoSmlouva.UKONies
            myContext.UKONies.DeleteOnSubmit(u)
        Next

        If (_tatoSmlouva.ID = 0) Then
            myContext.ROZHODNUTIs.InsertOnSubmit(_tatoSmlouva)
        End If

        Try

            SaveToDB(myContext, True, False)

            ' Finds the client's care entries dated after the end date with a nonzero count. With
            ' an end date of the 10th, an entry on the 11th with POCET 2 is set to 0 and kept.
            Dim zmenene_pece As List(Of PECE) = (From p In myContext.PECEs
                                                 Where ((p.UKONYUKONY.ROZHODNUTIROZHODNUTI.KLIENT = _tatoSmlouva.KLIENT) And (p.DATUM > _tatoSmlouva.DZAHAJENI) And (p.POCET <> 0))
                                                 Select p).ToList()

            If (zmenene_pece.Count > 0) Then
                If (DotazovaciHlaseni("Pokoušíte se ukončit klientovi péči ke dni " & _tatoSmlouva.DZAHAJENI.Value.ToShortDateString() & ", ale tento klient má nějaké úkony naúčtované i později. Tyto úkony budou odstraněny. Mám to provést?") <> vbYes) Then
                    Exit Sub
                End If

                For Each z In zmenene_pece
                    z.POCET = 0
                Next
            End If

            Dim seznam_udalosti = From u In myContext.VwMsgUdalostis
                                  Join i In myContext.MSG_INVOLVEs On u.ID Equals i.UDALOST
                                  Where ((i.ENTITA = "Klient") And (i.ENTITA_ID = _tatoSmlouva.KLIENT) And (u.DATUM_UDALOSTI > _tatoSmlouva.DZAHAJENI))
                                  Select u.ID

            If (seznam_udalosti.Any()) Then
                If (DotazovaciHlaseni("Pokoušíte se ukončit klientovi péči ke dni " & _tatoSmlouva.DZAHAJENI.Value.ToShortDateString() & ", ale tento klient má vytvořené budoucí události. Tyto události budou odstraněny. Mám to provést?") <> vbYes) Then
                    Exit Sub
                End If

                ' This runs at once as parameterised SQL and marks events DELETED rather than
                ' removing their rows.
                myContext.ExecuteCommand("UPDATE U SET DELETED = 1 FROM MSG_UDALOST U JOIN MSG_INVOLVE I ON I.UDALOST = U.ID WHERE I.ENTITA = 'Klient' AND I.ENTITA_ID = {0} And u.DATUM_UDALOSTI > {1}", _tatoSmlouva.KLIENT, _tatoSmlouva.DZAHAJENI)
            End If

            ' The second save stores the zeroed POCET values.
            SaveToDB(myContext, True, False)
            Me.Close()

        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try

    End Sub

    Private Sub cmdZrušit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZrušit.Click
        If (_tatoSmlouva.ID = 0) Then
            ' An unsaved record is removed from the client's list. A stored record has its edits
            ' overwritten with database values.
            _tatoSmlouva.KLIENTKLIENT.ROZHODNUTIs.Remove(_tatoSmlouva)
        Else
            myContext.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, _tatoSmlouva)
        End If

        Me.Close()
    End Sub

End Class
