Public Class clsBetterGridView
    Inherits System.Windows.Forms.DataGridView
    Public Sub New()
        MyBase.New()
        ' Double buffering cuts flicker when the grid repaints while scrolling or resizing.
        DoubleBuffered = True
    End Sub
End Class

''' <summary>
''' The cell of the grids' combo columns (mod9.VytvorSloupecCombo): it shows the DisplayMember of the list item whose
''' ValueMember is the cell's value and stores the ValueMember of the item chosen, the properties found by name in any
''' case, as .NET's DataGridViewComboBoxCell does. Mono's shows and parses the bare value (a carer's ID, and choosing a
''' name failed to convert).
''' </summary>
Public Class clsComboBoxCell
    Inherits System.Windows.Forms.DataGridViewComboBoxCell

    Private Function Najdi(hodnota As Object, podle As String, vrat As String) As Object
        If Not TypeOf DataSource Is IList Then Return Nothing
        For Each polozka In DirectCast(DataSource, IList)
            Dim vlastnosti = ComponentModel.TypeDescriptor.GetProperties(polozka)
            If Equals(vlastnosti.Find(podle, True).GetValue(polozka), hodnota) Then Return vlastnosti.Find(vrat, True).GetValue(polozka)
        Next
        Return Nothing
    End Function

    Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As ComponentModel.TypeConverter, formattedValueTypeConverter As ComponentModel.TypeConverter, context As DataGridViewDataErrorContexts) As Object
        Return If(Najdi(value, ValueMember, DisplayMember), MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context))
    End Function

    Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As ComponentModel.TypeConverter, valueTypeConverter As ComponentModel.TypeConverter) As Object
        Return If(Najdi(formattedValue, DisplayMember, ValueMember), MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter))
    End Function
End Class
