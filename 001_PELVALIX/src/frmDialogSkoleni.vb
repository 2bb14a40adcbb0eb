' Loads one training record for the current database from a web service and shows it for editing.
' The record is keyed by the database's service broker GUID, which is lowercased. The reply's XML
' fills a SkoleniDashboard bound through bsData; if the download or parse fails, defaults are
' bound instead. The save button posts the bound fields back as a form body and checks the reply
' text. tatoEntita is set in Load and read by the save handler, so Load must run first.
Imports System.Net
Imports System.Xml
Imports System.IO
Imports System.Text

Public Class frmDialogSkoleni
    Private SQLConnection As SqlClient.SqlConnection
    Private tatoEntita As SkoleniDashboard
    Private Sub frmDialogSkoleni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The GUID is cast to a 36-character string so it can be sent as a query value that
        ' identifies this database.
        Dim sbl As String = GetAnotherContext.ExecuteQuery(Of String)("Select CAST(service_broker_guid as VARCHAR(36)) from Sys.Databases where name = db_name()").SingleOrDefault()
        Dim ss As String = sbl.ToLower()
        Dim wc As New WebClient
        Dim rawresp As Byte() = Nothing
        Dim stringData As String = ""
        Try
            ' If this fails, stringData stays empty, so the parse below also fails and the
            ' defaults branch is used.
            rawresp = wc.DownloadData("https://server.example/select.php?dbguid=" & ss)
            stringData = Encoding.UTF8.GetString(rawresp)
        Catch ex As Exception
            ChyboveHlaseni("Chyba při získání dat ze serveru. " & ex.Message)
        End Try
        Dim xmlDoc As New XmlDocument()
        Try
            xmlDoc.LoadXml(stringData)
        Catch ex As Exception
            ChyboveHlaseni("Chyba při zpracování dat ze serveru. Data: " & stringData)
            ' Setting Nothing sends the code to the defaults branch: today's date and empty ico
            ' and note.
            xmlDoc = Nothing
        End Try
        tatoEntita = New SkoleniDashboard
        If Not xmlDoc Is Nothing Then
            Dim xDatumText As String = xmlDoc.SelectSingleNode("pecovatelska_skoleni/datum").InnerText
            Dim xIcoText As String = xmlDoc.SelectSingleNode("pecovatelska_skoleni/ico").InnerText
            Dim xPoznamka As String = xmlDoc.SelectSingleNode("pecovatelska_skoleni/poznamka").InnerText
            ' Parsing with en-US fixes month/day order regardless of the user's regional settings;
            ' the save handler writes the date with the same culture.
            Dim xDatum = DateTime.Parse(xDatumText, New System.Globalization.CultureInfo("en-US"))
            With tatoEntita
                .datum = xDatum
                .dbguid = ss
                .ico = xIcoText
                .poznamka = xPoznamka
            End With
        Else
            With tatoEntita
                .datum = Today
                .dbguid = ss
                .ico = ""
                .poznamka = ""
            End With
        End If
        ' Binding lets the form's controls edit tatoEntita directly, so the save handler sends
        ' whatever the user changed.
        Me.bsData.DataSource = tatoEntita
    End Sub

    Private Sub frmDialogSkoleni_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
    End Sub

    Private Overloads Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Dim rawResponse As String
        Try
            Dim request As WebRequest = WebRequest.Create("https://server.example/update.php")
            Dim response As WebResponse
            'datetime to string
            Dim cultInfo As New System.Globalization.CultureInfo("en-US")
            ' ToString with a culture uses that culture's general date and time pattern, which
            ' matches the parse in Load.
            Dim myDateString As String = tatoEntita.datum.ToString(cultInfo)
            ' The three text fields are percent-escaped, so an & or = typed in the note cannot
            ' split the form fields.
            Dim datas As String = "dbguid=" + Uri.EscapeDataString(tatoEntita.dbguid) + "&ico=" + Uri.EscapeDataString(tatoEntita.ico) + "&poznamka=" + Uri.EscapeDataString(tatoEntita.poznamka) + "&datum=" + myDateString
            ' Encode your data
            Dim postArray As Byte() = Encoding.UTF8.GetBytes(datas)
            ' Configure the HttpWebRequest before you use the GetRequestStream method to write to the request stream.
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            ' Uses the UTF-8 byte count, not the character count, because accented characters take
            ' several bytes.
            request.ContentLength = postArray.Length
            ' Get a reference to the request stream  
            Using dataStream As System.IO.Stream = request.GetRequestStream()
                ' Write to the request stream. 
                dataStream.Write(postArray, 0, postArray.Length)
            End Using
            ' Get the response.  
            response = request.GetResponse()
            ' Get the response stream. 
            Using VstupniStream As New StreamReader(response.GetResponseStream())
                ' Read the content.  
                rawResponse = VstupniStream.ReadToEnd()
            End Using
            ' A reply is a success only if it starts with "Ok"; any other body is shown to the
            ' user.
            If rawResponse.StartsWith("Ok") Then
            Else
                ChyboveHlaseni("Chyba při ukládání záznamu. Data: " & rawResponse)
            End If
        Catch ex As Exception
            ' Network, HTTP and stream errors from any step above end up here.
            ChyboveHlaseni("Chyba při ukládání záznamu. " & ex.Message)
        End Try
    End Sub

    Private Overloads Sub btnNapoveda_Click(sender As Object, e As EventArgs) Handles btnNapoveda.Click
        Napoveda("skoleni")
    End Sub
End Class
