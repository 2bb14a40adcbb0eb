' Fills two columns of the client grid from background database work and shows pricing tooltips
' over them. A worker thread runs a stored procedure for a date range and posts its rows back to
' the UI thread with BeginInvoke. There the grid is updated inside BeginDataUpdate/EndDataUpdate:
' the hours result fills HODIN and the lock result fills ZAMEK. StartThreadZamky aborts any
' running lock thread before starting a new one, and the workers swallow the resulting
' ThreadAbortException. The tooltip handler reads the HODIN and PRUMCENA cells and compares them
' with the above- and below-80-hours rates returned for the filter's month.
Imports Anthill.Common
Imports DevExpress.Utils
Imports DevExpress.Utils.ToolTip
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Microsoft.Win32
Imports System.Data.Linq.SqlClient
Imports System.Threading
Imports PELVALIX.Common
Imports PELVALIX.dxMsgBox

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

#Region "Threading - Péče 80 hodin"

    ''' <summary>
    ''' Runs on a worker thread, and param must hold the start and end dates at indexes 0 and 1. It
    ''' queries through its own context from GetAnotherContext, not MyContext. An empty result posts
    ''' nothing, so the HODIN column keeps its previous values.
    ''' </summary>
    Private Sub LoadPece80Hodin(ByVal param As Object())
        Try
            Dim subContext As DDataContext = GetAnotherContext()
            Dim dStart As Date = param(0)
            Dim dEnd As Date = param(1)

            Dim rs As List(Of SpPS9BeginPece2014AddOnResult) = subContext.SpPS9BeginPece2014AddOn(dStart, dEnd).ToList
            If rs.Count > 0 Then
                ' BeginInvoke queues the update on the form's UI thread without waiting, so the
                ' worker finishes right after the query.
                BeginInvoke(DelegateUpdateTabulky80Hodin, rs)
            End If
        Catch ex As ThreadAbortException
            'normal state
        Catch ex As Exception
            ' Outside the IDE, errors are dropped silently. ThreadAbortException is caught
            ' separately above because StopThreadPece80Hodin aborts this thread mid-query.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. For each grid data row it searches the result list linearly for the
    ''' row's ID and writes that entry's HODIN. Rows whose ID is not in the list keep their current
    ''' value.
    ''' </summary>
    Private Sub UpdateTabulky80Hodin(ByVal param As Object)
        If param Is Nothing Then Return

        Dim rs As List(Of SpPS9BeginPece2014AddOnResult) = CType(param, List(Of SpPS9BeginPece2014AddOnResult))
        Dim rowCount As Integer

        Try
            ' The SetRowCellValue calls are batched between BeginDataUpdate and EndDataUpdate, and
            ' the Finally makes sure EndDataUpdate runs even if a cell read throws.
            grdTabulkaView.BeginDataUpdate()
            Try
                ' Row handles run from 0 to DataRowCount-1. With no rows the bound is -1 and the
                ' loop body never runs.
                rowCount = grdTabulkaView.DataRowCount - 1

                For i = 0 To rowCount
                    Dim lUhrada = i
                    Dim id As Integer = grdTabulkaView.GetRowCellValue(lUhrada, "ID")

                    Dim rsRow As SpPS9BeginPece2014AddOnResult = rs.Where(Function(o) o.ID = id).FirstOrDefault
                    If rsRow IsNot Nothing Then
                        grdTabulkaView.SetRowCellValue(lUhrada, "HODIN", rsRow.HODIN)
                    End If
                Next
            Finally
                grdTabulkaView.EndDataUpdate()
            End Try

            ' Column widths are refitted after the values change, so the new hours text fits.
            grdTabulkaView.BestFitColumns()

            ' SortOrder is an enum converted to Boolean here. Any value other than none is True,
            ' so EndInitDXGrid runs only when HODIN has a sort order set.
            If grdTabulkaView.Columns("HODIN").SortOrder Then
                EndInitDXGrid(grdTabulka)
            End If
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Aborts the hours thread only when its state is exactly Running or WaitSleepJoin. In any
    ''' other state the reference is just cleared, and either way the field ends up Nothing.
    ''' </summary>
    Private Sub StopThreadPece80Hodin()
        Try
            If threadPece80Hodin Is Nothing Then Exit Sub
            If threadPece80Hodin.ThreadState = System.Threading.ThreadState.Running Or threadPece80Hodin.ThreadState = System.Threading.ThreadState.WaitSleepJoin Then
                threadPece80Hodin.Abort()
            End If
            threadPece80Hodin = Nothing
        Catch ex As ThreadAbortException
            'normal state
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

