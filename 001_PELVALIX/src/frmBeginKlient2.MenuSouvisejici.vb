' These are context-menu handlers on the client grid. One handler zeroes the PECE counts for
' clients within the filtered period. The other three open frmPokladna on a POKLADNA record for
' the focused client, either reusing one that FindPokladna finds or creating one. Each handler
' reads the period from Filtr, cast to the filter class that belongs to the current agenda. It
' casts the focused row to the stored-procedure result type of that agenda, so Agenda, Filtr and
' the grid's rows must agree. Changes go through a LINQ to SQL context and SaveToDB before the
' form is opened, so frmPokladna receives the record's ID as it stands after saving.
Imports System.Data.Linq.SqlClient

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    Private Sub mnuVynulovatPeci_Click(sender As Object, e As EventArgs)
        Dim db = GetContext(True)

        ' The branch is chosen by the runtime type of the focused row, not by Agenda. If the row
        ' is of neither type, nothing is changed, but Natazeni still reloads the grid.
        If TypeOf grdTabulkaView.GetFocusedRow Is SpPS9BeginPece2014Result Then
            Dim radek = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginPece2014Result)
            Dim pecFiltr = DirectCast(Filtr, PeceFiltr)

            ' Only the focused row is processed here, with no confirmation. The query takes every
            ' PECE whose decision (ROZHODNUTI) belongs to the client, with DATUM between the
            ' filter bounds, both ends inclusive.
            Dim pece = (From pec In db.PECEs
                        Where pec.UKONYUKONY.ROZHODNUTIROZHODNUTI.KLIENT = radek.ID AndAlso
                        pec.DATUM >= pecFiltr.prvniho AndAlso pec.DATUM <= pecFiltr.posledniho
                       ).ToList

            For Each pec In pece
                ' The records are kept and only their count is set to 0. They stay in the database
                ' with POCET = 0.
                pec.POCET = 0
            Next

            SaveToDB(db, True, False)


        ElseIf TypeOf grdTabulkaView.GetFocusedRow Is SpPS9BeginObedNEWResult Then
            Dim filtrObeda = DirectCast(Filtr, ObedFiltr)

            ' This branch works on all selected rows, not just the focused one, and asks once per
            ' client. One SaveToDB after the loop stores every confirmed change together.
            For Each i In grdTabulkaView.GetSelectedRows
                Dim radek = DirectCast(grdTabulkaView.GetRow(i), SpPS9BeginObedNEWResult)

                ' Only records whose service (UKON) is marked OBEDOVY are matched, so the client's
                ' other care in the period is left untouched.
                Dim obedy = (From pec In db.PECEs
                             Where pec.UKONYUKONY.UKONUKON.OBEDOVY = True AndAlso
                             pec.UKONYUKONY.ROZHODNUTIROZHODNUTI.KLIENT = radek.ID AndAlso
                             pec.DATUM >= filtrObeda.prvniho AndAlso pec.DATUM <= filtrObeda.posledniho
                             ).ToList

                ' A client with no matching meal records is skipped silently, without a prompt.
                ' Otherwise the client entity is taken from the first record only to put the name
                ' (PRAJM) into the question.
                If obedy.Count > 0 Then
                    Dim klient = obedy.First.UKONYUKONY.ROZHODNUTIROZHODNUTI.KLIENTKLIENT
                    ' Answering anything other than Yes leaves this client's meals unchanged, and
                    ' the loop goes on to the next selected row.
                    If DotazovaciHlaseni("opravdu vynulovat obědy pro klienta " & klient.PRAJM & "?") = vbYes Then
                        For Each jidlo In obedy
                            jidlo.POCET = 0
                        Next
                    End If
                End If
            Next

            SaveToDB(db, True, False)

        End If

        Natazeni()
    End Sub

    Private Sub mnuSouvisejiciPredpisUkony_Click(sender As Object, e As EventArgs)
        ' This handler creates the charge record with column -2. FindPokladna is called with the
        ' client, the period start and that column. A record it finds is reused as is, and its
        ' amount is not recomputed.
        Dim DB = GetAnotherContext()

        Dim prvni = DirectCast(Filtr, PlatbaFiltr).prvniho
        Dim posledni = DirectCast(Filtr, PlatbaFiltr).posledniho

        Dim frm = New frmPokladna
        Dim POKL As POKLADNA = Nothing

        Select Case Agenda
            Case TypAgendy.Platba_Klasicky
                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginPlatbaResult)
                POKL = FindPokladna(klient.ID, prvni, -2, DB)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    ' For a new charge, DATUM is set to the end of the filtered period. The
                    ' payment handler below uses Today instead.
                    POKL.DATUM = posledni
                    POKL.SLOUPEC = -2
                    POKL.CASTKA = klient.BUDEPLATIT
                    ' The cash-register type is preset only when the user has exactly one register
                    ' available. Otherwise DRUHPOKLADNY is left for the user to choose in
                    ' frmPokladna.
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."

                End If
            Case TypAgendy.Platba_Spojeny
                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaResult)
                POKL = FindPokladna(klient.ID, prvni, -2, DB)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = posledni
                    POKL.SLOUPEC = -2
                    ' Here the amount is what the client should pay minus the meal part, with a
                    ' missing STRAVA counted as 0. For example, BUDEPLATIT 1500 and STRAVA 400
                    ' give 1100, and STRAVA Nothing gives 1500.
                    POKL.CASTKA = klient.BUDEPLATIT - IIf(klient.STRAVA Is Nothing, 0, klient.STRAVA)
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If
            Case TypAgendy.Platba_Spojeny_Dopredu
                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduResult)
                POKL = FindPokladna(klient.ID, prvni, -2, DB)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = posledni
                    POKL.SLOUPEC = -2
                    POKL.CASTKA = klient.BUDEPLATIT - IIf(klient.STRAVA Is Nothing, 0, klient.STRAVA)
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If
            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduVratkaResult)
                POKL = FindPokladna(klient.ID, prvni, -2, DB)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = posledni
                    POKL.SLOUPEC = -2
                    POKL.CASTKA = klient.BUDEPLATIT - IIf(klient.STRAVA Is Nothing, 0, klient.STRAVA)
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If

        End Select

        ' An ID of 0 marks a record just built above, so only that record is inserted. A record
        ' returned by FindPokladna is already tracked by DB and is saved by the same SaveToDB
        ' call.
        If POKL.ID = 0 Then
            DB.POKLADNAs.InsertOnSubmit(POKL)
        End If

        SaveToDB(DB, True, False)

        ' The form is opened non-modally with the saved record's ID, so the user completes the
        ' entry there.
        frm.ID = POKL.ID
        frm.Show()

    End Sub

    Private Sub mnuSouvisejiciUhradaUkony_Click(sender As Object, e As EventArgs)
        Dim prvni = DirectCast(Filtr, PlatbaFiltr).prvniho

        Dim frm = New frmPokladna
        Dim POKL As POKLADNA = Nothing

        Dim db = GetAnotherContext()

        ' The payment handler returns before creating anything when the user has no cash register
        ' at all. The message says the user lacks permission.
        If VsechnyPokladny.Count = 0 Then
            InformacniHlaseni("Na tuto akci nemáte potřebné oprávnění, protože nemáte přístup ani k jedné pokladně.")
            Return
        End If

        Select Case Agenda
            Case TypAgendy.Platba_Klasicky
                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginPlatbaResult)
                ' +2 is the same value as the column 2 stored on new records, so lookup and
                ' creation use the same column.
                POKL = FindPokladna(klient.ID, prvni, +2, db)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = Today
                    POKL.SLOUPEC = 2
                    POKL.CASTKA = klient.BUDEPLATIT
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek"
                End If
            Case TypAgendy.Platba_Spojeny
                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaResult)
                POKL = FindPokladna(klient.ID, prvni, +2, db)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = Today
                    POKL.SLOUPEC = 2
                    POKL.CASTKA = klient.BUDEPLATIT - IIf(klient.STRAVA Is Nothing, 0, klient.STRAVA)
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek"
                End If
            Case TypAgendy.Platba_Spojeny_Dopredu
                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduResult)
                POKL = FindPokladna(klient.ID, prvni, +2, db)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = Today
                    POKL.SLOUPEC = 2
                    ' HasValue is the same test as the Is Nothing checks in the other cases: a
                    ' missing STRAVA counts as 0.
                    POKL.CASTKA = klient.BUDEPLATIT - IIf(klient.STRAVA.HasValue, klient.STRAVA, 0)
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If
            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduVratkaResult)
                POKL = FindPokladna(klient.ID, prvni, +2, db)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = Today
                    POKL.SLOUPEC = 2
                    ' The refund agenda also subtracts VRATKA, with a missing value counted as 0.
                    ' For example, 1500 - 400 - 100 gives 1000.
                    POKL.CASTKA = klient.BUDEPLATIT - IIf(klient.STRAVA Is Nothing, 0, klient.STRAVA) - IIf(klient.VRATKA Is Nothing, 0, klient.VRATKA)
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If
        End Select

        If POKL.ID = 0 Then
            db.POKLADNAs.InsertOnSubmit(POKL)
        End If

        SaveToDB(db, True, False)

        frm.ID = POKL.ID
        frm.Show()

    End Sub

    ''' <summary>
    ''' This handler creates meal-charge records in column -1. Which filter class is read depends on
    ''' the agenda: PlatbaFiltr for the payment agendas and ObedFiltr for Obedy.
    ''' </summary>
    Private Sub mnuSouvisejiciPredpisStravne_Click(sender As Object, e As EventArgs)
        Dim frm = New frmPokladna
        Dim POKL As POKLADNA = Nothing
        Dim db = GetAnotherContext()

        Select Case Agenda
            Case TypAgendy.Platba_Spojeny
                Dim prvni = DirectCast(Filtr, PlatbaFiltr).prvniho
                Dim posledni = DirectCast(Filtr, PlatbaFiltr).posledniho

                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaResult)
                POKL = FindPokladna(klient.ID, prvni, -1, db)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = posledni
                    POKL.SLOUPEC = -1
                    ' In the combined agenda, the meal charge is the STRAVA part alone, the part
                    ' that the services charge above subtracts.
                    POKL.CASTKA = klient.STRAVA
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If
            Case TypAgendy.Obedy
                Dim prvni = DirectCast(Filtr, ObedFiltr).prvniho
                Dim posledni = DirectCast(Filtr, ObedFiltr).posledniho

                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginObedNEWResult)
                POKL = FindPokladna(klient.ID, prvni, -1, db)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = prvni
                    POKL.DATUM = posledni
                    POKL.SLOUPEC = -1
                    ' In the meals agenda, the whole BUDEPLATIT of the meal row is the meal
                    ' charge.
                    POKL.CASTKA = klient.BUDEPLATIT
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If
            Case TypAgendy.Platba_Spojeny_Dopredu
                Dim prvni = DirectCast(Filtr, PlatbaFiltr).prvniho
                Dim posledni = DirectCast(Filtr, PlatbaFiltr).posledniho

                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduResult)
                ' The forward agendas look up and create the meal charge for the month after the
                ' filtered one. For example, prvni of 1 March gives 1 April for the lookup, OBDOBI
                ' and DATUM. DateAdd clamps the day to the end of the target month, so 31 January
                ' gives the end of February.
                POKL = FindPokladna(klient.ID, DateAdd(DateInterval.Month, 1, prvni), -1, db)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = DateAdd(DateInterval.Month, 1, prvni)
                    POKL.DATUM = DateAdd(DateInterval.Month, 1, prvni)
                    POKL.SLOUPEC = -1
                    POKL.CASTKA = klient.STRAVA
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If
            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                Dim prvni = DirectCast(Filtr, PlatbaFiltr).prvniho
                Dim posledni = DirectCast(Filtr, PlatbaFiltr).posledniho

                Dim klient = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduVratkaResult)
                POKL = FindPokladna(klient.ID, DateAdd(DateInterval.Month, 1, prvni), -1, db)
                If POKL Is Nothing Then
                    POKL = New POKLADNA
                    POKL.STRAVNIK = klient.ID
                    POKL.OBDOBI = DateAdd(DateInterval.Month, 1, prvni)
                    POKL.DATUM = DateAdd(DateInterval.Month, 1, prvni)
                    POKL.SLOUPEC = -1
                    POKL.CASTKA = klient.STRAVA
                    If VsechnyPokladny.Count = 1 Then POKL.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    POKL.POZNAMKA = "Zadáno ze stvrzenek."
                End If
        End Select

        If POKL.ID = 0 Then
            db.POKLADNAs.InsertOnSubmit(POKL)
        End If

        ' The record is saved before frm.ID is set, so a newly inserted record passes the ID it
        ' holds after saving rather than 0.
        SaveToDB(db, True, False)

        frm.ID = POKL.ID
        frm.Show()
    End Sub

End Class
