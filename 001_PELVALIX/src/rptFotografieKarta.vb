Imports System.Drawing
Imports GrapeCity.ActiveReports

Public Class rptFotografieKarta

    ''' <summary>
    ''' picFoto exists only after InitializeComponent, so the image is assigned afterwards.
    ''' </summary>
    Public Sub New(foto As Image)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.picFoto.Image = foto

    End Sub

End Class
