Public Class frmDialogIPPKopie
    ''' <summary>
    ''' Created once and bound at construction; GetKopie returns this same instance, so the caller
    ''' reads whatever the bound controls edited.
    ''' </summary>
    Private _kopie As New IPPKopie

    Public ReadOnly Property GetKopie As IPPKopie
        Get
            Return _kopie
        End Get
    End Property

    Public Sub New()
        InitializeComponent()

        bsData.DataSource = _kopie
    End Sub

    Private Sub btnMesic_Click(sender As Object, e As EventArgs) Handles btn12Mesicu.Click, btn6Mesicu.Click, btn3Mesice.Click
        ' Checks the button caption for the month count and sets REVIZE to DATUM plus that many
        ' months; DateAdd clamps the day, so 30 Nov plus 3 months gives 28 or 29 Feb.
        If DirectCast(sender, DevExpress.XtraEditors.SimpleButton).Text.Contains("3") Then
            _kopie.REVIZE = DateAdd(DateInterval.Month, 3, _kopie.DATUM)
        ElseIf DirectCast(sender, DevExpress.XtraEditors.SimpleButton).Text.Contains("6") Then
            _kopie.REVIZE = DateAdd(DateInterval.Month, 6, _kopie.DATUM)
        ElseIf DirectCast(sender, DevExpress.XtraEditors.SimpleButton).Text.Contains("12") Then
            _kopie.REVIZE = DateAdd(DateInterval.Month, 12, _kopie.DATUM)
        End If

        ' IPPKopie raises no change events, so the controls only show the new REVIZE after this
        ' reset.
        bsData.ResetBindings(False)
    End Sub


End Class

Public Class IPPKopie
    Public Property DNES_DATUM As Boolean = True
    Public Property JINE_DATUM As Boolean = False
    Public Property DATUM As Date = Today
    ''' <summary>
    ''' Stays Nothing until one of the month buttons sets it.
    ''' </summary>
    Public Property REVIZE As Date? = Nothing


End Class
