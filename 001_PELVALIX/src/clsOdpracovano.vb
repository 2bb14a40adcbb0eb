''' <summary>
''' Creates bulk copies of selected ODPRAC records through stored procedures, each method taking the
''' chosen IDs and a DDataContext. VytvorKopie and VytvorKopieViceDnu first load the records and
''' refuse a selection spanning more than one calendar day, then ask a dialog for target dates.
''' VytvorKopieViceDnuPracovnik asks a dialog for workers instead. The IDs reach the database as one
''' comma-separated string, and the procedures' return values are summed and shown in a closing
''' message. SQL errors are shown with the trigger-abort sentence stripped, and other errors are
''' shown only when IsIDE returns True.
''' </summary>
Public Class clsOdpracovano

    Public Sub VytvorKopie(idcka() As Integer, DB As DDataContext)
        Dim sel() = DB.ODPRACs.Where(Function(n) idcka.Contains(n.ID)).ToArray
        ' Dates are compared without time: one record on the 3rd at 08:00 and one on the 4th give
        ' two distinct dates and stop here, while an empty selection passes this check.
        If sel.Select(Function(n) n.DATUMOD.Date).Distinct.Count > 1 Then ChyboveHlaseni("Hromadně kopírovat směny lze pouze v rámci jednoho dne.") : Exit Sub

        Dim f As frmDialogOdpracKopie = New frmDialogOdpracKopie()
        Dim dr = f.ShowDialog()
        If dr = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim datum As Date
        ' When neither option is chosen, the copy falls back to today, the same as DNES_DATUM.
        If (f.GetKopie.DNES_DATUM) Then
            datum = Today
        ElseIf f.GetKopie.JINE_DATUM Then
            datum = f.GetKopie.DATUM
        Else
            datum = Today
        End If

        Dim poc As Integer = 0
        Try
            poc = DB.SpOdpracHromadneKopie(String.Join(",", idcka), datum.Date)
        Catch ex As SqlClient.SqlException
            ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
        Catch ex As Exception
            ' Outside the IDE the exception is dropped and poc stays 0, so the closing message
            ' reports zero.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try

        InformacniHlaseni("Počet nově vytvořených směn: {0}", poc)
    End Sub

    Public Sub VytvorKopieViceDnu(idcka() As Integer, DB As DDataContext)
        Dim sel() = DB.ODPRACs.Where(Function(n) idcka.Contains(n.ID)).ToArray
        Dim uniqueDates = sel.Select(Function(n) n.DATUMOD.Date).Distinct
        ' With no matching records the method ends silently, before any dialog is shown.
        If Not uniqueDates.Any Then Exit Sub
        If uniqueDates.Count > 1 Then
            ChyboveHlaseni("Hromadně kopírovat směny lze pouze v rámci jednoho dne.")
            Exit Sub
        End If

        Dim f As frmDialogOdpracKopieViceDnu = New frmDialogOdpracKopieViceDnu(uniqueDates.First)
        Dim dr = f.ShowDialog()
        If dr = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim selectedDates = f.GetOznaceneDatumy()
        Dim poc As Integer = 0
        ' Each selected date is a separate call, and a failing date is reported while the loop
        ' continues, so results of 4, an error and 4 sum to 8.
        For Each sd In selectedDates
            Try
                poc += DB.SpOdpracHromadneKopie(String.Join(",", idcka), sd)
            Catch ex As SqlClient.SqlException
                ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
            End Try
        Next

        InformacniHlaseni("Počet nově vytvořených směn: {0}", poc)
    End Sub

    Public Sub VytvorKopieViceDnuPracovnik(idcka() As Integer, DB As DDataContext)
        Dim sel() = DB.ODPRACs.Where(Function(n) idcka.Contains(n.ID)).ToArray
        Dim uniqueDates = sel.Select(Function(n) n.DATUMOD.Date).Distinct

        Dim f As frmDialogOdpracKopieViceDnuPracovnik = New frmDialogOdpracKopieViceDnuPracovnik
        Dim dr = f.ShowDialog()
        If dr = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If f.VybraniPracovnici.Count = 0 Then ChyboveHlaseni("Musí být vybrán alespoň jeden pracovník.") : Exit Sub

        Dim poc As Integer = 0
        Try
            ' There is no single-day check here; the chosen workers are passed as a second
            ' comma-separated list.
            poc = DB.SpOdpracHromadneKopiePracovnik(String.Join(",", idcka), String.Join(",", f.VybraniPracovnici))
        Catch ex As SqlClient.SqlException
            ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
        InformacniHlaseni("Počet nově vytvořených směn: {0}", poc)
    End Sub

End Class
