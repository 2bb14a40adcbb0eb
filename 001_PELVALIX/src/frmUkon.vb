Imports System.Data.Linq
Imports System.Linq.Expressions

Public Class frmUkon : Implements IEditForm

    Private tatoEntita As UKON
    ''' <summary>
    ''' ID must be set before the form loads. The setter is what creates myContext and tatoEntita,
    ''' and Load uses both. A value of 0 gives a new UKON that is not looked up in the context.
    ''' </summary>
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            Return tatoEntita.ID
        End Get
        Set(ByVal value As Integer)
            If myContext Is Nothing Then myContext = GetAnotherContext()
            If value = 0 Then
                tatoEntita = New UKON
            Else
                tatoEntita = FindByID(Of UKON)(value, myContext)
            End If
        End Set
    End Property
   

    Private Sub frmUkon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Forma = New Dictionary(Of Integer, String)
        Forma.Add(1, "Terénní")
        Forma.Add(2, "Ambulantní")
        Forma.Add(3, "Pobytová")
        PripojCombo(Me.cmbForma, Forma, "key", "value", bsData, "FORMA")
        PripojCombo(Me.cmbSkupinaUkonu, VsechnySkupinyUkonu, "ID", "NAZEV", bsData, "SKUPINAUKONU")
        PripojCombo(Me.cmbVyhlaskovaKategorie, myContext.VYHLASKOVA_KATEGORIEs, "ID", "NAZEV", bsData, "VYHLASKOVA_KATEGORIE")

        Dim myContext2 = GetAnotherContext()
        cmbSkupina1.DataSource = myContext2.VwUkonSkupina1s
        cmbSkupina2.DataSource = myContext2.VwUkonSkupina2s
        ' vlastni kategorie fakultativnich uminku
        Dim KonfPoskyt = modOKPoskytovatel.ZentetroKonfigurace(myContext)

        ' With no provider configuration, every category is offered. Otherwise only the categories
        ' joined to the configured service are offered.
        If KonfPoskyt Is Nothing Then
            PripojCombo(cmbKategorieF, myContext.OKPFAKULTATIVNIs, "ID", "NAZEV", bsData, "OKPFAKULTATIVNI")
        Else
            Dim Kategorie = From fak In myContext.OKPFAKULTATIVNIs
                         Join vyber In myContext.OKPFAKULTATIVNISLUZBies On fak.ID Equals vyber.OKPFAKULTATIVNI
                         Where vyber.OKPSLUZBA = KonfPoskyt.OKPSLUZBA
                         Select fak
            PripojCombo(cmbKategorieF, Kategorie, "ID", "NAZEV", bsData, "OKPFAKULTATIVNI")
        End If
        bsData.DataSource = tatoEntita
        ' Mono's BindingSource drops the designer's DataMember of a BindingSource whose source still initialises.
        UKONHsBindingSource.DataMember = NameOf(tatoEntita.UKONHs)

        NastavMaxLength(Me)
    End Sub
    Protected Overrides Function prepareToSave() As Boolean
        ' The price and count boxes push their values only on validation, so Validate must run
        ' before EndEdit or the last typed value is lost.
        Me.Validate()
        bsData.EndEdit()
        ' Mono's grid adds an empty price each time its new row is entered; such a row is not stored.
        For Each prazdna In tatoEntita.UKONHs.Where(Function(h) h.DATUM = Nothing).ToList
            tatoEntita.UKONHs.Remove(prazdna)
        Next
        Return True
    End Function
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Mono's grid takes a typed cell of its new row for the whole row and, moving on to the next new row, cancels
        ' the add still pending (the typed price is dropped and the grid throws): the price is committed here first.
        UKONHsBindingSource.EndEdit()
    End Sub
    Private Sub FrmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        mod9.Napoveda("")
    End Sub
   

    Dim Forma As Dictionary(Of Integer, String)
    Private Sub picBarva_Click(sender As Object, e As EventArgs) Handles picBarva.Click
        Dim dlg As New ColorDialog
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tatoEntita.xBarva = dlg.Color
        End If
    End Sub

    Private Sub btnZrušitBarvu_Click(sender As Object, e As EventArgs) Handles btnZrušitBarvu.Click
        tatoEntita.BARVA = Nothing
    End Sub

    Private Sub cmbSkupina1_Leave(eventSender As Object, eventArgs As EventArgs) Handles cmbSkupina1.Leave
        ' The combo's Text is bound OnPropertyChanged, so the cut text, such as the first 50 of 60
        ' characters, is what gets stored.
        If cmbSkupina1.Text.Length > 50 Then cmbSkupina1.Text = Strings.Left(cmbSkupina1.Text, 50)
    End Sub

    Private Sub cmbSkupina2_Leave(eventSender As Object, eventArgs As EventArgs) Handles cmbSkupina2.Leave
        If cmbSkupina2.Text.Length > 50 Then cmbSkupina2.Text = Strings.Left(cmbSkupina2.Text, 50)
    End Sub
End Class
