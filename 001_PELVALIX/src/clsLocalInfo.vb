' Collects a snapshot of the workstation and application environment into public fields, all
' filled in once by the constructor. The covered areas are user and machine names, app version and
' path, OS, CPU, disk, memory, screen and DPI, IP addresses, SQL Server identity, and workplace
' and client counts. The call order matters because ZiskejHDDData reads startupPath set by
' ZiskejAplikacniData. Most steps catch their own exceptions and leave defaults, -1 or empty
' strings. ZiskejSqlServerData has no handler, so a failed query there escapes the constructor.
' Text values are cut with Left/Right to fixed maximum lengths.
Imports Microsoft.Win32
Imports System.Net
Public Class clsLocalInfo
	Public userName As String
	Public userMachine As String
	Public verze As Integer
	Public startupPath As String
	Public commandLineArgs As String
	Public OS As String
	Public hddTotal As Long
	Public hddFree As Long
	Public cpuName As String
	Public cpuArchitektura As String
	Public totalMemory As ULong
	Public freeMemory As ULong
	Public screenWidth As Integer
	Public screenHeight As Integer
	Public IPAdresses As String
	Public FontSize As Integer
	Public dbName As String
	Public dbServer As String
	Public dbVerze As String
	Public nazevFirmy As String
	Public mesto As String
	Public pocetKlientu As Integer
    Private myForm As Form
    Private DB As DDataContext

    Sub New(ByVal myForm As System.Windows.Forms.Form, ByVal DB As DDataContext)
        Me.myForm = myForm
        Me.DB = DB

        ZiskejUzivatelskaData()
        ZiskejAplikacniData()
        ZiskejDataOS()
        ZiskejCPUData()
        ZiskejHDDData()
        ZiskejHardwarovaData()
        ZiskejPeriferieData()
        ZiskejNetworkData()
        ZiskejSqlServerData()
        ZiskejDataZarizeni()
    End Sub

    Private Sub ZiskejUzivatelskaData()
		Try
			userMachine = Left(Environment.MachineName, 30)
		Catch ex As InvalidOperationException
			userMachine = ""
		End Try
		userName = Left(Environment.UserName, 20)
	End Sub

	Private Sub ZiskejAplikacniData()
		Try
			' Packs major and minor into one number, for example version 2.15 gives 2*1000+15 =
			' 2015.
			verze = My.Application.Info.Version.Major * 1000 + My.Application.Info.Version.Minor
		Catch ex As Global.System.Security.SecurityException
			verze = -1
		End Try
		' Right keeps the last 260 characters, so an overlong path loses its beginning rather than
		' the folder name.
		startupPath = Right(Application.StartupPath, 260)
		commandLineArgs = Left(String.Join(";", My.Application.CommandLineArgs.ToArray), 256)
	End Sub

	Private Sub ZiskejDataOS()
        Dim FullName, vers As String
        Try
            FullName = My.Computer.Info.OSFullName
        Catch ex As Global.System.Security.SecurityException
            FullName = "(OS nelze určit)"
        End Try

        vers = My.Computer.Info.OSVersion
        OS = Left($"{FullName} v{vers}", 256)
    End Sub

	Private Sub ZiskejCPUData()
		Try
			' CtiRegistr returns an empty string for a missing key, so both fields end up empty
			' instead of throwing.
			cpuArchitektura = Left(CtiRegistr("System\CurrentControlSet\Control\Session Manager\Environment\", "PROCESSOR_ARCHITECTURE"), 6)
			cpuName = Left(CtiRegistr("HARDWARE\DESCRIPTION\SYSTEM\CentralProcessor\0", "ProcessorNameString"), 100)
		Catch ex As Exception
		End Try
	End Sub

	Private Sub ZiskejHDDData()
		Try
			' For a local path such as C:\App this gives "C:\", which matches DriveInfo.Name; a
			' path with no matching drive ends in the -1 branch.
			Dim koren As String = System.IO.Path.GetPathRoot(startupPath)

			Dim driveInfo As IO.DriveInfo = My.Computer.FileSystem.Drives.Where(Function(f) f.Name = koren).FirstOrDefault()

			If driveInfo IsNot Nothing Then
				hddFree = driveInfo.TotalFreeSpace
				hddTotal = driveInfo.TotalSize
			Else
				hddFree = -1 'něco se porouchalo
				hddTotal = -1 'něco se porouchalo
			End If
		Catch ex As Exception
			hddFree = -1 'něco se porouchalo
			hddTotal = -1 'něco se porouchalo
		End Try
	End Sub

    Private Sub ZiskejHardwarovaData()
        Try
            totalMemory = My.Computer.Info.TotalPhysicalMemory
            freeMemory = My.Computer.Info.AvailablePhysicalMemory
        Catch ex As System.ComponentModel.Win32Exception
            totalMemory = 0
            freeMemory = 0
        End Try

    End Sub

	Private Sub ZiskejPeriferieData()
		Try
			screenWidth = My.Computer.Screen.Bounds.Width
			screenHeight = My.Computer.Screen.Bounds.Height

			' Screen size is still recorded when the form has no handle yet, but FontSize then
			' stays 0.
			If Not myForm.Created Then
				Exit Sub
			End If

			Using graphics As Graphics = myForm.CreateGraphics()
				' Expresses DPI as a percentage of 96, for example DpiX 120 gives 125.
				FontSize = CInt(graphics.DpiX * 100 / 96)
			End Using
		Catch ex As Exception
		End Try
	End Sub

	Private Sub ZiskejNetworkData()
		Try
			Dim IPHostEntry As IPHostEntry = Dns.GetHostEntry(Dns.GetHostName)
			' IPv6 link-local addresses are dropped; the rest are joined with "|" and cut to 255
			' characters.
			Dim AddRess As List(Of IPAddress) = IPHostEntry.AddressList.Where(Function(F) Not F.IsIPv6LinkLocal).ToList

			Dim sl As New List(Of String)
			For Each A As IPAddress In AddRess
				sl.Add(A.ToString)
			Next

			IPAdresses = Join(sl.ToArray, "|")
			IPAdresses = Left(IPAdresses, 255)
		Catch ex As Exception
		End Try
	End Sub

    Private Sub ZiskejSqlServerData()
        dbName = myConnection.Database
        ' SingleOrDefault leaves the field Nothing if the query returns no row.
        dbServer = DB.ExecuteQuery(Of String)("select serverproperty('servername')").SingleOrDefault
        dbVerze = DB.ExecuteQuery(Of String)("select serverproperty('productversion')").SingleOrDefault
    End Sub

    Private Sub ZiskejDataZarizeni()
        Try
            ' The workplace with the lowest ID stands in for the company name and city.
            Dim firma = (From p In DB.PRACOVISTEs Order By p.ID Select p.NAZEV, p.MESTO).FirstOrDefault

            If firma IsNot Nothing Then
                nazevFirmy = firma.NAZEV
                If String.IsNullOrEmpty(firma.MESTO) Then
                    ' When the workplace has no city, the most frequent MESTO among KLIENT rows is
                    ' used, and an empty table yields "".
                    mesto = DB.ExecuteQuery(Of String)("select top 1 MESTO from KLIENT group by MESTO order by COUNT (*) desc").SingleOrDefault
                    mesto = If(mesto, "")
                Else
                    mesto = firma.MESTO
                End If
            Else
                nazevFirmy = "(neznámý)"
                mesto = "(neznámé)"
            End If

            ' Because the Catch is empty, any failure here keeps whatever fields were already
            ' assigned above.
            pocetKlientu = (From sml In DB.VwIntervalAktivnis).Count
            nazevFirmy = Left(nazevFirmy, 30)

        Catch
        End Try
    End Sub

	''' <summary>
	''' Opens the key read-only under HKEY_LOCAL_MACHINE and returns "" when the key is absent or
	''' reading fails.
	''' </summary>
	Private Function CtiRegistr(ByVal registr As String, ByVal klic As String) As String
		Try
            Dim o As RegistryKey = Registry.LocalMachine.OpenSubKey(registr, False)
			If o IsNot Nothing Then
				CtiRegistr = CStr(o.GetValue(klic))
				o.Close()
			Else
				CtiRegistr = ""
			End If
		Catch ex As Exception
			CtiRegistr = ""
		End Try
	End Function

End Class
