Imports DevExpress.XtraEditors

''' <summary>
''' Asks to which workers the marked shifts are copied (same days, other workers). The list holds
''' the current workers, none checked.
''' </summary>
Public Class frmDialogOdpracKopieViceDnuPracovnik

    Public Sub New()
        InitializeComponent()

        For Each pracovnik As KeyValuePair(Of Integer, String) In VsechnyAktualniPecovatelky
            Dim lbi As New DevExpress.XtraEditors.Controls.CheckedListBoxItem()
            lbi.Value = pracovnik.Key
            lbi.Description = pracovnik.Value
            Me.cklPracovnici.Items.Add(lbi, False)
        Next
    End Sub

    ''' <summary>
    ''' IDs of the checked workers in list order; with nothing checked the list is empty.
    ''' </summary>
    Public ReadOnly Property VybraniPracovnici As List(Of Integer)
        Get
            Dim ret As New List(Of Integer)
            For i = 0 To Me.cklPracovnici.ItemCount - 1
                If Me.cklPracovnici.GetItemChecked(i) Then
                    ret.Add(CInt(CType(Me.cklPracovnici.GetItemValue(i), DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value))
                End If
            Next
            Return ret
        End Get
    End Property

End Class
