' Menu click handlers on the main start form that route each command to a shared loader, a report
' routine or a form. The handlers for the first two agendas and the separate form call JePravo
' with PravaEnum.Uctovani first and show JePravoChyboveHlaseni when it returns False. The
' warehouse and print handlers call straight through without that check. One further handler
' serves several statistics items and picks a StatExplain code from the clicked item's name.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Native

Partial Friend Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound to both the menu item and the toolbar button, so both controls run this same path.
    ''' </summary>
    Private Sub PokladnaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PokladnaToolStripMenuItem.Click, toolPokladna.Click
        ' The empty second argument is passed as is, and the same call is repeated in each checked
        ' handler.
        If JePravo(PravaEnum.Uctovani, "") Then
            NahrajAgendu(TypAgendy.Pokladna_VsichniKlienti, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Uctovani)
        End If
    End Sub

    Private Sub ZávazkyAPohledávkyKlientůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZávazkyAPohledávkyKlientůToolStripMenuItem.Click
        If JePravo(PravaEnum.Uctovani, "") Then
            ' The same rights check as above, but it loads the single-client variant of the
            ' agenda.
            NahrajAgendu(TypAgendy.Pokladna_JedenKlient, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Uctovani)
        End If
    End Sub

    Private Sub DlouhoPřerušenéObědyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DlouhoPřerušenéObědyToolStripMenuItem.Click
        If JePravo(PravaEnum.Uctovani, "") Then
            ' A failure while showing frmDlouho is reported via ChyboveHlaseni with its message,
            ' so it does not leave the click event.
            Try
                frmDlouho.Show()
            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
            End Try
        Else
            JePravoChyboveHlaseni(PravaEnum.Uctovani)
        End If
    End Sub

    ''' <summary>
    ''' No JePravo call precedes this, so the agenda loads for any user who can reach the menu item.
    ''' </summary>
    Private Sub PříjemkyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PříjemkyToolStripMenuItem.Click
            NahrajAgendu(TypAgendy.Prijemky, Nothing)
    End Sub

    Private Sub ZápůjčkyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZápůjčkyToolStripMenuItem.Click
            NahrajAgendu(TypAgendy.Zapujcky, Nothing)
    End Sub

    Private Sub VýdejkyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VýdejkyToolStripMenuItem.Click
            NahrajAgendu(TypAgendy.Vydejky, Nothing)
    End Sub

    Private Sub PoložkyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PoložkyToolStripMenuItem.Click
            NahrajAgendu(TypAgendy.PolozkySkladu, Nothing)
    End Sub

    ''' <summary>
    ''' The print routines below are called directly, with no arguments.
    ''' </summary>
    Private Sub InventuraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventuraToolStripMenuItem.Click
            TiskInventury()
    End Sub
    Private Sub KartaZbožíToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KartaZbožíToolStripMenuItem.Click
            TiskKartyZbozi()
    End Sub
    Private Sub ZapůjčenéVěciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZapůjčenéVěciToolStripMenuItem.Click
            TiskZapujcenychVeci()
    End Sub
    Private Sub VýkazToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VýkazToolStripMenuItem.Click
            Statistika_Verze3()
    End Sub

    Private Sub SouhrnyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SouhrnyToolStripMenuItem.Click

    End Sub

    Private Sub PočátečníStavToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles _
            PočátečníStavToolStripMenuItem.Click, NárůstToolStripMenuItem.Click, ÚbytekToolStripMenuItem.Click, CelkovýStavToolStripMenuItem.Click, STavKeKonciObdobíToolStripMenuItem.Click, PočetSmluvToolStripMenuItem.Click, CelkovýStavDleOkrskůToolStripMenuItem.Click,
            CelkovýStavDleObcíToolStripMenuItem.Click
        ' The cast assumes sender is a ToolStripMenuItem, and the match is on its Name string. A
        ' renamed item matches no Case and does nothing. For example, clicking
        ' NárůstToolStripMenuItem yields "NárůstToolStripMenuItem", so StatExplain receives
        ' "NARUST".
        Select Case CType(sender, ToolStripMenuItem).Name
            Case "CelkovýStavDleObcíToolStripMenuItem"
                StatExplain("CELKSTAV_DONATOR")
            Case "CelkovýStavDleOkrskůToolStripMenuItem"
                StatExplain("CELKSTAV_OKRSEK")
            Case "PočátečníStavToolStripMenuItem"
                StatExplain("POCSTAV")
            Case "NárůstToolStripMenuItem"
                StatExplain("NARUST")
            Case "ÚbytekToolStripMenuItem"
                StatExplain("UBYTEK")
            Case "CelkovýStavToolStripMenuItem"
                StatExplain("CELKSTAV")
            Case "STavKeKonciObdobíToolStripMenuItem"
                StatExplain("KEKONCI")
            Case "PočetSmluvToolStripMenuItem"
                ' This item passes "ROZHODNUTI", a code that differs from the item's own name.
                StatExplain("ROZHODNUTI")
        End Select

    End Sub

End Class
