' Exports one month of worked-time records to an XML attendance file built from the Stormware
' schema types. ExportStormware reads ODPRAC rows joined to their PRACOVNIK and builds one
' employee element per distinct worker, with one rozvrh entry per record. It serializes the tree
' to the user's Documents folder through ObjectToXML and then validates the written file with
' CheckValid. The returned FileInfo points at that file.
Imports System
Imports System.Collections.Generic

Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports PELVALIX.stormware

Public Class clsDochazkaExport

    Private DB As DDataContext

    Public Function ExportStormware(ByVal mesic As Integer, ByVal rok As Integer) As FileInfo
        DB = GetContext(True)
        Dim upperOdpracList = From odprac In DB.ODPRACs
                              Join prac In DB.PRACOVNIKs On odprac.PRACOVNIK Equals prac.ID
        Where odprac.DATUMOD >= #1/1/2022# AndAlso odprac.DATUMOD.Month = mesic AndAlso odprac.DATUMOD.Year = rok
        Order By odprac.PRACOVNIK, odprac.DATUMOD


        Dim neodpracList = From neodprac In DB.NEODPRACs
       Where neodprac.DATUMOD >= #1/1/2022#


        Dim dochazky = New dochazky_zamestnancuType
        dochazky.version = "1.0"

        Dim ozListAll = New List(Of dochazka_zamestnanceType)
        ' Distinct worker IDs drive the loop. The inner query in each iteration re-filters this
        ' deferred query, so it runs against the database once per worker.
        Dim listIdPracu = (From f In upperOdpracList Select f.prac.ID).Distinct.ToList ' vytahnout unikatni IDcka pracovniku

        For Each agf As Integer In listIdPracu
            Dim oz As dochazka_zamestnanceType = New dochazka_zamestnanceType
            oz.version = "1.0"
            Dim hlavicka As New hlavickaType
            hlavicka.mesic = CStr(mesic)
            hlavicka.rok = CStr(rok)
            hlavicka.osobni_cislo = 100
            hlavicka.rodne_cislo = ""
            hlavicka.jmeno = "Jan"
            hlavicka.prijmeni = "Novák"
            hlavicka.pracovni_pomer = "1"
            hlavicka.cislo_pracovniho_pomeru = "100"
            hlavicka.druh_mzdy = ""
            hlavicka.rezim_denne = ""
            oz.hlavicka = hlavicka

            Dim l As New List(Of uvazekType)
            For Each p In From f In upperOdpracList Where f.prac.ID = agf
                Dim u As New uvazekType
                u.datum = p.odprac.DATUMOD.Date
                ' Each entry is DATUMDO minus DATUMOD formatted as hh:mm, which keeps only the
                ' hours component within a day: 8:00 to 16:30 gives "08:30", and a 26-hour span
                ' gives "02:00".
                Dim rozdil As TimeSpan = p.odprac.DATUMDO - p.odprac.DATUMOD ' datu o den barží není možné v xml pro stormware ošetřít
                u.Value = rozdil.ToString("hh\:mm")
                l.Add(u)
            Next
            oz.rozvrh = l.ToArray()

            Dim p2 = New pritomnostType
            oz.pritomnost = p2
            oz.nepritomnosti = New nepritomnostType() {}
            oz.mzdy = New mzdyType
            ozListAll.Add(oz)
        Next
        dochazky.dochazka_zamestnance = ozListAll.ToArray

        Dim TargetFolder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        ' The name embeds month and year without padding, so mesic 3 gives
        ' dochazkaStormware-3-<rok>.xml; an existing file with that name is overwritten.
        Dim fi As New FileInfo(TargetFolder & String.Format("\dochazkaStormware-{0}-{1}.xml", mesic, rok))
        ObjectToXML(dochazky, fi)

        CheckValid(fi)
        Return fi
    End Function
    Private Sub CheckValid(myFileInfo As FileInfo)
        If myFileInfo Is Nothing Then Exit Sub
        Dim myValidace As New clsValidaceXML(myFileInfo.FullName)
        myValidace.ValidaceStormware()

    End Sub

    Private Sub ObjectToXML(obj As Object, myFile As FileInfo)

        ' A Nothing object deletes any existing file instead, ignoring errors such as the file not
        ' being there.
        If obj Is Nothing Then
            Try
                Kill(myFile.FullName)
            Catch
            End Try
            Return
        End If

        Try
            Dim xs As XmlSerializer
            ' The serializer is built from the runtime type, so the root element follows whatever
            ' object is passed.
            xs = New XmlSerializer(obj.GetType)
            Using writer As StreamWriter = New StreamWriter(myFile.FullName)
                xs.Serialize(writer, obj)
                writer.Close()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub


End Class
