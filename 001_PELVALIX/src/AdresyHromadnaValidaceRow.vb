''' <summary>
''' Holds one address row for bulk validation: the source address fields (street, city, postcode,
''' GPS) alongside integer validity and check codes and the FIND_ values the lookup produced.
''' </summary>
Friend Class AdresyHromadnaValidaceRow
    Public Property ID As Integer
    Public Property PRAJM As String
    Public Property OSCIS As Integer?
    Public Property ULICE As String
    Public Property MESTO As String
    Public Property PSC As String
    Public Property GPS As GPS
    Public Property ADRESA_VALID As Integer
    Public Property ADRESA_CHECK As Integer
    Public Property FIND_ULICE As String
    Public Property FIND_MESTO As String
    Public Property FIND_PSC As String
    Public Property FIND_GPS As GPS
End Class
