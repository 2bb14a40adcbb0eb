''' <summary>
''' Contract for address services: lookups keyed by mesto, ulice and an Integer psc return a status
''' enum, a GPS or a String; others return result lists or act on a passed clsAdresa.
''' </summary>
Public Interface IAdresyValidace
    Function ExistsAdresa(mesto As String, ulice As String, psc As Integer) As ValidaceAdresyEnum
    Function FindUlice(ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, lat As Double, lng As Double, popisneCislo As Boolean) As List(Of FindUliceResult)
    Function FindMesto(mesto As String) As List(Of FindMestoResult)
    Sub LegalizujAdresu(adr As clsAdresa)
    Function FindGPS(mesto As String, ulice As String, psc As Integer) As GPS
    Function FindORP(mesto As String, ulice As String, psc As Integer) As String
End Interface
