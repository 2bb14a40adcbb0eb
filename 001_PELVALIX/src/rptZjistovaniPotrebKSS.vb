' Prints the social service card, with the constructor flag choosing the simple or complex
' variant: it switches title, the instructions and user-wishes fields, and header height. The aids
' sub-report is attached at report start and re-queried for each detail row.
Partial Public Class rptZjistovaniPotrebKSS
    Inherits clsWelberioReport

    Public Sub New(ByVal komplexni As Boolean)

        MyBase.New()

        InitializeComponent()
        Me.lblZAKLADNIPOKYNY.Visible = komplexni
        Me.lblZAKLADNIPRANIUZIVATELE.Visible = komplexni
        Me.txtZAKLADNIPOKYNY.Visible = komplexni
        Me.txtZAKLADNIPRANIUZIVATELE.Visible = komplexni

        If Not komplexni Then
            Me.lblNadpis.Text = "Karta sociální služby"
            ' Only the simple variant shrinks the client header; the complex one keeps its
            ' designed height.
            Me.GroupHeaderKlient.Height = VratPalce(1.022F)

        Else
            Me.lblNadpis.Text = "Komplexní karta sociální služby"

        End If
        Me.muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptZjistovaniPotrebKSS_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Me.subPomucky.Report = New rptPomuckyKSSSub()
        ' Detail_Format casts this source to SqlDBDataSource and only replaces its SQL, so it must
        ' exist first.
        Me.subPomucky.Report.DataSource = GetEmptyDataSource()

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Quotes are doubled, so POLOZKA_ID O'K becomes spPrintKSSPomucky 'O''K'.
        CType(Me.subPomucky.Report.DataSource, GrapeCity.ActiveReports.Data.SqlDBDataSource).SQL = "spPrintKSSPomucky '" & Replace(CStr(Me.Fields.Item("POLOZKA_ID").Value), "'", "''") & "'"
    End Sub

End Class
