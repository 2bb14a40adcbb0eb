' Sets up a client filter dialog: the binding source first receives the IPPFiltr type so each
' control can bind to its property names, then the date panels and combos are wired, and finally
' the Filtr instance replaces the type as data source.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Public Class frmIPPFiltr
    Private Sub KontrolaFiltr_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' A type rather than an instance gives the bindings a schema before any object is
        ' attached.
        bsFiltr.DataSource = GetType(IPPFiltr)
        PlatnostDatumPanel.Bind(bsFiltr, "DatumOd", "DatumDo")
        Dim Definice As New Dictionary(Of Integer, String)

        Definice.Add(0, "S platnou smlouvou")
        Definice.Add(1, "Bez platné smlouvy")
        Definice.Add(2, "Všichni klienti")
        PripojCombo(cmbStatus, Definice, "key", "value", bsFiltr, "Status")
        PripojComboText(cmbOkrsek, VsechnyOkrsky, "nazev", bsFiltr, "Okrsek")
        PripojCombo(cmbStatusIPP, CreateIPPStatusDictionary(), "key", "value", bsFiltr, "StatusIPP")
        RevizeDatumPanel.lblDatumOd.Text = "Revize od:"
        RevizeDatumPanel.lblDatumDo.Text = "Revize do:"
        RevizeDatumPanel.Bind(bsFiltr, "DatumOdRevize", "DatumDoRevize")
        ' Both revision dates accept null, so the revision range can stay open.
        CType(RevizeDatumPanel.deDatumOd.Properties, RepositoryItemTextEdit).AllowNullInput = DefaultBoolean.True
        CType(RevizeDatumPanel.deDatumDo.Properties, RepositoryItemTextEdit).AllowNullInput = DefaultBoolean.True

        bsFiltr.DataSource = Filtr
    End Sub

    Private Sub VypnoutFiltr(sender As System.Object, e As System.EventArgs)
        Filtr.clear()
    End Sub
End Class
