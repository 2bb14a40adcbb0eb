''' <summary>
''' Hodnoty uživatelského nastavení plochy (clsKonfiguraceUser), jak je nabízí frmMoznosti.
''' </summary>
Module modKonfigurace

    ''' <summary>
    ''' Měsíc dlaždice Tržby (clsKonfiguraceUser.DlazdiceTrzby): 1 aktuální, 2 předchozí.
    ''' </summary>
    Public Enum DlazdiceTrzbyEnum
        aktMesic = 1
        predMesic = 2
    End Enum

    ''' <summary>
    ''' Zobrazení klientů nevyužívajících službu (clsKonfiguraceUser.nevyuzivajici, index v
    ''' cmbNevyuziji): 0 vůbec nezobrazovat, 1 když nevyužijí 3 měsíce, 2 když nevyužijí 6 měsíců.
    ''' </summary>
    Public Enum NevyuzivajiciEnum
        VypnutoVse = 0
        je_to_jeste_ok = 1
        je_to_ovela_moc = 2
    End Enum

End Module
