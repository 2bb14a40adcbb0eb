' Stand-in for System.Device.Location of .NET Framework's System.Device, which Mono does not have: the
' GeoCoordinate that 001 builds from a latitude and a longitude and measures the distance between
' (the QR worker report's distance of a scan from the client, the address check), by the haversine
' formula over a sphere of the earth's mean radius.
Namespace System.Device.Location

    Public Class GeoCoordinate

        Private Const PolomerZeme As Double = 6371000.0

        Public Sub New(latitude As Double, longitude As Double)
            Me.Latitude = latitude
            Me.Longitude = longitude
        End Sub

        Public Property Latitude As Double
        Public Property Longitude As Double

        ''' <summary>The distance to another coordinate in metres along the earth's surface.</summary>
        Public Function GetDistanceTo(other As GeoCoordinate) As Double
            Dim f1 = Latitude * Math.PI / 180, f2 = other.Latitude * Math.PI / 180
            Dim df = f2 - f1, dl = (other.Longitude - Longitude) * Math.PI / 180
            Dim a = Math.Sin(df / 2) ^ 2 + Math.Cos(f1) * Math.Cos(f2) * Math.Sin(dl / 2) ^ 2
            Return PolomerZeme * 2 * Math.Atan2(Math.Sqrt(a), Math.Sqrt(1 - a))
        End Function

    End Class

End Namespace
