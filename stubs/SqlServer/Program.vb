' Stand-in for Microsoft SQL Server: starts the TDS server with the settings file next to the exe (or the one given as the first argument).
Imports System.IO
Imports System.Threading

Namespace SqlServer

    Public Module Program
        Public Function Main(args As String()) As Integer
            Dim path = If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sqlserver.ini"))
            If Not File.Exists(path) Then
                Console.Error.WriteLine("Settings file not found: " & path)
                Return 1
            End If
            Dim settings = SqlServer.Settings.Load(path)
            Dim server As New Server(settings)
            server.Start()
            Console.WriteLine("SQL Server stand-in listening on " & settings.Address & ":" & server.Port & ", data in " & settings.DataFolder)
            Thread.Sleep(Timeout.Infinite)
            Return 0
        End Function
    End Module

End Namespace
