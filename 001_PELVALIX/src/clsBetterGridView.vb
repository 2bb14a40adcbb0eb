Public Class clsBetterGridView
    Inherits System.Windows.Forms.DataGridView
    Public Sub New()
        MyBase.New()
        ' Double buffering cuts flicker when the grid repaints while scrolling or resizing.
        DoubleBuffered = True
    End Sub
End Class
