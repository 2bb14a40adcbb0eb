Partial Public Class rptBCUkony2

    Public Sub New()
        InitializeComponent()
        'Zdedeno z hrac-a save. Pokud chci vyzdedit jine chovani, musim u muzu.. dat false
        muzuBarvitRadkyZprincipu = False
    End Sub

    ''' <summary>
    ''' Returns a new report from the designer layout; no state is copied.
    ''' </summary>
    Public Overloads Function Clone() As Object implements ICloneable.Clone
        Return New rptBCUkony2()
    End Function
End Class
