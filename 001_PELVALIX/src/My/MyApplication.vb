' Handles application startup and unhandled exceptions: startup switches the main thread to Czech
' culture, and an unhandled exception's text goes to ChyboveHlaseni under any of three debug
' checks, after which the application keeps running.
Imports System
Imports System.Threading
Imports System.Globalization
Namespace My
    Partial Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim newCulture As CultureInfo = New CultureInfo("cs")
            ' CurrentCulture governs number and date formatting, while CurrentUICulture governs
            ' which localized resources are loaded.
            Thread.CurrentThread.CurrentCulture = newCulture
            Thread.CurrentThread.CurrentUICulture = newCulture
        End Sub


        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException


            If IsIDE() Then ChyboveHlaseni(e.Exception.ToString)
            If IsDEbug() Then ChyboveHlaseni(e.Exception.ToString)
            If PracujeVDebugModu Then ChyboveHlaseni(e.Exception.ToString)

            ' False tells the application framework not to close the application after this
            ' exception.
            e.ExitApplication = False
        End Sub


    End Class

End Namespace
