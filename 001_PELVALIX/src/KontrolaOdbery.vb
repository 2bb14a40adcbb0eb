''' <summary>
''' Trida pro praci KONTROLA_ODBER
''' </summary>
Public Class KontrolaOdbery

    Public Sub SetPrecteno(ByVal id As Integer, ByVal precteno As Boolean)
        ' An id of zero is ignored.
        If id = 0 Then Exit Sub

        Dim dba As DDataContext = GetContext(False)
        Dim pol As KONTROLA_ODBER = FindByID(Of KONTROLA_ODBER)(id, dba)

        If pol IsNot Nothing Then
            pol.PRECTENO = precteno
            If precteno Then
                pol.PRECTENO_KDY = Now
            Else
                pol.PRECTENO_KDY = Nothing
            End If

            Dim PC As String
            Try
                ' The machine name is cut to 30 characters, and an empty name is used if it cannot
                ' be read.
                PC = Left(Environment.MachineName, 30)
            Catch ex As InvalidOperationException
                PC = ""
            End Try

            ' Unmarking clears the time and machine together with the flag, so the three read
            ' fields stay consistent.
            pol.PRECTENO_KDE = If(precteno, PC, "")

            SaveToDB(dba, True, False)
        End If
    End Sub


End Class
