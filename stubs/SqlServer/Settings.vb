' Stand-in for Microsoft SQL Server: the settings file of the stand-in (address, port, data folder, SQL logins).
Imports System.IO

Namespace SqlServer

    Public Class SqlLogin
        Public Name As String
        Public Password As String
        Public Sysadmin As Boolean
    End Class

    Public Class Settings
        Public Address As String = "127.0.0.1"
        Public Port As Integer = 1433
        Public DataFolder As String
        Public Logins As New List(Of SqlLogin)
        Public FilePath As String
        ''' <summary>Template folders (schema.sql, seed.sql, procedures/, functions/) by database name: a missing database of such a name is created from its folder.</summary>
        Public Templates As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>The program whose LINQ to SQL mapping gives the result shapes of procedures and functions without a body (may be Nothing).</summary>
        Public MappingAssembly As String
        ''' <summary>What SERVERPROPERTY('EngineEdition') answers: 4 Express (default), 5 Azure SQL Database, 8 Azure SQL Managed Instance.</summary>
        Public EngineEdition As Integer = 4

        Public Shared Function Load(fileName As String) As Settings
            Dim s As New Settings With {.FilePath = IO.Path.GetFullPath(fileName)}
            Dim dir = IO.Path.GetDirectoryName(s.FilePath)
            s.DataFolder = IO.Path.Combine(dir, "data")
            For Each entry In File.ReadAllLines(s.FilePath)
                Dim line = entry.Trim()
                If line = "" OrElse line.StartsWith(";") OrElse line.StartsWith("#") Then Continue For
                Dim eq = line.IndexOf("="c)
                If eq < 0 Then Continue For
                Dim key = line.Substring(0, eq).Trim().ToLowerInvariant()
                Dim value = line.Substring(eq + 1).Trim()
                Select Case key
                    Case "address" : s.Address = value
                    Case "port" : s.Port = CInt(value)
                    Case "datafolder" : s.DataFolder = IO.Path.Combine(dir, value)
                    Case "database"
                        Dim parts = value.Split(";"c)
                        If parts.Length > 1 Then s.Templates(parts(0).Trim()) = IO.Path.GetFullPath(IO.Path.Combine(dir, parts(1).Trim()))
                    Case "engineedition" : s.EngineEdition = CInt(value)
                    Case "mapping" : s.MappingAssembly = IO.Path.GetFullPath(IO.Path.Combine(dir, value))
                    Case "user"
                        Dim parts = value.Split(";"c)
                        s.Logins.Add(New SqlLogin With {.Name = parts(0).Trim(), .Password = If(parts.Length > 1, parts(1), ""),
                                     .Sysadmin = parts.Length > 2 AndAlso parts(2).Trim().ToLowerInvariant() = "sysadmin"})
                End Select
            Next
            Return s
        End Function

        Public Function FindLogin(name As String) As SqlLogin
            SyncLock Logins
                Return Logins.FirstOrDefault(Function(l) String.Equals(l.Name, name, StringComparison.OrdinalIgnoreCase))
            End SyncLock
        End Function

        ''' <summary>Changes a login's password here and in the settings file (sp_password).</summary>
        Public Sub SetPassword(login As SqlLogin, password As String)
            SyncLock Logins
                login.Password = password
                If FilePath Is Nothing OrElse Not File.Exists(FilePath) Then Return
                Dim lines = File.ReadAllLines(FilePath)
                For i = 0 To lines.Length - 1
                    Dim line = lines(i).Trim()
                    If Not line.ToLowerInvariant().StartsWith("user") OrElse Not line.Contains("=") Then Continue For
                    Dim parts = line.Substring(line.IndexOf("="c) + 1).Split(";"c)
                    If String.Equals(parts(0).Trim(), login.Name, StringComparison.OrdinalIgnoreCase) Then
                        lines(i) = "User=" & login.Name & ";" & password & If(login.Sysadmin, ";sysadmin", "")
                    End If
                Next
                File.WriteAllLines(FilePath, lines)
            End SyncLock
        End Sub
    End Class

End Namespace
