' Exports an array of invoices one by one through a single ISDOCFaktura instance, with its
' per-file messages turned off. An ISDOCException is recorded with the customer name, and the loop
' moves on to the next invoice. Any other exception shows its message and ends the export at once,
' with no summary. After the loop, all recorded errors appear in one message and every written
' file is listed.
Imports System.IO
Imports PELVALIX.ISDOC

Public Class ISDOCFaktury
    Private uspech As Boolean = False
    Private faktury() As FAKTURA
    Public Sub New(faktury() As FAKTURA)
        Me.faktury = faktury
    End Sub
    Public Sub GenerateXML()
        Dim chyby As New List(Of String), soubory As New List(Of FileInfo)
        ' One instance, and so one configuration load, serves the whole batch. Only its faktura
        ' field is swapped on each pass.
        Dim isdocFaktura As New ISDOCFaktura
        For Each faktura In Me.faktury
            isdocFaktura.faktura = faktura
            Dim soubor As FileInfo
            Try
                soubor = isdocFaktura.GenerateXML(False)
                soubory.Add(soubor)
            Catch isdocEx As ISDOCException
                ' jen ISDOC, ostatni jdou mimo
                chyby.Add(String.Format("Faktura klient '{0}' chyba: {1}", faktura.ONAZEV, isdocEx.Message))
            Catch ex As Exception
                ' ostatni vyjimky zachytava uroven vys
                ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try
        Next
        If chyby.Count = 0 Then
            uspech = True
        Else
            uspech = False
            ChyboveHlaseni(String.Join(vbCrLf, chyby.ToArray()))
        End If
        If soubory.Count > 0 Then
            InformacniHlaseni(String.Format("Vytvořeno {0} faktur. Faktury uloženy do souborů: {1}{2}", soubory.Count, vbCrLf, SeznamSouboru(soubory)))
        End If
    End Sub
    ''' <summary>
    ''' Joins the full paths of the written files, one per line, for the summary message.
    ''' </summary>
    Private Function SeznamSouboru(soubory As List(Of System.IO.FileInfo)) As String
        Dim lst As New List(Of String)
        For Each soubor In soubory
            lst.Add(soubor.FullName)
        Next
        Return String.Join(vbCrLf, lst.ToArray)
    End Function


End Class
