' Keeps the active filter in step with the month and date selector controls. Each handler returns
' early during initialization, or once after pouzitFiltrDialog was set; otherwise it saves the
' layout, writes the new value into the filter type matching the current agenda, and assigns Filtr
' to itself.
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

#Region "Flag kvůli zbytečnému spuštění ctl_PropertyChanged událostí při nastavení vlastnosti Agenda -> Filtr"
#End Region

#Region "Events"
    Private Sub ctlMesic_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Handles ctlMesic.PropertyChanged
        ' The flag suppresses a single change event and is cleared here, so the next change is
        ' handled normally.
        If IsInitializing Or pouzitFiltrDialog Then
            pouzitFiltrDialog = False
            Exit Sub
        End If
        UlozLayoutDB()

        ' Other property changes still save the layout but leave the filter untouched.
        If e.PropertyName = "Obdobi" Then
            If Filtr IsNot Nothing Then
                Select Case Agenda
                    Case TypAgendy.Platba_Klasicky, TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu, TypAgendy.Platba_Spojeny_Dopredu_Vratka
                        ' DirectCast throws if Filtr is not the filter type expected for this
                        ' agenda.
                        DirectCast(Filtr, PlatbaFiltr).Mesic = ctlMesic.Obdobi
                    Case TypAgendy.Pece2023
                        DirectCast(Filtr, PeceFiltr).Mesic = ctlMesic.Obdobi
                    Case TypAgendy.Obedy
                        DirectCast(Filtr, ObedFiltr).Mesic = ctlMesic.Obdobi
                    Case TypAgendy.Pokladna_VsichniKlienti
                        DirectCast(Filtr, PokladnaFiltr).Mesic = ctlMesic.Obdobi
                    Case TypAgendy.Smeny
                        DirectCast(Filtr, OdpracFiltr).Mesic = ctlMesic.Obdobi
                End Select

                Filtr = Filtr
            End If
        End If
    End Sub

    Private Sub ctlDatum_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Handles ctlDatum.PropertyChanged
        If IsInitializing Or pouzitFiltrDialog Then
            pouzitFiltrDialog = False
            Exit Sub
        End If
        UlozLayoutDB()

        If e.PropertyName = "Datum" Then
            If Filtr IsNot Nothing Then
                Select Case Agenda
                    ' Only the PlanKlienti agenda uses the date, and it sets only DatumOd.
                    Case TypAgendy.PlanKlienti
                        DirectCast(Filtr, PlanKlientiFiltr).DatumOd = ctlDatum.Datum
                End Select

                Filtr = Filtr
            End If
        End If
    End Sub
#End Region

End Class
