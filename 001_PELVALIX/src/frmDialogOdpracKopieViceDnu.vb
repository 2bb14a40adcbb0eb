' Shows the 32 days from a given date as a checked list, highlights those for which JeSoNeSv is
' True, and hands the checked dates back to the caller. Each item stores its Date in Value, and
' the drawing, the buttons and GetOznaceneDatumy all read that value back. The buttons only change
' check states, within one of the two groups that JeSoNeSv splits.
Imports DevExpress.XtraEditors

Public Class frmDialogOdpracKopieViceDnu

    Public Sub New(initDatum As Date)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

        Dim i As Date = initDatum.Date
        ' The end date is inclusive, so the list holds 32 days: starting on 1 March it runs
        ' through 1 April. Any time of day in initDatum is dropped.
        Dim konec As Date = DateAdd(DateInterval.Day, 31, initDatum.Date)
        Do While i <= konec

            Dim lbi As New DevExpress.XtraEditors.Controls.CheckedListBoxItem()
            ' Value holds the Date that the other methods cast back to; the Description is only
            ' display text, the short date and abbreviated day name in the current culture.
            lbi.Value = i
            lbi.Description = String.Format("{0:d} - {0:ddd}", i)
            Me.cklDatumy.Items.Add(lbi, False)
            i = DateAdd(DateInterval.Day, 1, i)
        Loop
    End Sub

    ''' <summary>
    ''' The checked dates come back in list order, which is ascending, and the list is empty if
    ''' nothing is checked.
    ''' </summary>
    Public Function GetOznaceneDatumy() As List(Of Date)
        Dim ret As New List(Of Date)
        For i = 0 To Me.cklDatumy.ItemCount - 1
            If Me.cklDatumy.GetItemChecked(i) Then
                ret.Add(CType(CType(Me.cklDatumy.GetItemValue(i), DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value, Date))
            End If
        Next
        Return ret
    End Function

    Private Sub cklDatumy_DrawItem(sender As Object, e As DevExpress.XtraEditors.ListBoxDrawItemEventArgs) Handles cklDatumy.DrawItem
        Dim datum As Date = CType(CType(e.Item, DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value, Date)
        ' Only dates for which JeSoNeSv is True get the orange highlight. All other rows keep the
        ' default look.
        If JeSoNeSv(datum) Then
            e.Appearance.BackColor = Color.Orange
            e.Appearance.BackColor2 = Color.Gainsboro
        End If
    End Sub

    ''' <summary>
    ''' Checks only dates for which JeSoNeSv is False, and JeSoNeSv dates keep their current state.
    ''' The other three handlers repeat this loop with the condition or the check value reversed.
    ''' </summary>
    Private Sub btnOznacitVsDny_Click(sender As Object, e As EventArgs) Handles btnOznacitVsDny.Click
        Dim datum As Date
        For i = 0 To Me.cklDatumy.ItemCount - 1
            datum = CType(CType(Me.cklDatumy.GetItemValue(i), DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value, Date)
            If Not JeSoNeSv(datum) Then
                Me.cklDatumy.SetItemChecked(i, True)
            End If
        Next
    End Sub
    Private Sub btnOznacitSoNeSv_Click(sender As Object, e As EventArgs) Handles btnOznacitSoNeSv.Click
        Dim datum As Date
        For i = 0 To Me.cklDatumy.ItemCount - 1
            datum = CType(CType(Me.cklDatumy.GetItemValue(i), DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value, Date)
            If JeSoNeSv(datum) Then
                Me.cklDatumy.SetItemChecked(i, True)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unchecking here leaves JeSoNeSv dates as they are, so each group is cleared with its own
    ''' button.
    ''' </summary>
    Private Sub btnOdznacitVsDny_Click(sender As Object, e As EventArgs) Handles btnOdznacitVsDny.Click
        Dim datum As Date
        For i = 0 To Me.cklDatumy.ItemCount - 1
            datum = CType(CType(Me.cklDatumy.GetItemValue(i), DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value, Date)
            If Not JeSoNeSv(datum) Then
                Me.cklDatumy.SetItemChecked(i, False)
            End If
        Next
    End Sub
    Private Sub btnOdznacitSoNeSv_Click(sender As Object, e As EventArgs) Handles btnOdznacitSoNeSv.Click
        Dim datum As Date
        For i = 0 To Me.cklDatumy.ItemCount - 1
            datum = CType(CType(Me.cklDatumy.GetItemValue(i), DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value, Date)
            If JeSoNeSv(datum) Then
                Me.cklDatumy.SetItemChecked(i, False)
            End If
        Next
    End Sub
End Class
