Public Class rptPlatbaNalezatoSIPOobedy
    Inherits clsPlatbaNalezatoBase

    'v Active reports tutorial je zobrazeno že dělat zebra podbarvení pomocí funktionálního formulování
    'v tom formuláři by se dalo nastavit vzhled - zejména pomocí OBECNÉHO formátu =ISODD.. (celý tutorial je i v adresáři API)
    'na obrazovém tutorialu potom je zebra provedena na základě kriteria ve Scriptu - to je to co dělám ja - tak já to dělám správne
    'podle tutorialu s výhodama i nevýhodama obou prvků
    Dim sudaLicha As Boolean

    Sub New(nadpis As String)

        InitializeComponent()
        ' This must follow InitializeComponent, which sets the designer's default title.
        Me.lblNadpis.Text = nadpis
    End Sub
    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format

        ' The flag starts False, so the first row is white, and it is never reset, so shading
        ' carries on across pages.
        If sudaLicha Then
            sections("Detail").backColor = System.Drawing.Color.Gainsboro
        Else
            sections("Detail").backColor = System.Drawing.Color.White
        End If
        sudaLicha = Not sudaLicha
        VSaSSFormat()
    End Sub
End Class
