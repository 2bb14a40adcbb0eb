''' <summary>
''' Způsob zajištění pomůcky na kartě sociální služby (CreateKSSPomuckyZajisteniDictionary);
''' VALUE je uložený i zobrazený text, např. "1 - má".
''' </summary>
Public Class PomuckaZajisteni
    Public Property VALUE As String
End Class
