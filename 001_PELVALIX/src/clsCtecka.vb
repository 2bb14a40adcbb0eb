' Talks to a barcode reader on a serial COM port through the csp2 library and ties it to database
' records. The constructor finds the port through WMI and initialises csp2 on it; the reader's
' numeric ID then selects the CTECKA row that decides whether the reader counts as paired. Pair
' sets the reader's clock and parameters, creates or updates that row and stores the pairing
' chosen in a dialog, while ReadBarcodes turns the reader's packets into CTECKADATA objects that
' WriteBarcodesToDB saves when they are not already stored. Most device methods return early when
' no port was found, and CloseDevice restores csp2 after device work.
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Management

Class clsCtecka
    ''' <summary>
    ''' Zero means no reader port was found; FindPort overwrites it only with a nonzero number.
    ''' </summary>
    Private _port As Integer = 0
    Private myContext As DDataContext = Nothing

    Public ReadOnly Property Port() As Integer
        Get
            Return _port
        End Get
    End Property

    Public ReadOnly Property JePripojena() As Boolean
        Get
            'kdyz ma nejake cislo portu, tak je pripojena
            Return (_port <> 0)
        End Get
    End Property

    Private _deviceID As Integer = 0
    Public ReadOnly Property DeviceID() As Integer
        Get
            ' For an Integer, Nothing is 0, so a nonzero ID is cached while a zero result is
            ' requested from the device again on every read.
            If _deviceID <> Nothing Then
                Return _deviceID
            Else
                If Port = 0 Then
                    Return 0
                End If
                _deviceID = GetDeviceID()
                Return _deviceID
            End If
        End Get
    End Property

    Public ReadOnly Property IsPaired() As Boolean
        Get
            Return Not DbCtecka Is Nothing
        End Get
    End Property

    Private _dbCtecka As CTECKA = Nothing
    Public ReadOnly Property DbCtecka() As CTECKA
        Get
            If _dbCtecka Is Nothing Then
                ' Only a non-null result is cached, so while the reader is unpaired every access
                ' to DbCtecka and IsPaired queries the database again.
                _dbCtecka = (From ct In myContext.CTECKAs Where ct.DeviceID = Me.DeviceID Select ct).FirstOrDefault
            End If

            Return _dbCtecka
        End Get
    End Property

    Public Sub New()
        myContext = GetContext(False)
        ' Init runs after the context is set, so the port and the device ID lookup happen during
        ' construction.
        Init()
    End Sub

    Public Sub CloseDevice()
        Try
            ' Exceptions are swallowed, so this can be called even when no reader was found or
            ' opened.
            csp2.Restore()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub DisplayStatus()

        Dim sJePripojena = "NENÍ"
        Dim sDeviceID = "neznámé"
        Dim sPort = "neznámý"
        Dim sTime = "nezjištěno"
        Dim sCount = "nezjištěno"

        'port
        If Port <> 0 Then
            sPort = String.Format("COM {0}", Port)
        End If
            If DeviceID <> 0 Then
                ' The ID is zero-padded to eleven digits, for example 12345 becomes 00000012345.
                sDeviceID = String.Format("{0:00000000000}", DeviceID)
            End If
            If IsPaired Then
                sJePripojena = String.Format("Ano")
            End If

            sTime = GetTimeAsString()
            sCount = csp2.ReadData()

            InformacniHlaseni(String.Format("Port čtečky: {0}" & vbNewLine &
                                         "ID čtečky: {1}" & vbNewLine &
                                         "Je spárována s PC?: {2}" & vbNewLine &
                                         "Datum a čas ve čtečce: {3}" & vbNewLine &
                                         "Počet čárových kódů ve čtečce: {4}", sPort, sDeviceID, sJePripojena, sTime, sCount))

        ' The device is restored after the status queries, so every call of this method leaves
        ' csp2 closed.
        CloseDevice()
    End Sub

    Public Sub Pair()
        If DeviceID = 0 Then
            ChyboveHlaseni("Čtečka nebyla nalezena ;-(.")
            Exit Sub
        End If
        'Na zacatku nastavit vsechny adresy
        SetTime()
        DisableDelete()
        DisableMuting()

        Dim oCtecka As CTECKA

        If Not IsPaired Then
            ' The stored procedure creates the row, so the new entity is loaded afresh with
            ' FindByID; DbCtecka has no cached value for an unpaired reader.
            myContext.ExecuteCommand(String.Format("spVlozNovouCteckuDoSystemu {0}", DeviceID))
            oCtecka = FindByID(Of CTECKA)(DeviceID, myContext)
        Else
            oCtecka = DbCtecka
            ' These changes are made only on the tracked entity; this method submits nothing to
            ' the database unless one of the pairing rows below is saved.
            oCtecka.PosledniPripojeni = Now
            oCtecka.CasVeCtecce = GetTime()
        End If
        CloseDevice()

        'a otevrit rozhrani pro parovani
        Dim frmPD As New frmParovaniCteckyDialog
        frmPD.ShowDialog()

        If frmPD.DialogResult = DialogResult.OK Then
            ' A fixed pairing is stored only when a worker was chosen; with a worker ID of zero
            ' nothing is inserted.
            If frmPD.ZpusobParovani = "natvrdo" Then
                If frmPD.myPracovnikID <> 0 Then
                    Dim CTP As New CTECKAPAROVANI
                    CTP.CTECKA = oCtecka.ID
                    CTP.DATUM = Now
                    CTP.PRACOVNIK = frmPD.myPracovnikID
                    CTP.NATVRDO = True
                    myContext.CTECKAPAROVANIs.InsertOnSubmit(CTP)
                    If Not SaveToDB(myContext, True, False) Then
                        ChyboveHlaseni("při párování čtečky došlo k chybě. Zařízení nemá správnou verzi firmware.")
                        Exit Sub
                    End If
                End If
            ElseIf frmPD.ZpusobParovani = "kódem" Then
                Dim CTP As New CTECKAPAROVANI
                CTP.CTECKA = oCtecka.ID
                CTP.DATUM = Now
                ' Pairing by code stores worker 0 and NATVRDO False.
                CTP.PRACOVNIK = 0
                CTP.NATVRDO = False
                myContext.CTECKAPAROVANIs.InsertOnSubmit(CTP)
                If Not SaveToDB(myContext, True, False) Then
                    ChyboveHlaseni("při párování čtečky došlo k chybě. Zařízení nemá správnou verzi firmware.")
                End If
            End If
        End If
    End Sub

    Public Function ReadBarcodes() As List(Of CTECKADATA)
        If Port = 0 Then
            ChyboveHlaseni("Čtečka nebyla nalezena.")
            ' Exit Function without a value returns Nothing, so callers get Nothing for each of
            ' the three error cases.
            Exit Function
        End If

        If Not IsPaired Then
            ChyboveHlaseni("Tato čtečka nemůže být načtena, protože není spárována. Nejprve ji prosím spárujte pomocí nabídky 'Spárovat čtečku'.")
            Exit Function
        End If

        ' Interrogate is called before DataAvailable so the count comes from the current device
        ' state.
        csp2.Interrogate()
        Dim iCount = csp2.DataAvailable

        If iCount = 0 Then
            ChyboveHlaseni("Čtečka nemá žádná data k přečtení!")
            Exit Function
        Else
            Dim iDeviceID = GetDeviceID()
            ' ReadData returns the packet count used as the loop bound; packets are fetched by
            ' index from 0 to count minus 1.
            Dim pocet = csp2.ReadData
            Dim list = New List(Of CTECKADATA)
            For i As Integer = 0 To pocet - 1 Step 1
                Dim myPacket As csp2.BarCodeDataPacket = Nothing
                csp2.GetPacket(myPacket, i)
                Dim CTECKADATA = New CTECKADATA()
                ' Every packet is stamped with the database ID of the paired reader; nothing is
                ' written to the database here.
                CTECKADATA.CTECKA = DbCtecka.ID
                CTECKADATA.BC_TIMESTAMP = myPacket.dtTimestamp
                CTECKADATA.BC_BARDATA = myPacket.strBarData
                CTECKADATA.BC_IID = myPacket.iId
                CTECKADATA.BC_STRID = myPacket.strId
                list.Add(CTECKADATA)
            Next
            Return list
        End If
    End Function

    ''' <summary>
    ''' The context parameter shadows the class field, so lookups and inserts go to the caller's
    ''' context. A Nothing list writes nothing and shows no message.
    ''' </summary>
    Public Function WriteBarcodesToDB(Seznam As List(Of CTECKADATA), myContext As DDataContext)
        Dim inserted As Integer
        If Not Seznam Is Nothing Then
            inserted = 0
            For Each cdf In Seznam
                'musim je priradit na zaklade canteckaID a  datumu
                Dim item = (
                    From cd As CTECKADATA In myContext.CTECKADATAs
                    Where
                        cd.CTECKA = cdf.CTECKA AndAlso
                        cd.BC_TIMESTAMP = cdf.BC_TIMESTAMP AndAlso
                        cd.BC_IID = cdf.BC_IID AndAlso
                        cd.BC_STRID = cdf.BC_STRID AndAlso
                        cd.BC_BARDATA = cdf.BC_BARDATA
                    Select cd).FirstOrDefault

                If item Is Nothing Then
                    myContext.CTECKADATAs.InsertOnSubmit(cdf)
                    inserted += 1
                End If
            Next
            ' All new rows are submitted together after the loop, and the message reports only the
            ' newly inserted count.
            SaveToDB(myContext, True, False)
            InformacniHlaseni(String.Format("Do databáze byla zapsáno celkem {0} záznamů.", inserted))
        End If
    End Function

    Private Sub Init()

        If myContext Is Nothing Then
            myContext = GetContext(False)
        End If

        Try
            ' FindPort must run before csp2.Init so the library is initialised with the discovered
            ' port, or with 0 when none was found.
            FindPort()
        Catch ex As NotImplementedException
            ' Mono has no WMI (ManagementObjectSearcher.Get): no port is found, as with no reader attached.
        End Try
        csp2.Init(Port)

        'nacti jeji ID
        GetDeviceID()
    End Sub

    Private Sub FindPort()
        Dim wmiSearcher = New ManagementObjectSearcher("Select * from Win32_USBControllerDevice")
        Dim myPort As Integer
        Dim myCollection As ManagementObjectCollection = wmiSearcher.Get
        For Each obj As ManagementObject In myCollection

            Dim strA As String = obj("Dependent").ToString().Replace("""", "")
            ' The quotes are removed first, so the text after the first equals sign is the bare
            ' PnP device ID used in the next query.
            Dim strDeviceID As String = strA.Substring(strA.IndexOf("=") + 1)

            ' search the Win32_PnPEntity for this Device ID
            Dim PnPSearcher As ManagementObjectSearcher =
                 New ManagementObjectSearcher("Select * From Win32_PnPEntity " & "Where DeviceID = '" & strDeviceID & "'")

            Dim PnPCollection As ManagementObjectCollection = PnPSearcher.Get()

            For Each PnPObj As ManagementObject In PnPCollection
                Dim strPNPDeviceID As String = PnPObj("DeviceID")

                ' do some case-insensitive comparison of stuff.  Probably 
                ' shouldn't hard-code the Vendor or Product ID of the USB device

                If strPNPDeviceID.ToUpper().Contains("") Then
                    Dim strDescr As String = PnPObj("Description").ToString
                    ' Only entities whose description contains this vendor string are searched for
                    ' a COM port name.
                    If strDescr.ToLower.Contains("opticon") Then
                        Dim props As PropertyDataCollection.PropertyDataEnumerator
                        props = PnPObj.Properties.GetEnumerator()
                        While props.MoveNext()
                            Dim property1 As PropertyData = props.Current
                            If Not property1.IsArray Then    ' the array properties will cause an InvalidCastException
                                ' to be thrown when attempting to convert to the native 
                                ' string object.  These would need to be handled in some
                                ' special way that is not done here.
                                Select Case property1.Name.ToLower
                                    Case "name"
                                        If property1.Value.ToString.ToUpper.Contains("COM") Then
                                            ' For a name such as "USB Serial (COM12)" the text
                                            ' from COM onward is "COM12)", and ExtractNumbers
                                            ' turns it into "12". TryParse stores 0 when no number
                                            ' is found, and each match overwrites myPort, so the
                                            ' last matching entry decides.
                                            Integer.TryParse(ExtractNumbers(property1.Value.ToString.ToUpper.Substring(property1.Value.ToString.ToUpper.IndexOf("COM"))), myPort)
                                        End If
                                End Select
                            End If
                        End While
                    End If
                End If
            Next
        Next
        If myPort <> 0 Then
            _port = myPort
        End If
    End Sub

    Private Function GetDeviceID() As Integer
        Dim myStr As String = ""
        Dim myInt As Integer = 0

        If Port = 0 Then
            Return 0
        End If

        csp2.Interrogate()

        ' Interrogate runs first so GetDeviceId reads the current device; text that is not a
        ' number gives 0, the same as no reader.
        Integer.TryParse(csp2.GetDeviceId(myStr), myInt)
        Return myInt
    End Function

    Private Function GetTime() As DateTime
        If Port = 0 Then
            ' Returning Nothing from a DateTime function gives DateTime.MinValue when no port is
            ' known.
            Return Nothing
        End If

        Dim DT As DateTime = Nothing
        csp2.GetTime(DT)
        Return DT
    End Function

    Private Function GetTimeAsString() As String
        If Port = 0 Then
            Return "nezjištěno"
        End If

        Dim DT As DateTime = Nothing
        csp2.GetTime(DT)
        Return String.Format("{0} {1}", DT.ToLongDateString, DT.ToLongTimeString)
    End Function

    Public Sub SetTime()
        If Port = 0 Then
            Exit Sub
        End If

        Try
            ' Errors from setting the clock are ignored, so Pair continues even if the reader
            ' rejects the time.
            csp2.SetTime(Now)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub DisableDelete()
        If Port = 0 Then
            Exit Sub
        End If

        Dim myData(1) As Byte
        ' The string "0" is converted to the numeric byte value 0 rather than to a character code;
        ' only the first byte is sent, as the count argument 1 shows.
        myData(0) = "0" 'zakazano mazat data - odeslana na stranku
        csp2.SetParam(33, myData, 1)
    End Sub

    Public Sub DisableMuting()
        If Port = 0 Then
            Exit Sub
        End If

        'Zakazat pipani kdyz sam pronikne v nekterych situacich
        Dim myData(1) As Byte
        myData(0) = "0" 'den
        csp2.SetParam(85, myData, 1)
        ' The two parameters get different values: 0 for the first and 1 for the second.
        myData(0) = "1" 'noc
        csp2.SetParam(87, myData, 1)
    End Sub

    Private Function ExtractNumbers(expr As String) As String
        ' Splitting on every non-digit and joining with no separator keeps all the digits in
        ' order, so "COM1 2" would give "12".
        Return String.Join(Nothing, System.Text.RegularExpressions.Regex.Split(expr, "[^\d]"))
    End Function

End Class
