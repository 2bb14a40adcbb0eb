''' <summary>
''' Fills a combo box with ID/name pairs from the query in SQL, and on button click copies the
''' selected pair into Vysledek and VysledekText. SQL must be set before the form loads, because
''' Load runs it.
''' </summary>
Friend Class frmSearchKlient
	Inherits System.Windows.Forms.Form
	Dim IsInitializing As Boolean
    Dim myContext As DDataContext = Nothing
	Public SQL As String
    Private obsahComba As Dictionary(Of Integer, String)
	Private _vysledek As Integer = 0
	Private _VysledekText As String
	Private Sub frmSearchKlient_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        Center(Me)
        ' ToDictionary throws if the query returns the same ID twice.
        obsahComba = myContext.ExecuteQuery(Of ComboHelper)(SQL).ToDictionary(Function(p) p.ID, Function(p) p.Nazev)
		bsVysledek.DataSource = obsahComba
		cmbKlient.DataSource = bsVysledek
		' "value" and "key" bind to the Value and Key of each KeyValuePair entry in the
		' dictionary.
		cmbKlient.DisplayMember = "value"
		cmbKlient.ValueMember = "key"
	End Sub
	Public Overloads Sub ShowDialog(ByVal Text As String)
		Me.Text = Text
		MyBase.ShowDialog()
	End Sub

    Public Property Vysledek() As Integer
        Get
            Return _vysledek
        End Get
        Set(ByVal Value As Integer)
            _vysledek = Value
        End Set
    End Property

	Public Property VysledekText() As String
		Get
			Return _VysledekText
		End Get
		Set(ByVal Value As String)
			_VysledekText = Value
		End Set
	End Property

	Private Sub _cmdHledani_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdHledani_0.Click
		' Current is Nothing when the query returned no rows, so Vysledek keeps 0 and VysledekText
		' stays unset.
		If bsVysledek.Current IsNot Nothing Then
			Vysledek = CType(bsVysledek.Current, KeyValuePair(Of Integer, String)).Key

			VysledekText = CType(bsVysledek.Current, KeyValuePair(Of Integer, String)).Value
		End If
	End Sub

End Class
