' Provides module-level helpers for bulk changes and for care-contract lookups. HromadnaZmena maps
' a tool name to a dialog. For deleting care records it asks for one month, asks for confirmation,
' and asks a second time when the month's start is not later than now. It then calls the stored
' delete procedure and writes a manual log entry. The other members report invalid grid input,
' store the decisions valid on a month's last day, and find the interval covering a date.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Excel
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Web
Imports System.Web.Routing

Partial Public Module modul

    Public Sub HromadnaZmena(ByRef myTool As String)
        ' The period form is built before the Select but is used only by the deletion branch; the
        ' other tools exit before it is shown.
        Dim frm As New frmObdobiLib With {.RezimJedenMesic = True}

        Select Case myTool
            Case "Pečovatelky"
                frmHZPecovatelky.ShowDialog()
                Exit Sub
            Case "Ceny"
                frmHZCeny.ShowDialog()
                Exit Sub
            ' This empty case falls through to the period dialog, while any unrecognised tool name
            ' exits.
            Case "Odstranit záznamy o péči"
            Case Else
                Exit Sub
        End Select

        frm.ShowDialog()

        If frm.DialogResult = DialogResult.Cancel Then
            frm = Nothing
            Exit Sub
        End If

        Message = DotazovaciHlaseni("Pokud to provedete, veškeré informace o provedené nebo předpokládané péči z daného měsíce se ODSTRANÍ a aplikace se bude chovat tak, jako by k účtování v daném měsíci ještě NEDOŠLO. Jste si jisti, že to opravdu chcete?")

        If Message = MsgBoxResult.Yes Then
            ' Picking the current month triggers this second warning, because its first day is
            ' already in the past.
            If frm.DatumOd <= Now Then
                Message = DotazovaciHlaseni("Pokoušíte se odstranit informace o provedené péči v minulosti. Je pravděpodobné, že účtování již může být pro tento měsíc ukončeno a tím pádem PŘIJDETE O VÝSLEDKY, pokud budete pokračovat. Opravdu to chcete?")
                If Message <> MsgBoxResult.Yes Then Exit Sub
            End If

            ' The dates and the district-rights string are spliced into the procedure call text.
            ExecuteActionCommand(GetContext(False), $"spOdstranPeci {frm.DatumOdSQL}, {frm.DatumDoSQL}, '{PravaNaOkrsek("", False)}'", False)
            VytvorLogManualne(GetContext(False), "PECE", ChangeAction.Delete, $"Odstranění záznamů o péči - Datum od={frm.DatumOd:d}, Datum do={frm.DatumDo:d}", 0)

            frm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Shows the rejected cell value inside the message.
    ''' </summary>
    Public Sub MyUpdateError(ByRef Text As String)
        ChyboveHlaseni("Hodnota '" & Text & "' zadaná v tabulce není pro toto pole platná. Pokoušíte se například zadat datum v neznámém formátu, nebo jste použili chybný znak pro desetinnou čárku.")
    End Sub

    ' Uloží pro daný měsíc a rok platná rozhodnutí od dané klientky (platná rozhodnutí k poslednímu dni v daném měsíci a roce)
    Public Sub NastavPlatnaRozhodnuti(ByRef Mesic As Short, ByRef Rok As Short)
        ExecuteActionCommand(GetContext(False), "spNastavPlatnaRozhodnuti " & SQLDate(DateSerial(Rok, Mesic, PocetDnu(Mesic, Rok))), False)
    End Sub

    Public Function PlatnaSmlouvaKeDni(Klient As Integer, Datum As Date, myContext As DDataContext) As Integer?
        ' Both interval bounds are inclusive. Casting to Integer? makes FirstOrDefault return
        ' Nothing instead of 0 when no interval matches. With overlapping intervals, no order
        ' decides which Id comes back.
        Return (From int In myContext.VwIntervals Where int.Klient = Klient And int.Dzahajeni <= Datum And int.Dukonceni >= Datum Select int.Id).Cast(Of Integer?).FirstOrDefault
    End Function

End Module
