' Checks and locates addresses against a remote SQL Server database named "adresy" through stored
' procedures. The constructor builds the connection string only when the configured server, user
' and password are all non-blank, and records the result in a flag. Each public lookup splits the
' street text with AdresaParser, opens a new connection, and runs one private ExecSp method. It
' then closes the connection, mostly inside Finally so it closes even when the query throws. GPS
' and ORP lookups take two steps: spFindAdresa returns address ids, and the first id goes to
' spFindGPS or spFindORP. Each query restarts a shared stopwatch, so GetCelkovyCas reports the
' most recent query only.
Option Strict On

Imports System.Globalization
Imports System.Net.Http.Headers
Imports System.Net.Http
Imports System.Text.Json
Imports System.Device.Location
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class clsAdresyValidaceRemote2
	Implements IAdresyValidace

	''' <summary>
	''' OpenConnection replaces this with a new connection on every call. The ExecSp methods read
	''' it, so they must run between OpenConnection and CloseConnection.
	''' </summary>
	Private SQLConnection As SqlConnection
	Private connectionString As String
	Private DB As DDataContext
	''' <summary>
	''' Nothing until the first query passes its input checks. After that it holds the timing of the
	''' last query that reached the database.
	''' </summary>
	Private stopky As Stopwatch

	''' <summary>
	''' Seconds allowed for opening the connection; the constructor puts the same value into the
	''' connection string.
	''' </summary>
	Private Const ConnectionTimeout As Integer = 3
	''' <summary>
	''' Seconds allowed for each stored procedure call. spFindAdresaHardcore is the only call that
	''' uses a longer limit.
	''' </summary>
	Private Const CommandTimeout As Integer = 2

	''' <summary>
	''' Return Nothing on a TimeSpan yields TimeSpan.Zero, so callers see 00:00:00 before any query
	''' rather than null. Lookups rejected by the blank-input checks leave the previous time in
	''' place.
	''' </summary>
	Public ReadOnly Property GetCelkovyCas As TimeSpan
		Get
			If Me.stopky Is Nothing Then Return Nothing
			Return Me.stopky.Elapsed
		End Get
	End Property

	Private AdresaParser As AdresaParser

	Private _jeNastavenaValidaceRemote As Boolean = False
	''' <summary>
	''' True only when the constructor found all three connection settings. The lookup methods do
	''' not consult it, so callers read it before calling them.
	''' </summary>
	Public ReadOnly Property GetJeNastavenaValidaceRemote As Boolean
		Get
			Return _jeNastavenaValidaceRemote
		End Get
	End Property

	''' <summary>
	''' Exits early when a setting is blank, leaving connectionString as Nothing.
	''' </summary>
	Public Sub New(DB As DDataContext, myKonfigurace As clsKonfigurace)
		Me.DB = DB
		AdresaParser = New AdresaParser()

		If Not String.IsNullOrWhiteSpace(myKonfigurace.RemoteAddressesServer_server) And
		   Not String.IsNullOrWhiteSpace(myKonfigurace.RemoteAddressesServer_user) And
		   Not String.IsNullOrWhiteSpace(myKonfigurace.RemoteAddressesServer_password) Then
			_jeNastavenaValidaceRemote = True
		Else
			_jeNastavenaValidaceRemote = False
			Exit Sub
		End If

		Dim ConnectionTimeout As Integer = 3

		Dim server As String
		' A port of 0 means the host is used alone. For example, host "db1" with port 1433 gives
		' "db1,1433", while port 0 gives "db1".
		If myKonfigurace.RemoteAddressesServer_port = 0 OrElse myKonfigurace.RemoteAddressesServer_port = 0 Then
			server = myKonfigurace.RemoteAddressesServer_server
		Else
			server = myKonfigurace.RemoteAddressesServer_server & "," & myKonfigurace.RemoteAddressesServer_port.ToString()
		End If

		Dim database As String = "adresy"
		Dim user As String = myKonfigurace.RemoteAddressesServer_user
		' The configured password passes through desifruj before it goes into the connection
		' string.
		Dim password As String = desifruj(myKonfigurace.RemoteAddressesServer_password, "YOUR_DECRYPTION_KEY")
		Me.connectionString = $"Connect Timeout={ConnectionTimeout};Data Source={server};Initial Catalog='{database}';Persist Security Info=True;User ID={user};Password={password};"
	End Sub

	''' <summary>
	''' Any failure to open is rethrown as ValidaceServerException. Only the message is kept; the
	''' original exception is not attached as an inner exception.
	''' </summary>
	Private Sub OpenConnection()
		Me.SQLConnection = New SqlConnection(Me.connectionString)
		Try
			SQLConnection.Open()
		Catch ex As Exception
			Throw New ValidaceServerException(ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Does nothing when no connection was ever opened. A failing Close is wrapped the same way as
	''' a failing Open.
	''' </summary>
	Private Sub CloseConnection()
		If Not Me.SQLConnection Is Nothing Then
			Try
				Me.SQLConnection.Close()
			Catch ex As Exception
				Throw New ValidaceServerException(ex.Message)
			End Try
		End If
	End Sub

	''' <summary>
	''' Returns VALID when spFindAdresa returns at least one row, and INVALID otherwise. It also
	''' returns INVALID without querying when the city, the parsed street or the descriptive number
	''' is blank.
	''' </summary>
	Public Function ExistsAdresa(mesto As String, ulice As String, psc As Integer) As ValidaceAdresyEnum Implements IAdresyValidace.ExistsAdresa
		Dim adresa As clsAdresa = AdresaParser.ParseAdresaUlice(ulice)

		Me.OpenConnection()
		Dim existsAdr As Boolean
		Try
			' Finally closes the connection even when the query throws; the exception still
			' propagates to the caller.
			existsAdr = Me.ExecSpFindAdresa(mesto, adresa.ulice, adresa.cisPopisneEvidencni, adresa.cisOrientacni, psc)
		Finally
			Me.CloseConnection()
		End Try

		If existsAdr Then
			Return ValidaceAdresyEnum.VALID
		Else
			Return ValidaceAdresyEnum.INVALID
		End If
	End Function

	''' <summary>
	''' Returns an empty list or a single item. That item echoes the input name, not a name read
	''' from the database.
	''' </summary>
	Public Function FindMesto(mesto As String) As List(Of FindMestoResult) Implements IAdresyValidace.FindMesto
		Me.OpenConnection()
		Dim existsAdresa As Boolean = Me.ExecSpFindMesto(mesto)

		Dim mySeznam As New List(Of FindMestoResult)
		If existsAdresa Then
			mySeznam.Add(New FindMestoResult() With {.MESTO = mesto})
		End If

		Me.CloseConnection()
		Return mySeznam
	End Function

	Public Function FindUlice(ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, lat As Double, lng As Double, popisneCislo As Boolean) As List(Of FindUliceResult) Implements IAdresyValidace.FindUlice
		Me.OpenConnection()
		Dim popCislo As Boolean?
		popCislo = Nothing
		' Maps True to Nothing and leaves False as False, so @popisneCis never receives True.
		If Not popisneCislo Then popCislo = False

		Dim exUlice As List(Of FindUliceResult) = Nothing
		Try
			exUlice = Me.ExecSpFindUlice(ulice, cisPopisneEvidencni, cisOrientacni, lat, lng, popCislo)
		Finally
			Me.CloseConnection()
		End Try
		Return exUlice
	End Function

	''' <summary>
	''' Only reports through InformacniHlaseni when the address already exists; otherwise it has no
	''' effect.
	''' </summary>
	Public Sub LegalizujAdresu(adr As PELVALIX.clsAdresa) Implements IAdresyValidace.LegalizujAdresu
		Dim exAdresa As ValidaceAdresyEnum = Me.ExistsAdresa(adr.mesto, adr.ulice, adr.psc)
		If exAdresa = ValidaceAdresyEnum.VALID Then
			InformacniHlaseni("Adresa: '{0}' již je legalizovaná.", adr)
		End If
	End Sub

	''' <summary>
	''' Returns Nothing when the inputs are blank, when no address id is found, or when the id has
	''' no coordinate row.
	''' </summary>
	Public Function FindGPS(mesto As String, ulice As String, psc As Integer) As GPS Implements IAdresyValidace.FindGPS
		Dim adresa As clsAdresa = AdresaParser.ParseAdresaUlice(ulice)

		Me.OpenConnection()
		Dim gps As GPS = Nothing
		Try
			gps = Me.ExecSpFindGPS(mesto, adresa.ulice, adresa.cisPopisneEvidencni, adresa.cisOrientacni, psc)
		Finally
			Me.CloseConnection()
		End Try

		Return gps
	End Function

	''' <summary>
	''' Not part of IAdresyValidace. It is like FindGPS, but the id comes from spFindAdresaHardcore.
	''' </summary>
	Public Function FindGPSHardcore(mesto As String, ulice As String, psc As Integer) As GPS
		Dim adresa As clsAdresa = AdresaParser.ParseAdresaUlice(ulice)

		Me.OpenConnection()
		Dim gps As GPS = Nothing
		Try
			gps = Me.ExecSpFindGPSHardcore(mesto, adresa.ulice, adresa.cisPopisneEvidencni, adresa.cisOrientacni, psc)
		Finally
			Me.CloseConnection()
		End Try

		Return gps
	End Function

	''' <summary>
	''' Returns the first ORP text for the matched address, or Nothing when any step finds nothing.
	''' </summary>
	Public Function FindORP(mesto As String, ulice As String, psc As Integer) As String Implements IAdresyValidace.FindORP
		Dim adresa As clsAdresa = AdresaParser.ParseAdresaUlice(ulice)

		Me.OpenConnection()
		Dim orp As String = Nothing
		Try
			orp = Me.ExecSpFindORP(mesto, adresa.ulice, adresa.cisPopisneEvidencni, adresa.cisOrientacni, psc)
		Finally
			Me.CloseConnection()
		End Try

		Return orp
	End Function
	''' <returns>True pro nalezení, jinak false</returns>
	Private Function ExecSpFindAdresa(mesto As String, ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, psc As Integer) As Boolean
		' Or evaluates all three checks. An empty orientation number is allowed, while a blank
		' city, street or descriptive number returns False before the stopwatch starts.
		If (String.IsNullOrWhiteSpace(mesto) Or
			String.IsNullOrWhiteSpace(ulice) Or
			String.IsNullOrWhiteSpace(cisPopisneEvidencni)) Then

			Return False
		End If

		Me.stopky = Stopwatch.StartNew()
		Dim cmd As New SqlCommand("spFindAdresa")
		cmd.Parameters.Add(New SqlParameter("@mesto", mesto))
		cmd.Parameters.Add(New SqlParameter("@ulice", ulice))
		cmd.Parameters.Add(New SqlParameter("@cisloPopisne", cisPopisneEvidencni))
		' A missing orientation number is sent as an empty string, so the parameter always carries
		' a value.
		cmd.Parameters.Add(New SqlParameter("@cisloOrientacni", If(cisOrientacni, "")))
		cmd.Parameters.Add(New SqlParameter("@psc", psc))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = CommandTimeout
		cmd.Connection = Me.SQLConnection

		Dim id As New List(Of Integer)
		Dim reader As SqlDataReader = cmd.ExecuteReader()
		If reader.HasRows Then
			Do While reader.Read()
				' Only the row count matters here; the ids are collected but never used
				' afterwards.
				id.Add(CInt(reader.GetValue(0)))
			Loop
		End If
		reader.Close()
		Me.stopky.Stop()

		If id.Count <> 0 Then
			Return True
		Else
			Return False
		End If
	End Function
	''' <summary>
	''' Needs no city. With a blank street or number it returns an empty list, not Nothing.
	''' </summary>
	Private Function ExecSpFindUlice(ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, lat As Double, lng As Double, popisneCislo As Boolean?) As List(Of FindUliceResult)
		If (String.IsNullOrWhiteSpace(ulice) Or
			String.IsNullOrWhiteSpace(cisPopisneEvidencni)) Then

			Return New List(Of FindUliceResult)
		End If

		Me.stopky = Stopwatch.StartNew()
		Dim cmd As New SqlCommand("spFindUlice")
		cmd.Parameters.Add(New SqlParameter("@ulice", ulice))
		cmd.Parameters.Add(New SqlParameter("@cisloPopisne", cisPopisneEvidencni))
		cmd.Parameters.Add(New SqlParameter("@cisloOrientacni", If(cisOrientacni, "")))
		cmd.Parameters.Add(New SqlParameter("@lat", lat))
		cmd.Parameters.Add(New SqlParameter("@lng", lng))
		cmd.Parameters.Add(New SqlParameter("@popisneCis", popisneCislo))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = CommandTimeout
		cmd.Connection = Me.SQLConnection

		Dim result As New List(Of FindUliceResult)
		Dim reader As SqlDataReader = cmd.ExecuteReader()
		If reader.HasRows Then
			Do While reader.Read()
				Dim res As New FindUliceResult
				' ToString turns a DBNull in the text columns into "".
				res.ULICE = reader.GetValue(0).ToString
				res.OP = reader.GetValue(1).ToString
				res.OO = reader.GetValue(2).ToString
				' A boxed Integer unboxes into Integer?, but a DBNull in this column makes
				' DirectCast throw InvalidCastException.
				res.PSC = DirectCast(reader.GetValue(3), Integer?)
				res.OBEC = reader.GetValue(4).ToString
				res.CAST = reader.GetValue(5).ToString
				res.POPISNE_CISLO = DirectCast(reader.GetValue(6), Boolean?)
				result.Add(res)
			Loop
		End If
		reader.Close()
		Me.stopky.Stop()

		Return result
	End Function
	''' <returns>true pokud se něco našlo</returns>
	Private Function ExecSpFindMesto(mesto As String) As Boolean
		' Defaults to False. With several rows the last one decides: rows 0 then 1 give True, and
		' rows 1 then 0 give False.
		Dim idBool As Boolean

		If (String.IsNullOrWhiteSpace(mesto)) Then
			Return False
		End If

		Me.stopky = Stopwatch.StartNew()
		Dim cmd As New SqlCommand("spFindMesto")
		cmd.Parameters.Add(New SqlParameter("@mesto", mesto))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = CommandTimeout
		cmd.Connection = Me.SQLConnection

		Dim reader As SqlDataReader = cmd.ExecuteReader()
		If reader.HasRows Then
			Do While reader.Read()
				' CBool maps any non-zero number to True.
				idBool = CBool(reader.GetValue(0))
			Loop
		End If
		reader.Close()
		Me.stopky.Stop()

		Return idBool
	End Function
	Private Function ExecSpFindGPS(mesto As String, ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, psc As Integer) As GPS
		If (String.IsNullOrWhiteSpace(mesto) Or
			String.IsNullOrWhiteSpace(ulice) Or
			String.IsNullOrWhiteSpace(cisPopisneEvidencni)) Then

			Return Nothing
		End If

		Me.stopky = Stopwatch.StartNew()
		' The same procedure ExistsAdresa uses; here it only supplies the address id.
		Dim cmd As New SqlCommand("spFindAdresa")
		cmd.Parameters.Add(New SqlParameter("@mesto", mesto))
		cmd.Parameters.Add(New SqlParameter("@ulice", ulice))
		cmd.Parameters.Add(New SqlParameter("@cisloPopisne", cisPopisneEvidencni))
		cmd.Parameters.Add(New SqlParameter("@cisloOrientacni", If(cisOrientacni, "")))
		cmd.Parameters.Add(New SqlParameter("@psc", psc))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = CommandTimeout
		cmd.Connection = Me.SQLConnection

		Dim list As New List(Of Integer)
		Dim reader As SqlDataReader = cmd.ExecuteReader()
		If reader.HasRows Then
			Do While reader.Read()
				list.Add(CInt(reader.GetValue(0)))
			Loop
		End If
		reader.Close()

		' Stops the stopwatch before the early return, so the elapsed time covers just the first
		' query.
		If list.Count = 0 Then
			stopky.Stop()
			Return Nothing
		End If

		cmd = New SqlCommand("spFindGPS")
		' Only the first returned id is looked up; its order comes from the procedure.
		cmd.Parameters.Add(New SqlParameter("@id", list.First))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = CommandTimeout
		cmd.Connection = Me.SQLConnection

		Dim gps As New List(Of GPS)
		reader = cmd.ExecuteReader()
		If reader.HasRows Then
			Do While reader.Read()
				Dim pt As New GPS()
				' Each value goes through Decimal before Double. For example, a stored 50.0875
				' becomes the Double 50.0875, and a DBNull would fail CDec.
				pt.LAT = Convert.ToDouble(CDec(reader.GetValue(0)))
				pt.LNG = Convert.ToDouble(CDec(reader.GetValue(1)))
				gps.Add(pt)
			Loop
		End If
		reader.Close()
		stopky.Stop()

		If gps.Count = 0 Then
			Return Nothing
		End If

		Return gps.First

	End Function
	Private Function ExecSpFindGPSHardcore(mesto As String, ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, psc As Integer) As GPS
		If (String.IsNullOrWhiteSpace(mesto) Or
			String.IsNullOrWhiteSpace(ulice) Or
			String.IsNullOrWhiteSpace(cisPopisneEvidencni)) Then

			Return Nothing
		End If

		Me.stopky = Stopwatch.StartNew()
		Dim cmd As New SqlCommand("spFindAdresaHardcore")
		cmd.Parameters.Add(New SqlParameter("@mesto", mesto))
		cmd.Parameters.Add(New SqlParameter("@ulice", ulice))
		cmd.Parameters.Add(New SqlParameter("@cisloPopisne", cisPopisneEvidencni))
		cmd.Parameters.Add(New SqlParameter("@cisloOrientacni", If(cisOrientacni, "")))
		cmd.Parameters.Add(New SqlParameter("@psc", psc))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		' Allows 32 seconds instead of 2 for this procedure only.
		cmd.CommandTimeout = 32
		cmd.Connection = Me.SQLConnection

		Dim list As New List(Of Integer)
		Dim reader As SqlDataReader = cmd.ExecuteReader()
		If reader.HasRows Then
			Do While reader.Read
				Dim myid As Object
				myid = reader.GetValue(0)
				' Null ids are skipped, so rows that are all DBNull end as an empty list and the
				' method returns Nothing.
				If Not IsDBNull(myid) Then
					list.Add(CInt(myid))
				End If
			Loop
		End If
		reader.Close()

		If list.Count = 0 Then
			stopky.Stop()
			Return Nothing
		End If

		cmd = New SqlCommand("spFindGPS")
		cmd.Parameters.Add(New SqlParameter("@id", list.First))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = CommandTimeout
		cmd.Connection = Me.SQLConnection

		Dim gps As New List(Of GPS)
		reader = cmd.ExecuteReader()

		If reader.HasRows Then
			Do While reader.Read
				Dim pt As New GPS()
				pt.LAT = Convert.ToDouble(CDec(reader.GetValue(0)))
				pt.LNG = Convert.ToDouble(CDec(reader.GetValue(1)))
				gps.Add(pt)
			Loop
		End If
		reader.Close()
		stopky.Stop()

		If gps.Count = 0 Then
			Return Nothing
		End If

		Return gps.First

	End Function
	Private Function ExecSpFindORP(mesto As String, ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, psc As Integer) As String
		If (String.IsNullOrWhiteSpace(mesto) Or
			String.IsNullOrWhiteSpace(ulice) Or
			String.IsNullOrWhiteSpace(cisPopisneEvidencni)) Then

			Return Nothing
		End If

		Me.stopky = Stopwatch.StartNew()
		Dim cmd As New SqlCommand("spFindAdresa")
		cmd.Parameters.Add(New SqlParameter("@mesto", mesto))
		cmd.Parameters.Add(New SqlParameter("@ulice", ulice))
		cmd.Parameters.Add(New SqlParameter("@cisloPopisne", cisPopisneEvidencni))
		cmd.Parameters.Add(New SqlParameter("@cisloOrientacni", If(cisOrientacni, "")))
		cmd.Parameters.Add(New SqlParameter("@psc", psc))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = CommandTimeout
		cmd.Connection = Me.SQLConnection

		Dim list As New List(Of Integer)
		Dim reader As SqlDataReader = cmd.ExecuteReader()
		If reader.HasRows Then
			Do While reader.Read()
				list.Add(CInt(reader.GetValue(0)))
			Loop
		End If
		reader.Close()

		If list.Count = 0 Then
			stopky.Stop()
			Return Nothing
		End If

		' The second step sends the first address id to spFindORP, and only the first returned row
		' is used.
		cmd = New SqlCommand("spFindORP")
		cmd.Parameters.Add(New SqlParameter("@id", list.First))

		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = CommandTimeout
		cmd.Connection = Me.SQLConnection

		Dim orp As New List(Of String)
		reader = cmd.ExecuteReader()
		If reader.HasRows Then
			Do While reader.Read()
				Dim pt As String = CStr(reader.GetValue(0))
				orp.Add(pt)
			Loop
		End If
		reader.Close()
		stopky.Stop()

		If orp.Count = 0 Then
			Return Nothing
		End If

		Return orp.First
	End Function
End Class

''' <summary>
''' Filled by ExecSpFindUlice from result columns 0 to 6 in declaration order.
''' </summary>
Public Class FindUliceResult
	Public ULICE As String
	Public OP As String
	Public OO As String
	Public PSC As Integer?
	Public OBEC As String
	Public CAST As String
	Public POPISNE_CISLO As Boolean?
End Class

Public Class FindMestoResult
	Public MESTO As String
End Class
Public Class GPS
	Public LAT As Double
	Public LNG As Double
	''' <summary>
	''' en-GB fixes the decimal point whatever the current culture. For example, LAT 50.08 and LNG
	''' 14.42 give "50.08,14.42".
	''' </summary>
	Public ReadOnly Property GetGoogleCoord As String
		Get
			Return String.Format(New CultureInfo("en-GB"), "{0},{1}", LAT, LNG)
		End Get
	End Property
	''' <summary>
	''' Longitude first: the same point gives "14.42,50.08".
	''' </summary>
	Public ReadOnly Property GetOSRMCoord As String
		Get
			Return String.Format(New CultureInfo("en-GB"), "{0},{1}", LNG, LAT)
		End Get
	End Property

	''' <summary>
	''' Uses the current culture, so under Czech settings the same point prints as "50,08, 14,42".
	''' </summary>
	Public Overrides Function ToString() As String
		Return $"{LAT}, {LNG}"
	End Function
	''' <summary>
	''' Compares both coordinates exactly. Points that differ in the last digit are unequal;
	''' Equals50Metru allows a tolerance.
	''' </summary>
	Public Overrides Function Equals(ByVal obj As Object) As Boolean
		If TypeOf obj Is GPS Then
			Dim p2 As GPS = CType(obj, GPS)
			Return Me.LAT = p2.LAT And Me.LNG = p2.LNG
		End If

		Return False
	End Function
	''' Vrací true, pokud je vzdálenost od bodu 50m, jinak vrací false
	Public Function Equals50Metru(obj As GPS) As Boolean
		' GeoCoordinate throws ArgumentOutOfRangeException for a latitude outside -90 to 90 or a
		' longitude outside -180 to 180. A distance of exactly 50 m still returns True.
		Dim coord1 As New GeoCoordinate(Me.LAT, Me.LNG)
		Dim coord2 As New GeoCoordinate(obj.LAT, obj.LNG)
		If coord1.GetDistanceTo(coord2) > 50 Then
			Return False
		End If
		Return True
	End Function
End Class

''' <summary>
''' Thrown when opening or closing the connection fails, and carries only the original message.
''' </summary>
Public Class ValidaceServerException
	Inherits Exception

	Public Sub New(message As String)
		MyBase.New(message)
	End Sub
End Class
