' Lets the user pick one client from a lookup list and stores the chosen key in Vysledek. On load
' the form takes the user configuration singleton and binds its SearchKlientFiltr to the filter
' checkboxes through bsFiltr. It also points the lookup at bsVysledek. Checking either filter box
' rebuilds the list from KlientiCache, either in full or with only rows whose Status is
' "Aktuální". The confirm button copies the lookup's EditValue into Vysledek, and closing the form
' saves the configuration.
Option Explicit On
Option Strict On
Public Class frmSearchKlient2Filtr

    Private IsInitializing As Boolean = True
    Private myContext As DDataContext = Nothing

    Private _Vysledek As Integer
    Private konfigurace As clsKonfiguraceUserDB

    Public Property Vysledek() As Integer
        Get
            Vysledek = _Vysledek
        End Get
        Set(ByVal Value As Integer)
            _Vysledek = Value
        End Set
    End Property

    ''' <summary>
    ''' Sets the caption, then shows the form modally; this overload returns no DialogResult.
    ''' </summary>
    Public Overloads Sub ShowDialog(ByVal Text As String)
        Me.Text = Text
        MyBase.ShowDialog()
    End Sub

    Private Sub frmSearchKlient_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load

        konfigurace = clsKonfiguraceUserDB.GetSingleton(False)
        bsFiltr.DataSource = konfigurace.SearchKlientFiltr

        Center(Me)
        LookUpEdit1.Properties.NullText = "(vyberte klienta ze seznamu)"
        LookUpEdit1.Properties.NullValuePrompt = "(vyberte klienta ze seznamu)"

        LookUpEdit1.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        LookUpEdit1.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        ' The index is zero-based, so typed text filters on the second column.
        LookUpEdit1.Properties.AutoSearchColumnIndex = 1
        LookUpEdit1.Properties.DataSource = bsVysledek

    End Sub


    Private Sub frmSearchKlient2Filtr_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        konfigurace.Save()
    End Sub
    ''' <summary>
    ''' Naplní combo seznamem klientů dle nastaveného filtru
    ''' </summary>
    Private Sub NactiSeznamKlientu()

        If myContext Is Nothing Then myContext = GetContext(True)

        Dim seznam As List(Of SpSeznamKlientuComboCheckSumResult1)

        If konfigurace.SearchKlientFiltr.Vsechny = True Then
            seznam = KlientiCache.GetList
        ElseIf konfigurace.SearchKlientFiltr.JenPlatne = True Then
            Dim data As List(Of SpSeznamKlientuComboCheckSumResult1) = KlientiCache.GetList
            seznam = data.Where(Function(f) f.Status = "Aktuální").ToList

        End If

        bsVysledek.DataSource = seznam

        ' Preselects the first row, so a filled list never opens with an empty selection.
        If seznam.Count > 0 Then LookUpEdit1.ItemIndex = 0


    End Sub

    Private Sub _cmdHledani_0_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _cmdHledani_0.Click

        ' With no current row, Vysledek keeps its previous value.
        If bsVysledek.Current Is Nothing Then Exit Sub

        Vysledek = CInt(LookUpEdit1.EditValue)


    End Sub

    Private Sub Filtr_CheckedChanged(sender As Object, e As EventArgs) Handles chkVsichni.CheckedChanged, chkPlatnaSmlouva.CheckedChanged
        Dim chk As DevExpress.XtraEditors.CheckEdit = CType(sender, DevExpress.XtraEditors.CheckEdit)
        ' Only a box that becomes checked reloads the list; unchecking a box leaves the list as it
        ' is.
        If chk.Checked = True Then NactiSeznamKlientu()
    End Sub

End Class
''' <summary>
''' Holds the filter choice kept in the user configuration; by default all clients are listed.
''' </summary>
Public Class SearchKlientFiltr
    Public Property Vsechny As Boolean = True
    Public Property JenPlatne As Boolean = False

End Class