#End Region

#Region "Threading - Péče Zámky"

    ''' <summary>
    ''' Any previous lock load is stopped before a new thread starts with the new range.
    ''' </summary>
    Private Sub StartThreadZamky(ByVal datumOd As Date, ByVal datumDo As Date)
        Try
            StopThreadPeceZamek()

            threadPeceZamky = New Thread(AddressOf LoadPeceZamky)
            ' The dates travel boxed in an object array, and LoadPeceZamky reads them back by
            ' index 0 and 1.
            threadPeceZamky.Start(New Object() {datumOd, datumDo})
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pro datumOd získá všechny zámky zde: TERMINY
    ''' </summary>
    Private Sub LoadPeceZamky(ByVal param As Object())
        Try
            Dim subContext As DDataContext = GetAnotherContext()

            ' The range is kept in locals here and written to the fields on the UI thread, just
            ' before UpdateTabulkyPeceZamky reads them.
            Dim datumOd As Date = param(0)
            Dim datumDo As Date = param(1)

            ' The procedure returns two result sets, which are read in the order they arrive: the
            ' first as TerminyZamky, the second as UhradyZamky. Swapping the GetResult calls would
            ' mismatch them with the stream.
            Dim splResults As Data.Linq.IMultipleResults = subContext.SpPS9BeginPece2014AddOnZamek(datumOd, datumDo)
            Dim TerminyZamky As List(Of SpPS9BeginPece2014AddOnZamekResult1) = splResults.GetResult(Of SpPS9BeginPece2014AddOnZamekResult1).ToList
            Dim UhradyZamky As List(Of SpPS9BeginPece2014AddOnZamekResult2) = splResults.GetResult(Of SpPS9BeginPece2014AddOnZamekResult2).ToList

            ' Unlike the hours path, this posts even when both lists are empty, so every row's
            ' ZAMEK is still recomputed, to 0 when nothing matches.
            BeginInvoke(New Action(Sub()
                                       threadPeceZamkyDatumOd = datumOd
                                       threadPeceZamkyDatumDo = datumDo
                                       UpdateTabulkyPeceZamky(TerminyZamky, UhradyZamky)
                                   End Sub))
        Catch ex As ThreadAbortException
            'normal state
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' p1 and p2 are the term and payment lock lists from LoadPeceZamky, and the range comes from
    ''' the fields set just before this call. Each row gets ZAMEK 0, 1 or 2, which is the larger of
    ''' the payment-lock state (part A) and the term-lock state (part B).
    ''' </summary>
    Private Sub UpdateTabulkyPeceZamky(ByVal p1 As Object, ByVal p2 As Object)
        Try
            If p1 Is Nothing And p2 Is Nothing Then Return

            Dim dtOd As Date = threadPeceZamkyDatumOd 'am datumy se používají v ZAMEK KOLONA
            Dim dtDo As Date = threadPeceZamkyDatumDo

            Dim TerminyZamky As List(Of SpPS9BeginPece2014AddOnZamekResult1) = p1
            Dim UhradyZamky As List(Of SpPS9BeginPece2014AddOnZamekResult2) = p2

            Dim stavZamku As Integer
            grdTabulkaView.BeginDataUpdate()
            Try

                For i = 0 To grdTabulkaView.DataRowCount - 1
                    Dim lUhrada = i
                    stavZamku = 0

                    ' OBEDOVY decides which lock type counts for this row: type 1 when True, type
                    ' 2 when False.
                    Dim stornoUhrady As Boolean = grdTabulkaView.GetRowCellValue(lUhrada, "OBEDOVY")
                    ' Part A does not filter by the row's ID, so every row with the same OBEDOVY
                    ' value gets the same payment-lock state. When the list is empty, part A is
                    ' skipped and stavZamku stays 0.
                    If UhradyZamky.Any Then
                        'A)
                        'info:
                        '    Porovnání: TYPZAMKU - IDLLP
                        '    Končí v intervalu | 28.07  - 10.08 (dtOd-dtDo)
                        '    Agenda mínusu | neobědové > 10.08 - 12.08 > OBĚDY
                        '    Agenda plusu | obědové > 15.08 - 20.08 > NEOBĚDOVÉ
                        If stornoUhrady Then
                            ' State 2 when any type-1 lock's DATUMDO date lies within dtOd..dtDo
                            ' inclusive. Otherwise state 1 if any lock of type 0 or 1 exists,
                            ' whatever its date. Example: a type-1 lock ending inside the range
                            ' gives 2, and one ending after it gives 1.
                            If UhradyZamky.Where(Function(z) z.TYPZAMKU = 1 And z.DATUMDO.valueDate(Am.Datum) >= dtOd.Date And z.DATUMDO.valueDate(Am.Datum) <= dtDo.Date).Any Then
                                stavZamku = 2

                            ElseIf UhradyZamky.Where(Function(z) {0, 1}.Contains(z.TYPZAMKU.Value)).Any Then
                                stavZamku = 1

                            Else
                                stavZamku = 0

                            End If
                        Else
                            ' Mirror of the branch above for non-OBEDOVY rows: lock type 2 for the
                            ' in-range test, and types 0 or 2 for state 1.
                            If UhradyZamky.Where(Function(z) z.TYPZAMKU = 2 And z.DATUMDO.valueDate(Am.Datum) >= dtOd.Date And z.DATUMDO.valueDate(Am.Datum) <= dtDo.Date).Any Then
                                stavZamku = 2

                            ElseIf UhradyZamky.Where(Function(z) {0, 2}.Contains(z.TYPZAMKU.Value)).Any Then
                                stavZamku = 1

                            Else
                                stavZamku = 0

                            End If
                        End If
                        grdTabulkaView.SetRowCellValue(lUhrada, "ZAMEK", stavZamku)
                        ' Skipping part B leaves ZAMEK at 2, the highest value part B could
                        ' produce.
                        If stavZamku = 2 Then Continue For  'Protože i přes celou kontrolu už nemohou existovat 2 zámky na stejný úkon
                    End If

                    'B)
                    'info:
                    '.FAKTUROVANE = 1 - zámek celý
                    '.FAKTURACISPOJENE = 1 - zámek celý
                    Dim id As Integer = grdTabulkaView.GetRowCellValue(lUhrada, "ID")

                    ' Part B: state 2 when the row's ID appears in TerminyZamky, otherwise 0. Both
                    ' OBEDOVY branches compute the same value.
                    Dim zamekFAKT_FAKTSPOJENE As Integer = 0
                    If stornoUhrady Then
                        zamekFAKT_FAKTSPOJENE = If(
                            TerminyZamky.Where(Function(z) z.ID = id).Any,
                            2, 0)

                    Else
                        zamekFAKT_FAKTSPOJENE = If(
                             TerminyZamky.Where(Function(z) z.ID = id).Any,
                             2, 0)
                    End If

                    ' Writes the larger of the two states. Example: if part A gave 1 and the ID is
                    ' in TerminyZamky, ZAMEK becomes 2. If part A gave 1 and there is no term
                    ' lock, ZAMEK stays 1.
                    grdTabulkaView.SetRowCellValue(lUhrada,
                                                    "ZAMEK",
                                                    If(stavZamku >= zamekFAKT_FAKTSPOJENE,
                                                        stavZamku,
                                                        zamekFAKT_FAKTSPOJENE))
                Next
            Finally
                grdTabulkaView.EndDataUpdate()
            End Try
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same abort-and-clear rule as StopThreadPece80Hodin, applied to the lock thread.
    ''' StartThreadZamky calls it before every new start.
    ''' </summary>
    Private Sub StopThreadPeceZamek()
        Try
            If threadPeceZamky Is Nothing Then Exit Sub
            If threadPeceZamky.ThreadState = System.Threading.ThreadState.Running Or threadPeceZamky.ThreadState = System.Threading.ThreadState.WaitSleepJoin Then
                threadPeceZamky.Abort()
            End If
            threadPeceZamky = Nothing
        Catch ex As ThreadAbortException
            'normal state
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

#End Region

#Region "Tooltips - Péče"
    ''' <summary>
    ''' Supplies grid tooltips only for the Pece2023 agenda and only over HODIN and PRUMCENA cells.
    ''' When e.Info is left unset, no custom tooltip appears.
    ''' </summary>
    Private Sub ToolTipController_GetActiveObjectInfo(sender As Object, e As ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController.GetActiveObjectInfo
        If e.SelectedControl Is grdTabulka Then
            Try
                Select Case Agenda
                    Case TypAgendy.Pece2023
                        Dim v = CType(grdTabulka.GetViewAt(e.ControlMousePosition), GridView)
                        If v Is Nothing Then Return

                        ' The hit is taken from the view under the mouse, while the cell values
                        ' below are read from grdTabulkaView using that row handle.
                        Dim hitInfo As GridHitInfo = v.CalcHitInfo(e.ControlMousePosition)

                        If hitInfo.HitTest = GridHitTest.RowCell Then
                            If hitInfo.Column.FieldName = "HODIN" Then

                                Dim rowCellValue = grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, hitInfo.Column.FieldName)
                                ' Only a Decimal value gets a tooltip. Nothing, or any other type,
                                ' falls through with no tooltip.
                                If rowCellValue IsNot Nothing AndAlso TypeOf rowCellValue Is Decimal Then
                                    Dim toolTip As ToolTipControlInfo = CreateToolTipPeceHodin(CDec(rowCellValue))
                                    If toolTip IsNot Nothing Then e.Info = toolTip
                                End If

                            ElseIf hitInfo.Column.FieldName = "PRUMCENA" Then

                                ' The price tooltip is skipped for rows flagged FAKULTATIVNI and
                                ' for rows whose JEDNOTKA text does not match the Like pattern
                                ' *hod*.
                                If CBool(grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, "FAKULTATIVNI")) = True Then Exit Sub
                                If Not CStr(grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, "JEDNOTKA")) Like "*hod*" Then Exit Sub

                                Dim rowCellValue = grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, hitInfo.Column.FieldName)
                                Dim rowCellValueCelkemHodin = grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, "HODIN")
                                If rowCellValue IsNot Nothing AndAlso TypeOf rowCellValue Is Decimal Then
                                    Dim CelkemHodin As Decimal = 0
                                    ' If HODIN is empty or not Decimal, the total stays 0, so
                                    ' CreateToolTipCena takes its 80-hours-or-less branch.
                                    If rowCellValueCelkemHodin IsNot Nothing AndAlso TypeOf rowCellValueCelkemHodin Is Decimal Then CelkemHodin = CDec(rowCellValueCelkemHodin)

                                    Dim toolTip As ToolTipControlInfo = CreateToolTipCena(CDec(rowCellValue), CelkemHodin)
                                    If toolTip IsNot Nothing Then e.Info = toolTip
                                End If
                            End If
                        End If
                    Case Else
                        'do nothing
                End Select
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds an HTML super tooltip that compares the average price with the month's hourly rate.
    ''' More than 80 hours uses the above-80 rate, and exactly 80 or less uses the below-80 rate. A
    ''' rate of 0, which the Get functions also return outside the care agendas, yields Nothing and
    ''' so no tooltip.
    ''' </summary>
    Private Function CreateToolTipCena(ByVal cena As Decimal, ByVal hodin As Decimal) As ToolTipControlInfo
        Dim controlToolTip As ToolTipControlInfo = New ToolTipControlInfo()
        controlToolTip.ToolTipType = ToolTipType.SuperTip
        controlToolTip.Object = hodin

        Dim newSuperTip1 As SuperToolTip = New SuperToolTip()
        Dim superTipItem1 As SuperToolTipSetupArgs = New SuperToolTipSetupArgs()
        superTipItem1.Title.Text = "Průměrná cena"
        If hodin > 80 Then
            'Péče nad 80 hodin
            Dim maxCena As KeyValuePair(Of Date, Integer) = GetMaxCenaNad80Hodin()
            If maxCena.Value = 0 Then Return Nothing
            ' An equal price counts as within the rate. Example: with a rate of 250, a cena of 250
            ' shows the green "v pořádku" text, and 251 shows the red "vyšší" text.
            If cena <= maxCena.Value Then
                superTipItem1.Contents.Text = $"Celková péče je vyšší jak <b><color=red>80 hodin</color></b>. V takovém případě platí od {maxCena.Key:d} úhrada za hodinu péče: <b>{maxCena.Value} Kč</b>. Vaše cena je <b><color=50,205,50>v pořádku</color></b>."
            Else
                superTipItem1.Contents.Text = $"Celková péče je vyšší jak <b><color=red>80 hodin</color></b>. V takovém případě platí od {maxCena.Key:d} úhrada za hodinu péče: <b>{maxCena.Value} Kč</b>. Vaše cena je <b><color=red>vyšší</color></b> než má být."
            End If

        Else
            'Péče pod 80 hodin
            Dim maxCena As KeyValuePair(Of Date, Integer) = GetMaxCenaPod80Hodin()
            If maxCena.Value = 0 Then Return Nothing
            If cena <= maxCena.Value Then
                superTipItem1.Contents.Text = $"Celková péče je nižší nebo rovna <b><color=50,205,50>80 hodin</color></b>. V takovém případě platí od {maxCena.Key:d} úhrada za hodinu péče: <b>{maxCena.Value} Kč</b>. Vaše cena je <b><color=50,205,50>v pořádku</color></b>."
            Else
                superTipItem1.Contents.Text = $"Celková péče je nižší nebo rovna <b><color=50,205,50>80 hodin</color></b>. V takovém případě platí od {maxCena.Key:d} úhrada za hodinu péče: <b>{maxCena.Value} Kč</b>. Vaše cena je <b><color=red>vyšší</color></b> než má být."
            End If

        End If
        superTipItem1.Contents.Image = My.Resources.pokladna32x32
        superTipItem1.ShowFooterSeparator = True
        superTipItem1.Footer.Text = "Toto pole zobrazuje průmernou hodnotu péče za jednotku (hodina/úkon)."
        newSuperTip1.Setup(superTipItem1)
        ' AllowHtmlText lets the <b> and <color> tags in the texts render as formatting instead of
        ' appearing literally.
        newSuperTip1.AllowHtmlText = DefaultBoolean.True
        controlToolTip.SuperTip = newSuperTip1
        Return controlToolTip
    End Function

    ''' <summary>
    ''' Uses three bands. Above 80 hours shows the above-80 rate, 70 to 80 inclusive shows both
    ''' rates as a warning, and below 70 shows the below-80 rate. Example: 80 falls in the middle
    ''' band, and 69.9 falls in the last.
    ''' </summary>
    Private Function CreateToolTipPeceHodin(ByVal hodin As Decimal) As ToolTipControlInfo
        Dim controlToolTip As ToolTipControlInfo = New ToolTipControlInfo()
        controlToolTip.ToolTipType = ToolTipType.SuperTip
        controlToolTip.Object = hodin

        Dim newSuperTip1 As SuperToolTip = New SuperToolTip()
        Dim superTipItem1 As SuperToolTipSetupArgs = New SuperToolTipSetupArgs()
        superTipItem1.Title.Text = "Celkem hodin"
        Select Case hodin
            Case Is > 80
                Dim maxCena As KeyValuePair(Of Date, Integer) = GetMaxCenaNad80Hodin()
                If maxCena.Value = 0 Then Return Nothing
                superTipItem1.Contents.Text = $"Celková péče je vyšší jak <b><color=red>80 hodin</color></b>. V takovém případě platí od {maxCena.Key:d} úhrada za hodinu péče: <b>{maxCena.Value} Kč</b>."

            Case Is >= 70
                Dim maxCenaNad As KeyValuePair(Of Date, Integer) = GetMaxCenaNad80Hodin()
                Dim maxCenaPod As KeyValuePair(Of Date, Integer) = GetMaxCenaPod80Hodin()
                ' Only the below-80 rate is checked for zero here, so a zero above-80 rate is
                ' still shown in the text.
                If maxCenaPod.Value = 0 Then Return Nothing
                superTipItem1.Contents.Text = $"Celková péče je se blíží přesahu <b><color=255,165,0>80 hodin</color></b>. V takovém případě platí od {maxCenaNad.Key:d} úhrada za hodinu péče: <b>{maxCenaNad.Value} Kč</b>. Jinak platí sazba <b>{maxCenaPod.Value} Kč</b>."

            Case Else
                Dim maxCena As KeyValuePair(Of Date, Integer) = GetMaxCenaPod80Hodin()
                If maxCena.Value = 0 Then Return Nothing
                superTipItem1.Contents.Text = $"Celková péče je nižší jak <b><color=50,205,50>80 hodin</color></b>. V takovém případě platí od {maxCena.Key:d} úhrada za hodinu péče: <b>{maxCena.Value} Kč</b>."

        End Select
        superTipItem1.Contents.Image = My.Resources.pece32x32
        superTipItem1.ShowFooterSeparator = True
        superTipItem1.Footer.Text = "Toto pole zobrazuje celkový počet hodin péče za měsíc. Počítají se jen hodinové (časové) úkony, které nejsou fakultativní."
        newSuperTip1.Setup(superTipItem1)
        newSuperTip1.AllowHtmlText = DefaultBoolean.True
        controlToolTip.SuperTip = newSuperTip1
        Return controlToolTip
    End Function

