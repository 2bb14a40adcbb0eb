''' <summary>
''' A dialog that settles one scanned reader record, either a start/end pair or a lone orphan
''' record, by taking a count and passing it to the processing routines, or by marking it processed
''' and saving. The caller sets TentoZacatek, TentoKonec when there is one, Rounding and myContext
''' before showing the form. Status is worked out from the Druh of those records on every read. On
''' Shown the form binds the records, shows the panel for the case and may prefill an orphan count
''' from the database. Save buttons run DoWork and ignore buttons run DoIgnore.
''' </summary>
Public Class frmZpracovani

#Region "Properties"

    Public Enum StatusyEnum
        Ukon_ZahajenixUkon_Ukonceni = 0
        Ukon_Sirotekx = 1
        Unknown = 2
    End Enum


    ''' <summary>
    ''' Kvuli zaokrouhlovani pri krokovani
    ''' </summary>
    Public Property Rounding As ZaokrouhleniEnum


    ''' <summary>
    ''' For UI
    ''' </summary>
    Public Property TentoZacatek As CTECKADATA


    ''' <summary>
    ''' The getter recomputes on every read, so a value written through the setter is replaced on
    ''' the next read. Zahajeni with an Ukonceni end gives the pair status; Zahajeni with no end or
    ''' another end kind gives Unknown. TentoZacatek must be set before reading.
    ''' </summary>
    Public Property Status As StatusyEnum
        Get
            If TentoZacatek.Druh = CTECKADATA.DruhKoduEnum.Ukon_Zahajeni Then
                If TentoKonec IsNot Nothing AndAlso TentoKonec.Druh = CTECKADATA.DruhKoduEnum.Ukon_Ukonceni Then
                    _status = StatusyEnum.Ukon_ZahajenixUkon_Ukonceni
                Else
                    _status = StatusyEnum.Unknown
                End If
            ElseIf TentoZacatek.Druh = CTECKADATA.DruhKoduEnum.Ukon_Sirotek Then
                _status = StatusyEnum.Ukon_Sirotekx
            Else
                _status = StatusyEnum.Unknown
            End If

            Return _status
        End Get
        Set(ByVal value As StatusyEnum)
            _status = value
        End Set
    End Property
    Private _status As StatusyEnum


    Public Property TentoKonec As CTECKADATA

    ''' <summary>
    ''' The caller must supply this before the form is shown; it is used by the orphan lookup and by
    ''' every save path.
    ''' </summary>
    Public myContext As DDataContext = Nothing

    Private myUserSettings As clsKonfiguraceUser
#End Region


    ''' <summary>
    ''' Load runs before Shown, so the settings are ready before DoWork can pass them on.
    ''' </summary>
    Private Sub frmZpracovani_Load(sender As Object, e As EventArgs) Handles Me.Load
        myUserSettings = clsKonfiguraceUser.GetSingleton
    End Sub

    ''' <summary>
    ''' Handles Shown despite its name. The count panel is shown only for non-hourly pairs; hourly
    ''' pairs need no input.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Shown
        bsZacatek.DataSource = TentoZacatek
        If TentoKonec IsNot Nothing Then
            bsKonec.DataSource = TentoKonec
        End If

        Select Case Status
            Case frmZpracovani.StatusyEnum.Ukon_ZahajenixUkon_Ukonceni
                panSirotek.Visible = False
                If TentoZacatek.myUkon.Hodinovy = False Then
                    panNecas.Visible = True
                    txtPocetUkonu.Focus()
                End If
            Case frmZpracovani.StatusyEnum.Ukon_Sirotekx
                panSirotek.Visible = True
                ' The query takes the act entry for the same client and act whose decision started
                ' at or before the scan time, newest first. Any failure, including a missing
                ' context, leaves the box as designed.
                Try
                    'Zkusime si ho najit
                    Dim dbu = (From u In myContext.UKONies _
                              Where u.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.ID.Equals(TentoZacatek.myKlient.ID) _
                              And u.UKONUKON.Equals(TentoZacatek.myUkon) _
                              And u.ROZHODNUTIROZHODNUTI.DZAHAJENI <= TentoZacatek.BC_TIMESTAMP _
                              Order By u.ROZHODNUTIROZHODNUTI.DZAHAJENI Descending _
                              Select u).FirstOrDefault
                    ' A default of Nothing or exactly 1 leaves the box untouched; without a
                    ' matching entry the act type's own default is used the same way.
                    If dbu IsNot Nothing Then
                        If dbu.VYCHOZIPOCET IsNot Nothing AndAlso dbu.VYCHOZIPOCET <> 1D Then
                            txtPocetSirotek.Text = dbu.VYCHOZIPOCET
                        End If
                    Else
                        'Podle toho druhu
                        If TentoZacatek.myUkon.VYCHOZIPOCET IsNot Nothing AndAlso TentoZacatek.myUkon.VYCHOZIPOCET <> 1D Then
                            txtPocetSirotek.Text = TentoZacatek.myUkon.VYCHOZIPOCET
                        End If
                    End If
                Catch ex As Exception
                    '"Predpokladane vychozi pocet nelze dostat"
                End Try
                txtPocetSirotek.Focus()
        End Select

    End Sub

    Private Sub btnPrerusit_Click(sender As Object, e As EventArgs) Handles btnPrerusit.Click
    End Sub

    ''' <summary>
    ''' Hourly pairs are priced from the two timestamps with Rounding; non-hourly pairs and orphans
    ''' use the typed count. Unknown status does nothing.
    ''' </summary>
    Public Sub DoWork()
        Select Case Status
            Case frmZpracovani.StatusyEnum.Ukon_ZahajenixUkon_Ukonceni
                If TentoZacatek.myUkon.Hodinovy Then
                    ZpracujPar(TentoZacatek, TentoKonec, Me.Rounding, myContext, myUserSettings)
                Else
                    ' The count box must hold a number; otherwise nothing is saved and the
                    ' dialog stays open.
                    If Not IsNumeric(txtPocetUkonu.Text) Then
                        Me.DialogResult = DialogResult.None
                        txtPocetUkonu.Focus()
                        Return
                    End If
                    ZpracujParNecas(TentoZacatek, TentoKonec, CDec(txtPocetUkonu.Text), myContext, myUserSettings)
                End If
            Case frmZpracovani.StatusyEnum.Ukon_Sirotekx
                If Not IsNumeric(txtPocetSirotek.Text) Then
                    Me.DialogResult = DialogResult.None
                    txtPocetSirotek.Focus()
                    Return
                End If
                ZpracujSirotka(TentoZacatek, CDec(txtPocetSirotek.Text), myContext, myUserSettings, False)
        End Select
    End Sub

    ''' <summary>
    ''' The start record is flagged and saved before the end record is reset.
    ''' </summary>
    Public Sub DoIgnore()
        'Nastavim ZPRACOVANO na tento prvek
        If TentoZacatek IsNot Nothing Then TentoZacatek.ZPRACOVANO = True

        'VLOZ DO DB Jako tak. :) a vynuluj to
        mod9.SaveToDB(myContext, True, False)

        If TentoKonec IsNot Nothing Then TentoKonec.Reset()


    End Sub

    ''' <summary>
    ''' The Next and Close variants run the same code here.
    ''' </summary>
    Private Sub btnSaveAndNext_Click(sender As Object, e As EventArgs) Handles btnSaveAndNext.Click
        DoWork()
    End Sub

    Private Sub btnSaveAndClose_Click(sender As Object, e As EventArgs) Handles btnSaveAndClose.Click
        DoWork()
    End Sub

    Private Sub btnIgnoreAndNext_Click(sender As Object, e As EventArgs) Handles btnIgnoreAndNext.Click
        DoIgnore()
    End Sub

    Private Sub btnIgnoreAndClose_Click(sender As Object, e As EventArgs) Handles btnIgnoreAndClose.Click
        DoIgnore()
    End Sub

    ''' <summary>
    ''' Treats the count as hours: 1.5 becomes 90 minutes. Non-numeric text leaves the minutes box
    ''' unchanged.
    ''' </summary>
    Private Sub txtPocetSirotek_LostFocus(sender As Object, e As EventArgs) Handles txtPocetSirotek.LostFocus
        If IsNumeric(txtPocetSirotek.Text) Then
            txtMinutSirotek.Text = CDbl(txtPocetSirotek.Text) * 60
        End If
    End Sub

    ''' <summary>
    ''' The reverse of the count conversion: 90 minutes gives 1.5.
    ''' </summary>
    Private Sub txtMinutSirotek_LostFocus(sender As Object, e As EventArgs) Handles txtMinutSirotek.LostFocus
        If IsNumeric(txtMinutSirotek.Text) Then
            txtPocetSirotek.Text = CDbl(txtMinutSirotek.Text) / 60
        End If
    End Sub

End Class
