Partial Module modul

    ''' <summary>
    ''' An empty Uzivatel means the current UserName(). The answer comes from the OBEDies row whose
    ''' NAZEV equals that name, which has one column for each right.
    ''' </summary>
    Public Function JePravo(Pravo As PravaEnum, Optional Uzivatel As String = "") As Boolean
        Dim var = New With {.chl = ""}
        Dim db As DDataContext = GetContext(False)
        var.chl = Uzivatel
        If var.chl = "" Then var.chl = UserName()
        Dim Prava As System.Nullable(Of Boolean) = Nothing

        ' These three account names get every right without their own row being read.
        If var.chl = "sa" Or var.chl = "Pecovatelska sluzba" Or var.chl = "demo.user" Then
            Return True
        ElseIf (From pr In db.OBEDies Select pr).Count = 0 Then
            Return True
        End If

        ' Each branch selects the single column for the requested right. SingleOrDefault gives
        ' Nothing when no row has this name and throws when more than one does. A right that is
        ' not listed in this chain leaves Prava as Nothing.
        If Pravo = PravaEnum.Spravce Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.Spravce).SingleOrDefault
        ElseIf Pravo = PravaEnum.Pracovnici Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.Pracovnici).SingleOrDefault
        ElseIf Pravo = PravaEnum.CiselnikUkonu Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.Ukony).SingleOrDefault
        ElseIf Pravo = PravaEnum.ZamkyPece Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.Zamky).SingleOrDefault
        ElseIf Pravo = PravaEnum.ZamkyKlient Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.KLIENT_ZAMEK).SingleOrDefault
        ElseIf Pravo = PravaEnum.Setreni Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.SETRENI).SingleOrDefault
        ElseIf Pravo = PravaEnum.Kontroly Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.KONTROLY).SingleOrDefault
        ElseIf Pravo = PravaEnum.Kontakty Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.KONTAKTY).SingleOrDefault
        ElseIf Pravo = PravaEnum.STANDARDY Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.STANDARDY).SingleOrDefault
        ElseIf Pravo = PravaEnum.Smlouvy Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.SMLOUVY).SingleOrDefault
        ElseIf Pravo = PravaEnum.Stiznosti Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.STIZNOSTI).SingleOrDefault
        ElseIf Pravo = PravaEnum.GDPR Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.GDPR).SingleOrDefault
        ElseIf Pravo = PravaEnum.LidskeZdroje Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.HR).SingleOrDefault
        ElseIf Pravo = PravaEnum.Plachta Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.PLACHTA).SingleOrDefault
        ElseIf Pravo = PravaEnum.Dokumenty Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.DOKUMENTY).SingleOrDefault
        ElseIf Pravo = PravaEnum.ZamkyKontroly Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.KONTROLA_ZAMEK).SingleOrDefault
        ElseIf Pravo = PravaEnum.ZamkyIPP Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.IPP_ZAMEK).SingleOrDefault
        ElseIf Pravo = PravaEnum.ZamkySmeny Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.ODPRAC_ZAMEK).SingleOrDefault
        ElseIf Pravo = PravaEnum.Klienti Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.KLIENTI).SingleOrDefault
        ElseIf Pravo = PravaEnum.Uctovani Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.UCTOVANI).SingleOrDefault
        ElseIf Pravo = PravaEnum.Ctecky Then
            Prava = (From pr In db.OBEDies Where pr.NAZEV = var.chl Select pr.CTECKY).SingleOrDefault
        End If

        ' A missing row, a NULL column and an unlisted right all end here as False. For example, a
        ' user with no OBEDies row who asks for Smlouvy gets False as long as the table has other
        ' rows.
        If Prava Is Nothing Then Return False
        ' Prava has a value at this point, so it is returned as plain True or False.
        Return Prava
    End Function

End Module
