''' <summary>
''' Collects copy options for a KSS record into a KSSKopie object bound to the form through BsData,
''' which callers read back through GetKopie. On load, clients from KlientiCache fill both a
''' single-select combo and a multi-select checked list. The btn1 click copies the checked client
''' IDs into the object and checks that a client is chosen when the other-client option is on. The
''' validni flag links that check to FormClosing, which cancels closing while the last check failed;
''' btn2 sets it back so the dialog can close.
''' </summary>
Public Class frmDialogKssKopie
    Inherits PELVALIX.frmDialog
    '--------------------------------------------------------------------------------
    Private DB As DDataContext
    Private _kopie As KSSKopie = New KSSKopie()
    Private validni As Boolean = True
    '--------------------------------------------------------------------------------
    Public ReadOnly Property GetKopie() As KSSKopie
        Get
            Return _kopie
        End Get
    End Property
    '--------------------------------------------------------------------------------
    Public Sub New()
        InitializeComponent()
        DB = GetContext(True)
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub frmDialogKssKopie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keys come from ID.Value, so ToDictionary throws if two cached clients share an ID.
        Dim dictClienti As Dictionary(Of Integer, String) = KlientiCache.GetList().ToDictionary(Function(f) f.ID.Value,
                                                                                                Function(f) CStr(f.Klient + ", " + f.Adresa))
        PripojCombo(cmbKlienti, dictClienti, "key", "value", bsData, "KLIENT_ID")
        Dim aItems As New List(Of DevExpress.XtraEditors.Controls.CheckedListBoxItem)
        For Each item In dictClienti
            aItems.Add(New DevExpress.XtraEditors.Controls.CheckedListBoxItem(New ListKlient() With {.ID = item.Key, .PRAJM = item.Value}, False))
        Next

        chkListKlienti.Items.AddRange(aItems.ToArray)
        ' The data source is set after the combo is attached, so the bound controls show the
        ' defaults from KSSKopie.
        BsData.DataSource = _kopie

    End Sub
    '--------------------------------------------------------------------------------
    Private Sub chkJinyKlient_CheckedChanged(sender As Object, e As EventArgs) Handles MyBase.Load, chkJinyKlient.CheckedChanged
        cmbKlienti.Enabled = chkJinyKlient.Checked
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' A new list is created on each click, so IDs from an earlier click do not accumulate.
        _kopie.KLIENTI_ID = New List(Of Integer)

        For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In chkListKlienti.CheckedItems
            _kopie.KLIENTI_ID.Add(CType(item.Value, ListKlient).ID)
        Next
        validni = True
        ' A KLIENT_ID of 0 is the default and means no client was picked in the combo.
        If _kopie.JINY_KLIENT = True And _kopie.KLIENT_ID = 0 Then
            validni = False
            modul.ChyboveHlaseni("Klient musí být zadán.")
            cmbKlienti.Focus()
        End If
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        validni = True
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub frmDialogKssKopie_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = Not validni
    End Sub

    '--------------------------------------------------------------------------------

End Class
'--------------------------------------------------------------------------------
Public Class KSSKopie
    ''' <summary>
    ''' Vytvořit kopii pro stejného klienta
    ''' </summary>
    Public Property STEJNY_KLIENT As Boolean = True
    ''' <summary>
    ''' Vytvořit kopii pro jiného klienta
    ''' </summary>
    Public Property JINY_KLIENT As Boolean = False
    ''' <summary>
    ''' Id klienta pro kterého se má vytvořit kopie.
    ''' </summary>
    Public Property KLIENT_ID As Integer = 0
    ''' <summary>
    ''' Vytvořit kopii pro více klientů.
    ''' </summary>
    Public Property VICE_KLIENTU As Boolean = False

    ''' <summary>
    ''' This is a plain field, not a property, and stays Nothing until btn1 is clicked.
    ''' </summary>
    Public KLIENTI_ID As List(Of Integer)
End Class
'--------------------------------------------------------------------------------
Class ListKlient
    Public ID As Integer
    Public PRAJM As String

    ''' <summary>
    ''' Returns the text built in the load handler as client name, comma and address.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.PRAJM
    End Function
End Class
'--------------------------------------------------------------------------------
