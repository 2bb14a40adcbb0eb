Imports System.Globalization
Imports System.Net
Imports System.Xml

Public Class clsAdresaCoordinates
    Private wc As WebClient
    Sub New()
        wc = New WebClient
        wc.Encoding = System.Text.Encoding.UTF8
        wc.Headers.Add("User-Agent", "Mozilla/5.0 (Windows NT 6.1; WOW64; rv:55.0) Gecko/20100101 Firefox/55.0")
    End Sub
    Function GetCoordinates(adresa As clsAdresa) As clsPoloha
        'url pro stahování XML souboru
        Dim url = String.Format("https://nominatim.openstreetmap.org/search?street={0}&city={1}&countrycodes=cz&format=xml", Uri.EscapeDataString(adresa.ulice & ""), Uri.EscapeDataString(adresa.mesto & ""))
        'stažení souboru a jeho převedení do XmlDocumentu
        Dim xmlSoubor = DownloadFile(url)
        If String.IsNullOrEmpty(xmlSoubor) Then Return Nothing
        Dim xmlDokument As New XmlDocument
        xmlDokument.LoadXml(xmlSoubor)
        'výběr pozice ze souboru
        Dim vybranaPozice = xmlDokument.SelectSingleNode("searchresults/place")
        'hodnota Alt je v xml nedostupná, protože WGS84 souřadnice nemají výškovou složku (Alt)
        If vybranaPozice Is Nothing Then
            Return Nothing
        Else
            'vybrané hodnoty polohy
            Dim Lat = vybranaPozice.Attributes("lat").Value
            Dim Lng = vybranaPozice.Attributes("lon").Value
            'tyhle hodnoty se převedou na použitelnější datový typ (decimal)
            Dim LatDecimal = Decimal.Parse(Lat, CultureInfo.InvariantCulture)
            Dim LngDecimal = Decimal.Parse(Lng, CultureInfo.InvariantCulture)
            'vrácení polohy pomocí třídy clsPoloha
            Return New clsPoloha(LatDecimal, LngDecimal)
        End If
    End Function
    'stažení XML souboru
    Private Function DownloadFile(url As String) As String
        Dim oFile As String
        Try
            oFile = wc.DownloadString(url)
        Catch hlEx As HttpListenerException
            oFile = ""
        Catch ex As Exception
            oFile = ""
        End Try
        Return oFile
    End Function
End Class
'třída obsahující hodnoty polohy
Public Class clsPoloha
    Public Property Lat As Decimal      'severojižní hodnota polohy
    Public Property Lng As Decimal      'západovýchodní hodnota polohy
    Public Property Alt As Long         'výškový profil polohy

    Public Sub New(lat As Decimal, lng As Decimal)
        Me.Lat = lat
        Me.Lng = lng
    End Sub
End Class
