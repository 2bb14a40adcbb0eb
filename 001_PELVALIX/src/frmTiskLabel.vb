''' <summary>
''' A dialog that lets the user edit a set of label texts in a grid and then gives the same objects
''' back through GetData. Load styles the grid and binds the array, and the row button puts a
''' label's original text back.
''' </summary>
Public Class frmTiskLabel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the caller's array reference is stored, so edits made in the grid change the objects
    ''' the caller passed in.
    ''' </summary>
    Private dataSource() As CustomizedLabel
    Public ReadOnly Property GetData As CustomizedLabel()
        Get
            Return dataSource
        End Get
    End Property

    Private myUserName As String

    Public Sub New(ByVal dataSource() As CustomizedLabel, ByVal zobrazBoxZapati As Boolean, ByVal zobrazBoxRadky As Boolean)
        InitializeComponent()

        Me.dataSource = dataSource
        myUserName = modul.UserName()

        ' Only these two user names get chkNeptatSe hidden.
        If myUserName = "sa" Or myUserName = "Pecovatelska sluzba" Then chkNeptatSe.Visible = False
        chkZapati.Visible = zobrazBoxZapati
        chkBarvitRadky.Visible = zobrazBoxRadky
    End Sub

    Private Sub frmTiskLabel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NastavTransflueci(grdLabelsView, clsKonfiguraceUser.GetSingleton)

        grdLabelsView.FormatConditions.Clear()
        ' A label's text is bold while it differs from its original.
        VytvorFormatCondition(grdLabelsView, "[CustomizedText] != [OriginalText]", "CustomizedText", FontStyle.Bold, Nothing, Nothing, Nothing, False)

        bsData.DataSource = dataSource
    End Sub

    Private Sub btnPuvodni_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPuvodni.ButtonClick
        ' With no focused row, GetRow yields Nothing and the click does nothing.
        Dim rowObject As Object = grdLabelsView.GetRow(grdLabelsView.FocusedRowHandle)

        If rowObject IsNot Nothing Then
            Dim zaznamLabelu As CustomizedLabel = DirectCast(rowObject, CustomizedLabel)

            zaznamLabelu.CustomizedText = zaznamLabelu.OriginalText
            ' The refresh makes the grid show the restored text and drop the bold.
            grdLabels.RefreshDataSource()
        End If
    End Sub

    Private Sub btnNapoveda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNapoveda.Click
        Napoveda("Tiskove_sestavy")
    End Sub

End Class
