Imports DevExpress.XtraEditors

''' <summary>
''' Výběr položky ze slovníku s obrázkem u každé položky (např. trasy s barevným autem). N-tý
''' obrázek ImageListu patří k n-té položce slovníku, jako v PripojComboImage.
''' </summary>
Public Class panReportComboImage

    ''' <summary>
    ''' The keys must be Integer (Dictionary(Of Integer, String)). Earlier items are replaced and the
    ''' first entry is selected.
    ''' </summary>
    Public Sub SetDataDictionary(ByVal filtrData As Object, ByVal imgs As ImageList)
        Me.cmbCombo.Properties.Items.Clear()
        PripojComboImage(Me.cmbCombo, filtrData, Nothing, "", imgs, True)
        If Me.cmbCombo.Properties.Items.Count > 0 Then Me.cmbCombo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Key and text of the selected item. With nothing selected this is the default pair (Key 0,
    ''' Value Nothing), as in panReportComboSearch.
    ''' </summary>
    Public ReadOnly Property SelectedData() As KeyValuePair(Of Integer, String)
        Get
            If Me.cmbCombo.EditValue Is Nothing Then Return Nothing
            Return New KeyValuePair(Of Integer, String)(CInt(Me.cmbCombo.EditValue), Me.cmbCombo.Text)
        End Get
    End Property

End Class
