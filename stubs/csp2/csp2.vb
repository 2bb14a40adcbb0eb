' Stand-in for the csp2 wrapper of the Opticon CS1504 barcode-reader SDK (a device): a plain
' reader that answers as connected and holding no barcodes, keeps its clock and parameters, so
' that clsCtecka's own code runs without the device or the native Csp2.dll.
Public Class csp2

    Private Const STATUS_OK As Integer = 0
    Private Const COMMUNICATIONS_ERROR As Integer = -1

    ' One barcode record as the reader delivers it.
    Public Structure BarCodeDataPacket
        Public dtTimestamp As DateTime
        Public strBarData As String
        Public iId As Integer
        Public strId As String
    End Structure

    ' The stand-in reader's serial number (numeric, as the device reports it).
    Private Const DeviceId As String = "00000000001"

    Private Shared port As Integer
    Private Shared clockOffset As TimeSpan = TimeSpan.Zero
    Private Shared ReadOnly packets As New List(Of BarCodeDataPacket)
    Private Shared ReadOnly params As New Dictionary(Of Integer, Byte())

    Public Shared Function Init(ByVal comPort As Integer) As Integer
        port = comPort
        Return STATUS_OK
    End Function

    Public Shared Function Restore() As Integer
        Return STATUS_OK
    End Function

    Public Shared Function Interrogate() As Integer
        Return STATUS_OK
    End Function

    ' Number of barcodes held in the reader (none in the stand-in).
    Public Shared Function DataAvailable() As Integer
        Return packets.Count
    End Function

    ' Reads the held barcodes into the buffer and returns how many there are.
    Public Shared Function ReadData() As Integer
        Return packets.Count
    End Function

    Public Shared Function GetPacket(ByRef packet As BarCodeDataPacket, ByVal index As Integer) As Integer
        If index < 0 OrElse index >= packets.Count Then Return COMMUNICATIONS_ERROR
        packet = packets(index)
        Return STATUS_OK
    End Function

    ' Fills the id and returns it, the form clsCtecka parses.
    Public Shared Function GetDeviceId(ByRef id As String) As String
        id = DeviceId
        Return id
    End Function

    Public Shared Function GetTime(ByRef value As DateTime) As Integer
        value = DateTime.Now + clockOffset
        Return STATUS_OK
    End Function

    Public Shared Function SetTime(ByVal value As Date) As Integer
        clockOffset = value - DateTime.Now
        Return STATUS_OK
    End Function

    Public Shared Function SetParam(ByVal parameter As Integer, ByVal data() As Byte, ByVal length As Integer) As Integer
        Dim value(length - 1) As Byte
        Array.Copy(data, value, length)
        params(parameter) = value
        Return STATUS_OK
    End Function

End Class
