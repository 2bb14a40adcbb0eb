' Writes audit rows for data changes and report printing. VytvorLog turns a pending LINQ to SQL
' change set into LOG_ZAZNAM rows and only queues them. The two VytvorLogManualne overloads log a
' single action and submit at once. VytvorZaznam builds every LOG_ZAZNAM row, and LogujReport
' writes LOG_PRINT rows through the context GetContext(True) returns.
Imports System.Data.Linq
Imports System.Reflection

Module modLog

    ''' <summary>
    ''' The rows are queued with InsertAllOnSubmit but not submitted, so the caller must call
    ''' SubmitChanges on the same context afterwards. Inserts, updates and deletes pass through the
    ''' same steps and differ only in the ChangeAction passed on.
    ''' </summary>
    Public Sub VytvorLog(myChangeset As ChangeSet, DB As DDataContext)

        Dim colItems As New List(Of LOG_ZAZNAM)

        Dim machineName As String = Left(Environment.MachineName, 30)
        ' Entities whose type name is in this list get no log row.
        Dim ignorovatEntity As New List(Of String)({"PECE", "OBEDYC", "OBEDYP"})

        For Each item In myChangeset.Inserts

            Dim type As Type = item.GetType
            If ignorovatEntity.Contains(type.Name) Then Continue For

            Dim entita As String = type.Name
            ' Types without an ID property are logged with id -1. Otherwise the property value is
            ' implicitly converted to Integer.
            Dim id As Integer = If(type.GetProperty("ID") Is Nothing, -1, type.GetProperty("ID").GetValue(item, Nothing))
            Dim ToString As String

            Try
                ' A failing ToString override must not stop logging, so a placeholder text is
                ' stored. The exception is shown only when IsIDE() returns true.
                ToString = item.ToString
            Catch ex As Exception
                ToString = "[chyba v metodě]"
                If IsIDE() Then ChyboveHlaseni(ex.ToString)
            End Try

            Dim log As LOG_ZAZNAM = VytvorZaznam(entita, id, ChangeAction.Insert, ToString, machineName)
            colItems.Add(log)

        Next

        For Each item In myChangeset.Updates

            Dim type As Type = item.GetType
            If ignorovatEntity.Contains(type.Name) Then Continue For

            Dim entita As String = type.Name
            Dim id As Integer = If(type.GetProperty("ID") Is Nothing, -1, type.GetProperty("ID").GetValue(item, Nothing))
            Dim ToString As String

            Try
                ToString = item.ToString
            Catch ex As Exception
                ToString = "[chyba v metodě]"
                If IsIDE() Then ChyboveHlaseni(ex.ToString)
            End Try

            Dim log As LOG_ZAZNAM = VytvorZaznam(entita, id, ChangeAction.Update, ToString, machineName)
            colItems.Add(log)

        Next

        For Each item In myChangeset.Deletes

            Dim type As Type = item.GetType
            If ignorovatEntity.Contains(type.Name) Then Continue For

            Dim entita As String = type.Name
            Dim id As Integer = If(type.GetProperty("ID") Is Nothing, -1, type.GetProperty("ID").GetValue(item, Nothing))
            Dim ToString As String

            Try
                ToString = item.ToString
            Catch ex As Exception
                ToString = "[chyba v metodě]"
                If IsIDE() Then ChyboveHlaseni(ex.ToString)
            End Try

            Dim log As LOG_ZAZNAM = VytvorZaznam(entita, id, ChangeAction.Delete, ToString, machineName)
            colItems.Add(log)

        Next

        DB.LOG_ZAZNAMs.InsertAllOnSubmit(colItems)

    End Sub

    ''' <summary>
    ''' Unlike VytvorLog, this overload submits at once. That also commits any other changes already
    ''' pending on the same DB context.
    ''' </summary>
    Public Sub VytvorLogManualne(DB As DDataContext, entita As Object, action As ChangeAction)
        ' Any failure in building the log row is swallowed, so logging never stops the calling
        ' operation. Errors from SubmitChanges reach the caller.
        Try
            Dim machineName As String = Left(Environment.MachineName, 30)

            Dim type As Type = entita.GetType

            Dim entitaName As String = type.Name
            Dim id As Integer

            Try
                ' A missing ID property or a failing read both give id 0, not the -1 used by
                ' VytvorLog.
                id = type.GetProperty("ID").GetValue(entita, Nothing)
            Catch ex As Exception
                id = 0
            End Try

            Dim ToString As String

            Try
                ToString = entita.ToString
            Catch ex As Exception
                ToString = "[chyba v metodě]"
                If IsIDE() Then ChyboveHlaseni(ex.ToString)
            End Try

            Dim log As LOG_ZAZNAM = VytvorZaznam(entitaName, id, action, ToString, machineName)
            DB.LOG_ZAZNAMs.InsertOnSubmit(log)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni("Manuální logování: " & ex.Message)
            Return
        End Try
        DB.SubmitChanges()
    End Sub

    ''' <summary>
    ''' Used when there is no entity object to log, so the entity name, text and id come from the
    ''' caller. The id defaults to 0.
    ''' </summary>
    Public Sub VytvorLogManualne(DB As DDataContext, entita As String, action As ChangeAction, text As String, Optional id As Integer = 0)
        Try
            Dim machineName As String = Left(Environment.MachineName, 30)

            Dim log As LOG_ZAZNAM = VytvorZaznam(entita, id, action, text, machineName)
            DB.LOG_ZAZNAMs.InsertOnSubmit(log)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni("Manuální logování: " & ex.Message)
            Return
        End Try
        DB.SubmitChanges()
    End Sub

    ''' <summary>
    ''' Every text field is cut to a fixed length with Left. For example, a 40-character machine
    ''' name keeps its first 30 characters.
    ''' </summary>
    Private Function VytvorZaznam(entita As String, id As Integer,
                                  akce As ChangeAction, text As String,
                                  machineName As String) As LOG_ZAZNAM

        Dim log As New LOG_ZAZNAM
        log.UZIVATEL = Left(UserName(), 128)
        log.DATUM = Now
        log.ENTITA = Left(entita, 50)
        log.ENTITA_ID = id
        ' The action is stored as a single letter. Any other ChangeAction value, such as None, is
        ' stored as "X".
        Select Case akce
            Case ChangeAction.Insert
                log.AKCE = "I"
            Case ChangeAction.Update
                log.AKCE = "U"
            Case ChangeAction.Delete
                log.AKCE = "D"
            Case Else
                log.AKCE = "X"
        End Select
        log.STRING = Left(text, 128)
        log.USER_MACHINE = Left(machineName, 30)

        Return log
    End Function

    ''' <summary>
    ''' Submits at once on the context returned by GetContext(True). An action code longer than 4
    ''' characters is cut to its first 4 characters.
    ''' </summary>
    Public Sub LogujReport(report As String, akce As String)

        Dim db As DDataContext = GetContext(True)

        Dim log As New LOG_PRINT
        log.USERNAME = Left(UserName(), 128)
        log.DATUM = Now
        log.REPORT = Left(report, 255)
        log.AKCE = Left(akce, 4)
        log.USER_MACHINE = Left(Environment.MachineName, 30)
        db.LOG_PRINTs.InsertOnSubmit(log)
        db.SubmitChanges()

    End Sub

End Module