#End Region

#Region "Subs"
    ''' <summary>
    ''' True when any row returned by the 80-hours client procedure for the filter month has OK set
    ''' to False. Non-payment agendas and months before the fixed cut-off return Nothing, which this
    ''' Boolean function returns as False.
    ''' </summary>
    Private Function Je80HodinKlient() As Boolean
        If Not (Me.Agenda = TypAgendy.Platba_Klasicky Or Me.Agenda = TypAgendy.Platba_Spojeny Or Me.Agenda = TypAgendy.Platba_Spojeny_Dopredu Or Me.Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka) Then
            If IsIDE() Then ChyboveHlaseni("Jen pro agendu Plateb!")
            Return Nothing
        End If

        Dim fil As PlatbaFiltr = CType(Me.Filtr, PlatbaFiltr)
        If fil.Mesic < #1/1/2023# Then Return Nothing

        Dim maxCena = modul.MaxCenaNad80Hodin(fil.Mesic)
        ' The procedure receives Prvniho and Posledniho of the filter month plus the Value of the
        ' above-80 rate pair.
        Dim LLP = MyContext.SpPS9BeginPece80HodinKlienti(Prvniho(fil.Mesic), Posledniho(fil.Mesic), maxCena.Value)
        Return LLP.Where(Function(o) Not o.OK).FirstOrDefault IsNot Nothing

    End Function

    ''' <summary>
    ''' Returns the pair of effective date and rate for the filter month. Outside Pece and Pece2023
    ''' it returns the default pair, whose Value of 0 the tooltip builders treat as no tooltip.
    ''' Filtr must be a PeceFiltr, or the cast throws.
    ''' </summary>
    Private Function GetMaxCenaNad80Hodin() As KeyValuePair(Of Date, Integer)
        If Not (Me.Agenda = TypAgendy.Pece Or Me.Agenda = TypAgendy.Pece2023) Then
            If IsIDE() Then ChyboveHlaseni("Jen pro agendu Péče!")
            Return Nothing
        End If

        Return modul.MaxCenaNad80Hodin(CType(Filtr, PeceFiltr).Mesic)
    End Function

    ''' <summary>
    ''' Below-80 counterpart of GetMaxCenaNad80Hodin, with the same agenda guard, the same
    ''' default-pair result and the same PeceFiltr cast.
    ''' </summary>
    Private Function GetMaxCenaPod80Hodin() As KeyValuePair(Of Date, Integer)
        If Not (Me.Agenda = TypAgendy.Pece Or Me.Agenda = TypAgendy.Pece2023) Then
            If IsIDE() Then ChyboveHlaseni("Jen pro agendu Péče!")
            Return Nothing
        End If

        Return modul.MaxCenaPod80Hodin(CType(Filtr, PeceFiltr).Mesic)
    End Function

#End Region


End Class
