Imports System.Web
Imports System.Xml
Imports System.Globalization
Imports System.Xml.Schema
Imports System.Threading
Imports System.Data.SqlClient

Module modGoogleMaps


#Region "PŘÍCHOZÍ HODNOTY GPS + M n. m."

    Private m_success As Boolean

    'Zde je třída pro uchování polohy vrácené od serveru
    Public Class poloha
        Public Property Lat() As Decimal
            Get
                Return m_lat
            End Get
            Set(ByVal value As Decimal)
                m_lat = value
            End Set
        End Property
        Private m_lat As Decimal
        Public Property Lng() As Decimal
            Get
                Return m_Lng
            End Get
            Set(ByVal value As Decimal)
                m_Lng = value
            End Set
        End Property
        Private m_Lng As Decimal

        Public Sub New(ByVal la As Decimal, ByVal ln As Decimal)
            Me.Lat = la
            Me.Lng = ln
        End Sub

    End Class

    'Vstupem této funkce je řetězec s adresou. Výstupem je pak FUNKCE, která vrací tzv.
    'polohu, která obsahuje LNG a LAT, poslední identifikátor geografické šířky a délky.
    Public Function Souradnice(ByVal Adresa As String) As poloha

        'Pomocí funkce System.Web.HttpUtility.UrlEncode převedeme adresu
        'na formát vhodný pro předání serveru.
        Dim _address As String = HttpUtility.UrlEncode(Adresa)

        'Adresa pro získání l, zde volíme na konec jako požadovaný formát XML
        Dim url As String = String.Format("http://maps.googleapis.com/maps/api/geocode/xml?address={0}&sensor=false", _
               _address)

        'Otevřeme spojení se serverem a stáhneme data vrácená serverem
        Dim xml As String = DownloadFile(url)

        'Zde následuje získáná deklarace pro XML
        Dim doc As New XmlDocument()
        'Parsování xml
        doc.LoadXml(xml)

        'Nejdříve zjistíme, zda adresa byla nalezena
        If doc.SelectSingleNode("/GeocodeResponse").ChildNodes(0).InnerText.ToString() <> "OK" Then

            'Pokud server našel adresu, vrací slovo OK v kodu statusu dotazu
            'Pokud se tam nějaké jiné slovo vrátilo, byla nějaká chyba a nebylo možné
            'nalezenou adresu vyhodnotit. Pokud k tomu došlo, nemělo by zde být více
            'než cca 100 dotazů za den, pokud jsou dotazy prováděny po jednom.

            'V případě, že GoogleMaps server nenalezl Adresu, Vrací se prázdná Hodnota
            Return Nothing

            'Byla nalezena konkrétní adresa, můžeme vyhodnotit odpověď serveru.
        End If

        'Nejdříve připravíme formát pro vyhodnocení.
        Dim format As New NumberFormatInfo()

        'Řetězec, který obsahuje geografickou šířku
        Dim _lat As String = Replace(doc.SelectSingleNode("/GeocodeResponse/result/geometry/location/lat").InnerText, ".", NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)
        'Řetězec, který obsahuje geografickou délku
        Dim _lng As String = Replace(doc.SelectSingleNode("/GeocodeResponse/result/geometry/location/lng").InnerText, ".", NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        'Nyní převedeme řetězce na hodnoty:
        Dim lat__1 As Decimal = Decimal.Parse(_lat)
        ' Decimal.Parse uses the current culture, which is why the dot from the XML was swapped
        ' for the local separator, e.g. 50.0875 becomes 50,0875 under a comma culture.
        Dim lng__2 As Decimal = Decimal.Parse(_lng)
        'Nyní z hodnot vytvoříme naši polohu a tu vrátíme jako návratovou hodnotu
        Return New poloha(lat__1, lng__2)

    End Function

    'Tato funkce vrací živel Nadmořská výška,
    Function NadmorskaVyska(ByVal Adresa As String) As Integer?

        'Nejdříve pomocí funkce Souradnice, získáme geografckou šířku a délku a provedeme
        'tzv. reverzní geokódování , tj. z pravoúhlých soustav
        'zkusíme zjistit nadmořskou výšku pro zadané místo.
        Dim _souradnice As poloha = Nothing

        ' Souradnice returns Nothing when the status is not OK. It can also throw, because a
        ' failed download gives an empty string and LoadXml rejects an empty string.
        _souradnice = Souradnice(Adresa)

        'Pokud nenalezena žádná poloha, vrací se nadmořská Výška nemá hodnotu
        If _souradnice Is Nothing Then Return Nothing

        '....jinak nyní máme polohu, zjistíme naší nadmořskou výšku
        'Nejdříve ale provedeme konverzi z ,
        ' na plnou tečku. Web Google totiž používá anglický způsob
        'oddělování desetinných míst.
        'Nejdříve připravíme formát pro vyhodnocení.
        Dim format As New NumberFormatInfo()

        'Řetězec, který obsahuje geografickou šířku
        Dim _lat As String = Replace(_souradnice.Lat, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")
        'Řetězec, který obsahuje geografickou délku
        Dim _lng As String = Replace(_souradnice.Lng, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")

        'Google je omezen, nanejvýš 5-10 požadavků / sekundu. Zde krátká pauza
        Thread.Sleep(2000)

        'Vytvoření adresy pro požadavek na světovýšku v metrech
        Dim url As String = String.Format("http://maps.googleapis.com/maps/api/elevation/xml?locations={0},{1}&sensor=false", _lat, _lng)

        'Otevřeme spojení se serverem a stáhneme data vrácená serverem
        Dim xml As String = DownloadFile(url)

        'Zde následuje získáná deklarace pro XML
        Dim doc As New XmlDocument()
        'Parsování xml
        doc.LoadXml(xml)

        'Nejdříve zjistíme, zda adresa byla nalezena
        If doc.SelectSingleNode("/ElevationResponse").ChildNodes(0).InnerText.ToString() <> "OK" Then

            'Pokud server našel adresu, vrací slovo OK v kodu statusu dotazu
            'Pokud se tam nějaké jiné slovo vrátilo, byla nějaká chyba a nebylo možné
            'nalezenou adresu vyhodnotit. Pokud k tomu došlo, nemělo by zde být více
            'než cca 100 dotazů za den, pokud jsou dotazy prováděny po jednom.

            'V případě, že GoogleMaps server nenalezl Adresu, Vrací se prázdná Hodnota
            Return Nothing

            'Byla nalezena konkrétní adresa, můžeme vyhodnotit odpověď serveru.

        End If

        ' The elevation is read in metres. The dot is swapped for the local separator so the
        ' culture-dependent parse below reads it correctly.
        Dim _alt As String = Replace(doc.SelectSingleNode("/ElevationResponse/result/elevation").InnerText, ".", NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)
        Dim altitude As Decimal = Decimal.Parse(_alt)
        ' Math.Round rounds halves to the even neighbour, e.g. 312.5 gives 312 and 313.5 gives
        ' 314.
        Return New Integer?(Convert.ToInt32(Math.Round(altitude)))

    End Function

    ''' <summary>
    ''' Runs a stored procedure and returns its first result set as a DataTable.
    ''' </summary>
    Public Function ExecuteDataTable(ByVal storedProcedureName As String, ByVal ParamArray arrParam As SqlParameter()) As DataTable
        ' The shared mod9.myConnection object is only borrowed here and not disposed, so later
        ' calls can still use it.
        Dim sqlConnection As SqlConnection = mod9.myConnection
            Using sqlCommand As SqlCommand = New SqlCommand
                sqlCommand.Connection = sqlConnection
                sqlCommand.CommandType = CommandType.StoredProcedure
                sqlCommand.CommandText = storedProcedureName

                ' An explicit Nothing argument is accepted and simply adds no parameters.
                If Not arrParam Is Nothing Then
                    For Each param As SqlParameter In arrParam
                        sqlCommand.Parameters.Add(param)
                    Next
                End If

                Using sqlDataAdapter As SqlDataAdapter = New SqlDataAdapter(sqlCommand)
                    Dim dataSet As New DataTable
                    ' Fill opens a closed connection itself and returns it to the closed state
                    ' afterwards.
                    sqlDataAdapter.Fill(dataSet)
                    Return dataSet
                End Using
            End Using
    End Function

#End Region

    ''' <summary>
    ''' Writes one uzivatel element for each row of spMPSV2009 to a fixed file and then validates
    ''' that file.
    ''' </summary>
    Public Function GenerateMPSVXML()
        Dim Dat = ExecuteDataTable("spMPSV2009")

        Dim settings As New System.Xml.XmlWriterSettings
        settings.Indent = True
        settings.NewLineOnAttributes = False

        ' XmlWriter.Create with a path creates the file or overwrites the one from the previous
        ' run.
        Using writer As System.Xml.XmlWriter = System.Xml.XmlWriter.Create("E:\xxx\xmlfile.xml", settings)
            writer.WriteStartDocument()
            writer.WriteStartElement("uzivatele")

            For Each row As DataRow In Dat.Rows
                ' Missing counts are set to 0 so that every attribute gets a number. This only
                ' changes the in-memory DataTable, not the database.
                If row("terenni1") Is DBNull.Value Then row("terenni1") = 0
                If row("terenni2") Is DBNull.Value Then row("terenni2") = 0
                If row("terenni3") Is DBNull.Value Then row("terenni3") = 0
                If row("terenni4") Is DBNull.Value Then row("terenni4") = 0
                If row("terenni5") Is DBNull.Value Then row("terenni5") = 0
                If row("ambulantni1") Is DBNull.Value Then row("ambulantni1") = 0
                If row("ambulantni2") Is DBNull.Value Then row("ambulantni2") = 0
                If row("ambulantni3") Is DBNull.Value Then row("ambulantni3") = 0
                If row("ambulantni4") Is DBNull.Value Then row("ambulantni4") = 0
                If row("ambulantni5") Is DBNull.Value Then row("ambulantni5") = 0
                ' A missing muz value becomes 0, so that client is written with sex F.
                If row("muz") Is DBNull.Value Then row("muz") = 0


                writer.WriteStartElement("uzivatel")
                writer.WriteStartAttribute("identifikator")
                writer.WriteValue(row("OSCIS"))
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("sex")
                ' DataRow column lookup ignores case, so MUZ reads the same column that was
                ' defaulted as muz above.
                writer.WriteValue(IIf(row("MUZ"), "M", "F"))
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("narozen")
                writer.WriteValue(row("ROK"))
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("cilova")
                ' The target group is the same fixed value for every client.
                writer.WriteValue("senioři")
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("dnusluzby")
                writer.WriteValue(row("DNU"))
                writer.WriteEndAttribute()
                ' The five activity elements take columns 1 to 5 in this order: personal care,
                ' hygiene, food, household, social contact.
                writer.WriteStartElement("zakladni_cinnosti")
                writer.WriteStartElement("ukony_bezne_pece_o_osobu")
                writer.WriteStartAttribute("terenni")
                writer.WriteValue(row("terenni1"))
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("ambulantni")
                writer.WriteValue(row("ambulantni1"))
                writer.WriteEndAttribute()
                writer.WriteEndElement() ' cinnost
                writer.WriteStartElement("pomoc_nebo_zajisteni_hygieny")
                writer.WriteStartAttribute("terenni")
                writer.WriteValue(row("terenni2"))
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("ambulantni")
                writer.WriteValue(row("ambulantni2"))
                writer.WriteEndAttribute()
                writer.WriteEndElement() ' cinnost
                writer.WriteStartElement("pomoc_nebo_zajisteni_stravy")
                writer.WriteStartAttribute("terenni")
                writer.WriteValue(row("terenni3"))
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("ambulantni")
                writer.WriteValue(row("ambulantni3"))
                writer.WriteEndAttribute()
                writer.WriteEndElement() ' cinnost
                writer.WriteStartElement("pomoc_s_chodem_domacnosti")
                writer.WriteStartAttribute("terenni")
                writer.WriteValue(row("terenni4"))
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("ambulantni")
                writer.WriteValue(row("ambulantni4"))
                writer.WriteEndAttribute()
                writer.WriteEndElement() ' cinnost
                writer.WriteStartElement("kontakt_se_spol_prostredim")
                writer.WriteStartAttribute("terenni")
                writer.WriteValue(row("terenni5"))
                writer.WriteEndAttribute()
                writer.WriteStartAttribute("ambulantni")
                writer.WriteValue(row("ambulantni5"))
                writer.WriteEndAttribute()
                writer.WriteEndElement() ' cinnost
                writer.WriteEndElement() ' zakladni_cinnosti

                ' Optional activities are never filled in, so this element is always written
                ' empty.
                writer.WriteStartElement("fakultativni_cinnosti")
                ' fakultativnich cinnosti - vubec - prazdny element
                writer.WriteEndElement()
                writer.WriteEndElement() ' uzivatel

            Next
            writer.WriteEndElement() ' uzivatele
            writer.WriteEndDocument()
            writer.Flush()
        End Using

        ' Validation runs after the Using block has closed the writer, so the file is complete on
        ' disk.
        Dim validator As New clsValidaceXML("E:\xxx\xmlfile.xml")
        validator.ValidaceBasic()
    End Function

End Module
