' Report whose detail rows can use a larger font; cloning builds a new report with the same font
' choice.
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class rptBCUkony
    Implements ICloneable


    Private velkePismo As Boolean

    Public Sub New(Optional velkePismo As Boolean = False)

        ' Toto volání je vyžadováno Návrhářem.
        InitializeComponent()
        muzuBarvitRadkyZprincipu = False


        Me.velkePismo = velkePismo

        If velkePismo Then
            ' Row height grows 1.4 times along with the 10pt font.
            Me.Detail.Height = Me.Detail.Height * 1.4
            Me.txtUkon.Style = "font-size: 10pt"
        End If

    End Sub


    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptBCUkony(velkePismo)
    End Function
End Class
