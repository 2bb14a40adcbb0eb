' Stand-in for Microsoft SQL Server: the settings file of the stand-in (address, port, data folder, SQL logins and their server roles).
Imports System.IO

Namespace SqlServer

    Public Class SqlLogin
        Public Name As String
        Public Password As String
        ''' <summary>The fixed server roles the login is a member of (sysadmin, securityadmin…).</summary>
        Public Roles As New List(Of String)
        Public ReadOnly Property Sysadmin As Boolean
            Get
                Return Roles.Contains("sysadmin", StringComparer.OrdinalIgnoreCase)
            End Get
        End Property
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
                        Dim lg As New SqlLogin With {.Name = parts(0).Trim(), .Password = If(parts.Length > 1, parts(1), "")}
                        lg.Roles.AddRange(parts.Skip(2).Select(Function(r) r.Trim().ToLowerInvariant()).Where(Function(r) r <> ""))
                        s.Logins.Add(lg)
                End Select
            Next
            Return s
        End Function

        Public Function FindLogin(name As String) As SqlLogin
            SyncLock Logins
                Return Logins.FirstOrDefault(Function(l) String.Equals(l.Name, name, StringComparison.OrdinalIgnoreCase))
            End SyncLock
        End Function

        ''' <summary>Changes a login's password here and in the settings file (sp_password, ALTER LOGIN).</summary>
        Public Sub SetPassword(login As SqlLogin, password As String)
            SyncLock Logins
                login.Password = password
                SaveLogins()
            End SyncLock
        End Sub

        ''' <summary>A new login (CREATE LOGIN, sp_addlogin), kept in the settings file; Nothing when one of that name exists.</summary>
        Public Function AddLogin(name As String, password As String) As SqlLogin
            SyncLock Logins
                If FindLogin(name) IsNot Nothing Then Return Nothing
                Dim lg As New SqlLogin With {.Name = name, .Password = If(password, "")}
                Logins.Add(lg)
                SaveLogins()
                Return lg
            End SyncLock
        End Function

        ''' <summary>Drops a login (DROP LOGIN, sp_droplogin) here and from the settings file.</summary>
        Public Sub DropLogin(login As SqlLogin)
            SyncLock Logins
                Logins.Remove(login)
                SaveLogins()
            End SyncLock
        End Sub

        ''' <summary>Adds the login to a server role or takes it out (sp_addsrvrolemember, ALTER SERVER ROLE…).</summary>
        Public Sub SetRole(login As SqlLogin, role As String, member As Boolean)
            SyncLock Logins
                login.Roles.RemoveAll(Function(r) String.Equals(r, role, StringComparison.OrdinalIgnoreCase))
                If member Then login.Roles.Add(role.ToLowerInvariant())
                SaveLogins()
            End SyncLock
        End Sub

        ''' <summary>Writes the logins back as the User= lines of the settings file, where the first one stood.</summary>
        Private Sub SaveLogins()
            If FilePath Is Nothing OrElse Not File.Exists(FilePath) Then Return
            Dim lines As New List(Of String)
            Dim at = -1
            For Each entry In File.ReadAllLines(FilePath)
                Dim line = entry.Trim()
                If line.ToLowerInvariant().StartsWith("user") AndAlso line.Contains("=") AndAlso line.Substring(0, line.IndexOf("="c)).Trim().ToLowerInvariant() = "user" Then
                    If at < 0 Then at = lines.Count
                Else
                    lines.Add(entry)
                End If
            Next
            If at < 0 Then at = lines.Count
            lines.InsertRange(at, Logins.Select(Function(l) "User=" & l.Name & ";" & l.Password & String.Concat(l.Roles.Select(Function(r) ";" & r))))
            File.WriteAllLines(FilePath, lines)
        End Sub
    End Class

End Namespace
