' A modal picker that fills a lookup editor and, when _cmdHledani_0 is clicked, copies the chosen
' row's integer key into Vysledek and its shown text into VysledekText. The caller sets either SQL
' or VlastniDataSource before showing the form. The Load handler then chooses one of four setups:
' SQL results, a SpKSSPotrebaDetailyResult list, a SpSeznamPracovnikuComboCheckSumResult1 list
' (shown in SearchLookUpEdit instead) or any other list with an ID property. bsVysledek is shared
' by the load and click handlers, and the click handler reads whichever editor is visible.
Partial Class frmSearchKlient2

    Private IsInitializing As Boolean
    Private myContext As DDataContext = Nothing
    Public SQL As String
    ''' <summary>
    ''' When this is Nothing, Load runs SQL against myConnection; otherwise its runtime list type
    ''' picks the setup.
    ''' </summary>
    Public VlastniDataSource As Object = Nothing

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub

	Public Property Vysledek As Integer
	Public Property VysledekText As String

	Private myTable As DataTable

	Private Sub frmSearchKlient_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
		myContext = GetContext(False)
		Dim myForm As Windows.Forms.Form = Me
		Call Center(myForm)
        LookUpEdit1.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
		Dim myDataSet As DataSet
		' In the SQL path, column 0 of the result is the hidden key and column 1 is the displayed
		' and searched text.
		If VlastniDataSource Is Nothing Then
			myDataSet = New DataSet
			Dim da As New SqlClient.SqlDataAdapter(SQL, myConnection)
			da.Fill(myDataSet)
			myTable = myDataSet.Tables(0)
			bsVysledek.DataSource = myTable
			Me.LookUpEdit1.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
			Me.LookUpEdit1.Properties.AutoSearchColumnIndex = 1
			' Never means the editor follows bsVysledek's current row but does not write edits
			' back into the table.
			LookUpEdit1.DataBindings.Add("EditValue", bsVysledek, myTable.Columns(0).ColumnName, False, System.Windows.Forms.DataSourceUpdateMode.Never)
			LookUpEdit1.Properties.DataSource = bsVysledek
			LookUpEdit1.Properties.DisplayMember = myTable.Columns(1).ColumnName
			LookUpEdit1.Properties.ValueMember = myTable.Columns(0).ColumnName

            LookUpEdit1.Properties.PopulateColumns()
            LookUpEdit1.Properties.Columns.Item(myTable.Columns(0).ColumnName).Visible = False
        Else
            If TypeOf VlastniDataSource Is List(Of SpKSSPotrebaDetailyResult) Then
                bsVysledek.DataSource = VlastniDataSource
                LookUpEdit1.DataBindings.Add("EditValue", bsVysledek, "ID", False, System.Windows.Forms.DataSourceUpdateMode.Never)
                LookUpEdit1.Properties.DataSource = bsVysledek
                LookUpEdit1.Properties.DisplayMember = "NAZEV"
                LookUpEdit1.Properties.ValueMember = "ID"
                LookUpEdit1.Properties.PopulateColumns()
                For Each oColumn As DevExpress.XtraEditors.Controls.LookUpColumnInfo In LookUpEdit1.Properties.Columns
                    If oColumn.FieldName <> "NAZEV" Then
                        oColumn.Visible = False
                    Else
                        ' Only NAZEV stays visible, so the dropdown shows one captioned column.
                        oColumn.Caption = "Název"
                    End If
                Next
                LookUpEdit1.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
                LookUpEdit1.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
                LookUpEdit1.Properties.AutoSearchColumnIndex = 1
            ElseIf (TypeOf VlastniDataSource Is List(Of SpSeznamPracovnikuComboCheckSumResult1)) Then

                ' SearchLookUpEdit takes LookUpEdit1's place and bounds; visibility is what the
                ' click handler later checks.
                LookUpEdit1.Visible = False
                SearchLookUpEdit.Location = LookUpEdit1.Location
                SearchLookUpEdit.Size = LookUpEdit1.Size
                SearchLookUpEdit.Visible = True

                Dim _lst = CType(VlastniDataSource, List(Of SpSeznamPracovnikuComboCheckSumResult1))
                ' A single ClassID item makes bsVysledek.Current non-Nothing, so the click
                ' handler's check passes for this editor.
                bsVysledek.DataSource = New ClassID
                Call PripojSearchLookUpEditImageRIP(SearchLookUpEdit, VlastniDataSource, bsVysledek, "ID", False, False, False, False)
                ' An empty list leaves the editor without a preselected value.
                If _lst.Count > 0 Then
                    SearchLookUpEdit.EditValue = _lst.First.ID
                End If

            Else

				bsVysledek.DataSource = VlastniDataSource
				' For a List(Of T), the enumerator's first generic argument is T, which is used to
				' resolve column captions.
				Dim _vType As Type = bsVysledek.DataSource.GetEnumerator.GetType().GetGenericArguments()(0)
				LookUpEdit1.DataBindings.Add("EditValue", bsVysledek, "ID", False, System.Windows.Forms.DataSourceUpdateMode.Never)
				LookUpEdit1.Properties.DataSource = bsVysledek
				LookUpEdit1.Properties.DisplayMember = Nothing
				LookUpEdit1.Properties.PopulateColumns()
				For Each oColumn As DevExpress.XtraEditors.Controls.LookUpColumnInfo In LookUpEdit1.Properties.Columns
					If oColumn.FieldName = "ID" Then oColumn.Visible = False
					' If LinqFieldRealNameForType throws for a field, ZeSlovniku supplies the
					' caption, and BARVA is then overridden regardless.
					Try
						oColumn.Caption = LinqFieldRealNameForType(_vType, oColumn.FieldName)
					Catch ex As Exception
						oColumn.Caption = ZeSlovniku(oColumn.FieldName)
					End Try
					If oColumn.FieldName = "BARVA" Then
						oColumn.Caption = "Barva"
					End If
				Next
				LookUpEdit1.Properties.ValueMember = "ID"
				' The second populated column becomes the display text, matching
				' AutoSearchColumnIndex = 1.
				LookUpEdit1.Properties.DisplayMember = LookUpEdit1.Properties.Columns.Item(1).FieldName
				LookUpEdit1.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
				LookUpEdit1.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
				LookUpEdit1.Properties.AutoSearchColumnIndex = 1
			End If
		End If
	End Sub

	''' <summary>
	''' Sets the caption and shows the form modally; the caller reads Vysledek afterwards because
	''' the DialogResult is not returned.
	''' </summary>
	Public Overloads Sub ShowDialog(Text As String)
		Me.Text = Text
		MyBase.ShowDialog()
	End Sub

	Private Sub _cmdHledani_0_Click(sender As System.Object, e As System.EventArgs) Handles _cmdHledani_0.Click
		' With no current item, the click leaves Vysledek and VysledekText at their earlier
		' values.
		If bsVysledek.Current Is Nothing Then

		Else
			If LookUpEdit1.Visible Then
				Vysledek = CInt(LookUpEdit1.Properties.KeyValue)
				VysledekText = LookUpEdit1.Text
			ElseIf SearchLookUpEdit.Visible Then
				Vysledek = CInt(SearchLookUpEdit.EditValue)
				VysledekText = SearchLookUpEdit.Text
			End If
		End If


	End Sub
End Class


''' <summary>
''' A one-property item used only as the placeholder binding source for SearchLookUpEdit.
''' </summary>
Public Class ClassID
	Public Property ID As Integer
End Class
