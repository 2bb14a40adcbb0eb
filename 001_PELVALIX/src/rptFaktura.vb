''' <summary>
''' Invoice report built on clsFakturaBase, which receives the date range, skupinaUkonu and
''' FakultativniZvlast. At report start the QR code gets a frame, and each Detail format picks an
''' item subreport, binds Polozky to it, and fills in the title and payment QR code.
''' </summary>
Public Class rptFaktura
    Inherits clsFakturaBase

    Public Sub New(ByVal datumOd As Date, ByVal datumDo As Date, ByVal skupinaUkonu As Integer, ByVal FakultativniZvlast As Boolean)
        MyBase.New(datumOd, datumDo, skupinaUkonu, FakultativniZvlast)

        ' This call is required by the Active Reports Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub rptFaktura_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        QRKodPlatba.VytvorRamecekOkolo(QRKod, Me.Detail)

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' FakultativniZvlast picks rptFakturaDetail_Zvlast over rptFakturaDetail, and both layouts
        ' need a gftStvrzenkaCelkem section for the handler hookup.
        If FakultativniZvlast Then
            Dim fakDetail_zvlast As New rptFakturaDetail_Zvlast
            fakDetail_zvlast.DataSource = Polozky
            subFakdetail.Report = fakDetail_zvlast

            ' nasetuj vyvolání události před tiskem, která obslouží zaokrouhlení stvrzenek
            AddHandler fakDetail_zvlast.Sections.Item("gftStvrzenkaCelkem").BeforePrint, AddressOf Stvrzenky_Zaokrouhleni
        Else
            Dim fakDetail As New rptFakturaDetail
            fakDetail.DataSource = Polozky
            subFakdetail.Report = fakDetail

            AddHandler fakDetail.Sections.Item("gftStvrzenkaCelkem").BeforePrint, AddressOf Stvrzenky_Zaokrouhleni
        End If

        lblNadpis.Text = "Faktura " & txtxVS.Text


        ' The txtxVS text used in the title also goes into the QR payment data here.
        QRKodPlatba.SetPlatbaBarCode(Me.Detail, QRKod, lblDUCET.Text, QR_Castka, QR_Splatnost, QR_Text, txtxVS.Text, QR_SS, QR_KS)


    End Sub
End Class
