' Brings the database and the user settings up to the running program's version, and holds a few
' module-wide helpers and values. PovysVerziDatabaze reads the highest recorded version from
' VersionTracking4s and compares it with a number built from the assembly version. It then steps
' one version at a time through ToVersion5, which runs the SQL resource for that step, records the
' step and, for a few steps, runs code-based work. The ToVersion4xxx routines each run one script
' file through ProceedSQL, and some also upgrade settings or copy My.Settings values into the
' database configuration through LoadDBConfig and SaveDBConfig. SQL from either source is split at
' GO separators, and each batch goes separately to ExecuteActionCommand.
Imports PELVALIX.modul
Imports System.Text.RegularExpressions
Imports DevExpress.XtraEditors
Imports PELVALIX.Support
Imports PELVALIX.clsKonfigurace
Imports PELVALIX.clsKonfiguraceUser


Module modStart

    Public Const KSS_SMULA_NEMAS_PRAVA = "Nemáte licenci pro agendu 'Karta sociálních služeb'. Pokud byste ji chtěli obdržet, kontaktujte nás prosíme na telefonu 123 456 789."

    ''' <summary>
    ''' These are Public module fields, so the whole program reads and writes one shared copy of
    ''' each. Every string starts empty except the display name.
    ''' </summary>
    Public GlobalUserName As String = ""

    Public GlobalPassword As String = ""

    Public GlobalServerName As String = ""

    Public GlobaldbName As String = ""

    Public GlobalDbFriendlyName As String = "Pečovatelská služba"

    Public GlobalTrusted As Boolean
    Public DemoSig As String

    ''' <summary>
    ''' Stores a value in the per-user Visual Basic settings store under application PS, section
    ''' misc. Both parameters are untyped, so any value is converted to a string when SaveSetting
    ''' writes it.
    ''' </summary>
    Public Sub SaveToRegistry(ByRef Klic, ByRef Hodnota)

        SaveSetting("PS", "misc", Klic, Hodnota)


    End Sub

    ''' <summary>
    ''' Reads back a value that SaveToRegistry wrote to the same PS/misc location. When the key is
    ''' absent, Default_Renamed is returned instead, which is an empty string unless the caller
    ''' passes one.
    ''' </summary>
    Public Function LoadFromRegistry(ByRef Klic, Optional ByRef [Default_Renamed] = "")
        LoadFromRegistry = GetSetting("PS", "misc", Klic, [Default_Renamed])
    End Function

    ''' <summary>
    ''' Reports the build configuration, not whether a debugger is attached: it returns True in any
    ''' DEBUG build, even one started outside the IDE. Code here uses it to skip the newer-version
    ''' warning, to skip recording upgrade steps, and to show upgrade errors.
    ''' </summary>
    Public Function IsIDE() As Boolean
#If DEBUG Then
        IsIDE = True
#Else
        IsIDE = False
#End If
    End Function

    ''' <summary>
    ''' Returns True when any command-line argument contains the lowercase text debug anywhere
    ''' inside it. The comparison is case-sensitive. The first element from GetCommandLineArgs is
    ''' the executable path, so the path itself is checked as well.
    ''' </summary>
    Public Function IsDEbug() As Boolean
        Dim CommandLine As String() = Environment.GetCommandLineArgs
        For Each part As String In CommandLine
            If part.Contains("debug") Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Runs one upgrade script from the UPGRADES folder beside the executable. A missing file ends
    ''' the call quietly. Any exception while reading or executing the script is caught and dropped,
    ''' so callers never learn whether the script ran.
    ''' </summary>
    Public Sub ProceedSQL(ByRef Name As String)

        ' The context is fetched before the Try, so a failure inside GetContext is not caught here
        ' and reaches the caller.
        Dim ctx As DDataContext = GetContext(False)
        Try
            Dim data As String
            Dim SouborVsql As String = My.Application.Info.DirectoryPath + "\UPGRADES\" + Name
            ' Dir returns an empty string when no file matches, which is how a version without a
            ' script file is skipped.
            If Dir(SouborVsql) = "" Then
                Exit Sub
            End If
            ' The buffer is pre-filled to the file length because FileGet into a String reads as
            ' many characters as the string already holds. An empty buffer would read nothing.
            data = New String(Chr(32), FileLen(SouborVsql))

            ' The file number 1 is fixed. If that number is already open elsewhere, FileOpen
            ' throws, the catch below swallows the exception, and the script is skipped.
            FileOpen(1, SouborVsql, OpenMode.Binary)
            FileGet(1, data)
            FileClose(1)

            ' Splits the script into batches at the word go when it has whitespace on both sides,
            ' in any letter case. For example, "CREATE TABLE T (x int) GO INSERT INTO T VALUES
            ' (1)" yields two batches. A GO at the very start or very end of the file has no
            ' whitespace on one side, so it stays in the text.
            Dim parts As String() = Regex.Split(data, "\sgo\s", RegexOptions.IgnoreCase)
            For Each s As String In parts
                ' Each batch runs separately on the same context, in file order. Empty batches are
                ' passed on as well.
                ExecuteActionCommand(ctx, s, True)
            Next

            Dim HandlovanaChyba = Err.Number
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Checks that a table can be queried: it runs SELECT (1) FROM the given name and returns
    ''' whatever ExecuteActionCommand reports for that command.
    ''' </summary>
    Public Function TableExists(ByRef TableName As String) As Boolean
        Dim SQL As String

        ' Only names made of letters, digits, underscores, dots and square brackets reach the SQL
        ' text. For example, dbo.[KLIENT] passes, while KLIENT WHERE 1=0 fails on its spaces and
        ' returns False without touching the database.
        If TableName Is Nothing OrElse Not Regex.IsMatch(TableName, "^[\w\.\[\]]+$") Then
            Return False
        End If

        Dim ctx As DDataContext = GetContext(False)
        SQL = "SELECT (1) FROM " + TableName
        TableExists = ExecuteActionCommand(ctx, SQL, True)
    End Function


    ''' <summary>
    ''' Each ToVersion4xxx step runs one script. Up to 4099 the file name is 4 followed by the last
    ''' two digits, so ToVersion4005 runs 405.sql. From 4100 on the full number is used, so
    ''' ToVersion4100 runs 4100.sql. Numbers with no routine have no step.
    ''' </summary>
    Public Sub ToVersion4000()
        ProceedSQL("400.sql")
    End Sub

    Public Sub ToVersion4001()
        ProceedSQL("401.sql")
    End Sub

    Public Sub ToVersion4003()
        ProceedSQL("403.sql")
    End Sub
    Public Sub ToVersion4005()

        ProceedSQL("405.sql")


    End Sub
    Public Sub ToVersion4006()

        ProceedSQL("406.sql")

    End Sub
    Public Sub ToVersion4007()

        ProceedSQL("407.sql")

    End Sub
    Public Sub ToVersion4008()

        ProceedSQL("408.sql")

    End Sub
    Public Sub ToVersion4009()
        ProceedSQL("409.sql")
    End Sub




    ''' <summary>
    ''' Steps from here through 4068 call My.Settings.Upgrade after the script. That call copies the
    ''' user settings saved by the previously installed version into the current settings every time
    ''' it runs.
    ''' </summary>
    Public Sub ToVersion4011()
        ProceedSQL("411.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4012()
        ProceedSQL("412.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4013()
        ProceedSQL("413.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4014()
        ProceedSQL("414.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4015()
        ProceedSQL("415.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4016()
        ProceedSQL("416.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4018()
        ProceedSQL("418.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4019()
        ProceedSQL("419.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4020()
        ProceedSQL("420.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4023()
        ProceedSQL("423.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4024()
        ProceedSQL("424.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4025()
        ProceedSQL("425.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4028()
        ProceedSQL("428.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4029()
        ProceedSQL("429.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4030()
        ProceedSQL("430.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4031()
        ProceedSQL("431.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4032()
        ProceedSQL("432.sql")
        My.Settings.Upgrade()
    End Sub


    Public Sub ToVersion4033()
        ProceedSQL("433.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4034()
        ProceedSQL("434.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4035()
        ProceedSQL("435.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4036()
        ProceedSQL("436.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4037()
        ProceedSQL("437.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4038()
        ProceedSQL("438.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4039()
        ProceedSQL("439.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4040()
        ProceedSQL("440.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4041()
        ProceedSQL("441.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4042()
        ProceedSQL("442.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4043()
        ProceedSQL("443.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4045()
        ProceedSQL("445.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4047()
        ProceedSQL("447.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4048()
        ProceedSQL("448.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4049()
        ProceedSQL("449.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4050()
        ProceedSQL("450.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4051()
        ProceedSQL("451.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4052()
        ProceedSQL("452.sql")
        My.Settings.Upgrade()
    End Sub


    Public Sub ToVersion4053()
        ProceedSQL("453.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4054()
        ProceedSQL("454.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4056()
        ProceedSQL("456.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4057()
        ProceedSQL("457.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4058()
        ProceedSQL("458.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4060()
        ProceedSQL("460.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4061()
        ProceedSQL("461.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4062()
        ProceedSQL("462.sql")
        My.Settings.Upgrade()
    End Sub


    Public Sub ToVersion4064()
        ProceedSQL("464.sql")
        My.Settings.Upgrade()
    End Sub


    Public Sub ToVersion4065()
        ProceedSQL("465.sql")
        My.Settings.Upgrade()
    End Sub

    Public Sub ToVersion4066()
        ProceedSQL("466.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4067()
        ProceedSQL("467.sql")
        My.Settings.Upgrade()
    End Sub
    Public Sub ToVersion4068()
        ProceedSQL("468.sql")
        My.Settings.Upgrade()
    End Sub

    ''' <summary>
    ''' Steps 4069 to 4081 go through Upgradesettings instead. It copies previous-version settings
    ''' only while the callUpgrade flag is still set.
    ''' </summary>
    Public Sub ToVersion4069()
        ProceedSQL("469.sql")
        Upgradesettings()
    End Sub

    Public Sub ToVersion4070()
        ProceedSQL("470.sql")
        Upgradesettings()
    End Sub
    Public Sub ToVersion4071()
        ProceedSQL("471.sql")
        Upgradesettings()
    End Sub
    Public Sub ToVersion4072()
        ProceedSQL("472.sql")
        Upgradesettings()
    End Sub
    Public Sub ToVersion4073()
        ProceedSQL("473.sql")
        Upgradesettings()
    End Sub

    Public Sub ToVersion4074()
        ProceedSQL("474.sql")
        Upgradesettings()
    End Sub
    Public Sub ToVersion4076()
        ProceedSQL("476.sql")
        Upgradesettings()
    End Sub
    Public Sub ToVersion4077()
        ProceedSQL("477.sql")
        Upgradesettings()
    End Sub
    Public Sub ToVersion4078()
        ProceedSQL("478.sql")
        Upgradesettings()
    End Sub
    Public Sub ToVersion4079()
        ProceedSQL("479.sql")
        Upgradesettings()
    End Sub
    Public Sub ToVersion4080()
        ProceedSQL("480.sql")
        Upgradesettings()
    End Sub

    Public Sub ToVersion4081()
        ProceedSQL("481.sql")
        Upgradesettings()
    End Sub
    ''' <summary>
    ''' From 4082 on, the steps run only their script, with no settings work.
    ''' </summary>
    Public Sub ToVersion4082()
        ProceedSQL("482.sql")
    End Sub
    Public Sub ToVersion4083()
        ProceedSQL("483.sql")
    End Sub
    Public Sub ToVersion4084()
        ProceedSQL("484.sql")
    End Sub
    Public Sub ToVersion4085()
        ProceedSQL("485.sql")
    End Sub
    Public Sub ToVersion4086()
        ProceedSQL("486.sql")
    End Sub

    Public Sub ToVersion4087()
        ProceedSQL("487.sql")
    End Sub
    Public Sub ToVersion4088()
        ProceedSQL("488.sql")
    End Sub
    Public Sub ToVersion4089()
        ProceedSQL("489.sql")
    End Sub
    Public Sub ToVersion4090()
        ProceedSQL("490.sql")
    End Sub
    Public Sub ToVersion4091()
        ProceedSQL("491.sql")
    End Sub
    Public Sub ToVersion4093()
        ProceedSQL("493.sql")
    End Sub
    Public Sub ToVersion4094()
        ProceedSQL("494.sql")
    End Sub
    Public Sub ToVersion4095()
        ProceedSQL("495.sql")
    End Sub
    Public Sub ToVersion4096()
        ProceedSQL("496.sql")
    End Sub
    Public Sub ToVersion4097()
        ProceedSQL("497.sql")
    End Sub
    Public Sub ToVersion4098()
        ProceedSQL("498.sql")
    End Sub
    Public Sub ToVersion4099()
        ProceedSQL("499.sql")
    End Sub
    Public Sub ToVersion4100()
        ProceedSQL("4100.sql")
    End Sub
    Public Sub ToVersion4101()
        ProceedSQL("4101.sql")


    End Sub

    Public Sub ToVersion4104()
        ProceedSQL("4104.sql")

    End Sub
    Public Sub ToVersion4105()
        ProceedSQL("4105.sql")

    End Sub
    Public Sub ToVersion4106()
        ProceedSQL("4106.sql")

    End Sub

    Public Sub ToVersion4107()
        ProceedSQL("4107.sql")
    End Sub
    Public Sub ToVersion4108()
        ProceedSQL("4108.sql")
    End Sub

    Public Sub ToVersion4110()
        ProceedSQL("4110.sql")
    End Sub

    Public Sub ToVersion4111()
        ProceedSQL("4111.sql")
    End Sub
    Public Sub ToVersion4112()
        ProceedSQL("4112.sql")
    End Sub
    Public Sub ToVersion4113()
        ProceedSQL("4113.sql")
    End Sub
    Public Sub ToVersion4114()
        ProceedSQL("4114.sql")
    End Sub
    Public Sub ToVersion4115()
        ProceedSQL("4115.sql")
    End Sub
    Public Sub ToVersion4116()
        ProceedSQL("4116.sql")
    End Sub
    Public Sub ToVersion4117()
        ProceedSQL("4117.sql")
    End Sub
    Public Sub ToVersion4118()
        ProceedSQL("4118.sql")
    End Sub
    Public Sub ToVersion4119()
        ProceedSQL("4119.sql")
    End Sub

    Public Sub ToVersion4120()
        ProceedSQL("4120.sql")

    End Sub

    Public Sub ToVersion4121()
        ProceedSQL("4121.sql")
    End Sub
    Public Sub ToVersion4122()
        ProceedSQL("4122.sql")
    End Sub

    Public Sub ToVersion4124()
        ProceedSQL("4124.sql")
    End Sub

    Public Sub ToVersion4125()
        ProceedSQL("4125.sql")
    End Sub


    Public Sub ToVersion4127()
        ProceedSQL("4127.sql")
    End Sub

    Public Sub ToVersion4129()
        ProceedSQL("4129.sql")
    End Sub

    Public Sub ToVersion4130()
        ProceedSQL("4130.sql")
    End Sub

    Public Sub ToVersion4131()
        ProceedSQL("4131.sql")
    End Sub
    Public Sub ToVersion4132()
        ProceedSQL("4132.sql")
    End Sub
    Public Sub ToVersion4133()
        ProceedSQL("4133.sql")
    End Sub


    Public Sub ToVersion4134()
        ProceedSQL("4134.sql")
    End Sub

    Public Sub ToVersion4135()
        ProceedSQL("4135.sql")
    End Sub

    Public Sub ToVersion4136()
        ProceedSQL("4136.sql")
    End Sub
    Public Sub ToVersion4137()
        ProceedSQL("4137.sql")
    End Sub
    Public Sub ToVersion4138()
        ProceedSQL("4138.sql")
    End Sub
    Public Sub ToVersion4139()
        ProceedSQL("4139.sql")
    End Sub


    Public Sub ToVersion4140()
        ProceedSQL("4140.sql")
    End Sub


    Public Sub ToVersion4142()
        ProceedSQL("4142.sql")
    End Sub

    Public Sub ToVersion4143()
        ProceedSQL("4143.sql")
    End Sub
    Public Sub ToVersion4144()
        ProceedSQL("4144.sql")
    End Sub
    Public Sub ToVersion4145()
        ProceedSQL("4145.sql")
    End Sub
    Public Sub ToVersion4146()
        ProceedSQL("4146.sql")
    End Sub
    Public Sub ToVersion4147()
        ProceedSQL("4147.sql")
    End Sub
    Public Sub ToVersion4148()
        ProceedSQL("4148.sql")
    End Sub
    Public Sub ToVersion4149()
        ProceedSQL("4149.sql")
    End Sub
    Public Sub ToVersion4150()
        ProceedSQL("4150.sql")
    End Sub
    Public Sub ToVersion4151()
        ProceedSQL("4151.sql")
    End Sub
    Public Sub ToVersion4152()
        ProceedSQL("4152.sql")
    End Sub
    Public Sub ToVersion4153()
        ProceedSQL("4153.sql")
    End Sub
    Public Sub ToVersion4154()
        ProceedSQL("4154.sql")
    End Sub
    Public Sub ToVersion4155()
        ProceedSQL("4155.sql")
    End Sub
    Public Sub ToVersion4156()
        ProceedSQL("4156.sql")
    End Sub

    Public Sub ToVersion4157()
        ProceedSQL("4157.sql")
    End Sub

    Public Sub ToVersion4158()
        ProceedSQL("4158.sql")
    End Sub

    Public Sub ToVersion4159()
        ProceedSQL("4159.sql")
    End Sub
    Public Sub ToVersion4160()
        ProceedSQL("4160.sql")
    End Sub
    Public Sub ToVersion4161()
        ProceedSQL("4161.sql")
    End Sub
    Public Sub ToVersion4166()
        ProceedSQL("4166.sql")
    End Sub
    Public Sub ToVersion4168()
        ProceedSQL("4168.sql")
    End Sub
    Public Sub ToVersion4169()
        ProceedSQL("4169.sql")
    End Sub
    Public Sub ToVersion4170()
        ProceedSQL("4170.sql")
    End Sub

    Public Sub ToVersion4171()
        ProceedSQL("4171.sql")
    End Sub
    Public Sub ToVersion4172()
        ProceedSQL("4172.sql")
    End Sub
    Public Sub ToVersion4173()
        ProceedSQL("4173.sql")
    End Sub
    Public Sub ToVersion4175()
        ProceedSQL("4175.sql")
    End Sub

    Public Sub ToVersion4176()
        ProceedSQL("4176.sql")
    End Sub

    Public Sub ToVersion4178()
        ProceedSQL("4178.sql")
    End Sub

    Public Sub ToVersion4179()
        ProceedSQL("4179.sql")
    End Sub
    Public Sub ToVersion4180()
        ProceedSQL("4180.sql")
    End Sub

    Public Sub ToVersion4181()
        ProceedSQL("4181.sql")
    End Sub

    Public Sub ToVersion4185()
        ProceedSQL("4185.sql")

    End Sub
    Public Sub ToVersion4186()
        ProceedSQL("4186.sql")
    End Sub
    Public Sub ToVersion4187()
        ProceedSQL("4187.sql")
    End Sub


    Public Sub ToVersion4188()
        ProceedSQL("4188.sql")
    End Sub
    Public Sub ToVersion4189()
        ProceedSQL("4189.sql")
    End Sub

    Public Sub ToVersion4190()
        ProceedSQL("4190.sql")
    End Sub
    Public Sub ToVersion4191()
        ProceedSQL("4191.sql")
    End Sub
    Public Sub ToVersion4192()
        ProceedSQL("4192.sql")
    End Sub
    Public Sub ToVersion4193()
        ProceedSQL("4193.sql")
    End Sub
    Public Sub ToVersion4194()
        ProceedSQL("4194.sql")
    End Sub
    Public Sub ToVersion4195()
        ProceedSQL("4195.sql")
    End Sub

    Public Sub ToVersion4197()
        ProceedSQL("4197.sql")
    End Sub

    Public Sub ToVersion4198()
        ProceedSQL("4198.sql")
    End Sub
    Public Sub ToVersion4200()
        ProceedSQL("4200.sql")
    End Sub
    Public Sub ToVersion4202()
        ProceedSQL("4202.sql")
    End Sub
    Public Sub ToVersion4203()
        ProceedSQL("4203.sql")
    End Sub
    Public Sub ToVersion4204()
        ProceedSQL("4204.sql")
    End Sub

    Public Sub ToVersion4205()
        ProceedSQL("4205.sql")

    End Sub
    Public Sub ToVersion4207()
        ProceedSQL("4207.sql")
    End Sub

    Public Sub ToVersion4208()
        ProceedSQL("4208.sql")
    End Sub
    Public Sub ToVersion4209()
        ProceedSQL("4209.sql")
    End Sub
    Public Sub ToVersion4212()
        ProceedSQL("4212.sql")
    End Sub
    Public Sub ToVersion4213()
        ProceedSQL("4213.sql")
    End Sub
    Public Sub ToVersion4215()
        ProceedSQL("4215.sql")

    End Sub
    Public Sub ToVersion4216()
        ProceedSQL("4216.sql")
    End Sub
    Public Sub ToVersion4221()
        ProceedSQL("4221.sql")
    End Sub
    Public Sub ToVersion4222()
        ProceedSQL("4222.sql")
    End Sub
    ''' <summary>
    ''' After its script, this step fills the birth date of each KNIHADP row from the personal
    ''' identification number stored in that row.
    ''' </summary>
    Public Sub ToVersion4223()
        ProceedSQL("4223.sql")

        ' Vyplní rodná čísla z rodného čísla v KH tabulce KNIHADP 
        Try
            Dim ctx As DDataContext = GetContext(False)
            Dim d As KNIHADP
            Dim pomRC As String
            For Each d In ctx.KNIHADPS
                Dim DatumNarozeni As Date?
                pomRC = d.RC
                ' pomRC is written back to RC after the call, so any change the helper makes to
                ' the string it was given ends up in the row. Rows whose number yields no date
                ' keep their current NAROZENDNE.
                DatumNarozeni = DatumZRodnehoCislaBezMezer(pomRC)
                d.RC = pomRC
                If DatumNarozeni IsNot Nothing Then
                    d.NAROZENDNE = DatumNarozeni
                End If
            Next
            ' All rows are saved by one SubmitChanges at the end. An exception anywhere before it
            ' leaves every row unsaved, and the catch hides the exception.
            ctx.SubmitChanges()
            ctx = Nothing
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Moves the left-hand receipt label choice from the local tisknoutpredal setting into the
    ''' database configuration, using the load, modify, save pattern.
    ''' </summary>
    Public Sub ToVersion4226()
        ProceedSQL("4226.sql")

        Dim kp As clsKonfigurace = Nothing

        Dim mydc As DDataContext = GetContext(False)
        ' Values 0 to 4 map to an empty label, Předal:, Zhotovil:, Vyhotovil: and Vypracoval:. Any
        ' other value leaves the loaded left text unchanged. The right-hand text is set to Přijal:
        ' in every case.
        kp = LoadDBConfig(mydc)
        ' pokud tisk na stvrzenkach nechceme (mám to zmáčklé) tka ho odstraním
        If My.Settings.tisknoutpredal = 0 Then
            kp.StvrzenkaTextVlevo = ""
        ElseIf My.Settings.tisknoutpredal = 1 Then
            kp.StvrzenkaTextVlevo = "Předal:"
        ElseIf My.Settings.tisknoutpredal = 2 Then
            kp.StvrzenkaTextVlevo = "Zhotovil:"
        ElseIf My.Settings.tisknoutpredal = 3 Then
            kp.StvrzenkaTextVlevo = "Vyhotovil:"
        ElseIf My.Settings.tisknoutpredal = 4 Then
            kp.StvrzenkaTextVlevo = "Vypracoval:"

        End If
        kp.StvrzenkaTextVpravo = "Přijal:"

        SaveDBConfig(mydc, kp)

    End Sub


    ''' <summary>
    ''' Sets fixed labels for the two signature areas on invoices in the database configuration,
    ''' then saves it.
    ''' </summary>
    Public Sub ToVersion4227()
        ProceedSQL("4227.sql")

        Dim kp As clsKonfigurace = Nothing
        Dim mydc As DDataContext = GetContext(False)
        kp = LoadDBConfig(mydc)
        kp.FakturaTextVlevo = "Vystavil:"
        kp.FakturaTextVpravo = "Razítko:"


        SaveDBConfig(mydc, kp)

    End Sub

    ''' <summary>
    ''' Clears the payment-slip message and purpose texts in the database configuration, then saves
    ''' it.
    ''' </summary>
    Public Sub ToVersion4229()
        ProceedSQL("4229.sql")

        Dim kp As clsKonfigurace = Nothing
        Dim mydc As DDataContext = GetContext(False)
        kp = LoadDBConfig(mydc)
        kp.SlozenkaZpravaProPrijemce = ""
        kp.SlozenkaUcelPlatby = ""

        SaveDBConfig(mydc, kp)

    End Sub
    Public Sub ToVersion4230()
        ProceedSQL("4230.sql")

    End Sub
    Public Sub ToVersion4231()
        ProceedSQL("4231.sql")

    End Sub
    Public Sub ToVersion4232()
        ProceedSQL("4232.sql")

    End Sub
    Public Sub ToVersion4233()
        ProceedSQL("4233.sql")

    End Sub
    Public Sub ToVersion4235()
        ProceedSQL("4235.sql")

    End Sub
    Public Sub ToVersion4236()
        ProceedSQL("4236.sql")

    End Sub
    Public Sub ToVersion4238()
        ProceedSQL("4238.sql")

    End Sub
    Public Sub ToVersion4239()
        ProceedSQL("4239.sql")

    End Sub
    Public Sub ToVersion4240()
        ProceedSQL("4240.sql")

    End Sub
    Public Sub ToVersion4241()
        ProceedSQL("4241.sql")

    End Sub
    Public Sub ToVersion4242()
        ProceedSQL("4242.sql")

    End Sub
    Public Sub ToVersion4243()
        ProceedSQL("4243.sql")

    End Sub
    Public Sub ToVersion4244()
        ProceedSQL("4244.sql")

    End Sub
    Public Sub ToVersion4245()
        ProceedSQL("4245.sql")

    End Sub
    Public Sub ToVersion4246()
        ProceedSQL("4246.sql")

    End Sub
    Public Sub ToVersion4247()
        ProceedSQL("4247.sql")

    End Sub
    Public Sub ToVersion4249()
        ProceedSQL("4249.sql")

    End Sub

    Public Sub ToVersion4250()
        ProceedSQL("4250.sql")

    End Sub
    Public Sub ToVersion4251()
        ProceedSQL("4251.sql")

    End Sub

    Public Sub ToVersion4252()
        ProceedSQL("4252.sql")

    End Sub
    Public Sub ToVersion4253()
        ProceedSQL("4253.sql")

    End Sub


    Public Sub ToVersion4254()
        ProceedSQL("4254.sql")

    End Sub

    Public Sub ToVersion4255()
        ProceedSQL("4255.sql")

    End Sub

    Public Sub ToVersion4256()
        ProceedSQL("4256.sql")

    End Sub
    Public Sub ToVersion4257()
        ProceedSQL("4257.sql")

    End Sub

    Public Sub ToVersion4258()
        ProceedSQL("4258.sql")

    End Sub

    Public Sub ToVersion4259()
        ProceedSQL("4259.sql")

    End Sub

    Public Sub ToVersion4260()
        ProceedSQL("4260.sql")

    End Sub
    Public Sub ToVersion4261()
        ProceedSQL("4261.sql")

    End Sub
    Public Sub ToVersion4262()
        ProceedSQL("4262.sql")

    End Sub

    Public Sub ToVersion4263()
        ProceedSQL("4263.sql")

    End Sub
    Public Sub ToVersion4264()
        ProceedSQL("4264.sql")

    End Sub
    Public Sub ToVersion4265()
        ProceedSQL("4265.sql")

    End Sub
    Public Sub ToVersion4266()
        ProceedSQL("4266.sql")

    End Sub
    Public Sub ToVersion4267()
        ProceedSQL("4267.sql")

    End Sub

    Public Sub ToVersion4268()
        ProceedSQL("4268.sql")

    End Sub
    Public Sub ToVersion4269()
        ProceedSQL("4269.sql")

    End Sub

    Public Sub ToVersion4270()
        ProceedSQL("4270.sql")

    End Sub

    Public Sub ToVersion4271()
        ProceedSQL("4271.sql")

    End Sub
    Public Sub ToVersion4272()
        ProceedSQL("4272.sql")

    End Sub

    Public Sub ToVersion4273()
        ProceedSQL("4273.sql")

    End Sub
    Public Sub ToVersion4274()
        ProceedSQL("4274.sql")

    End Sub
    Public Sub ToVersion4275()
        ProceedSQL("4275.sql")

    End Sub

    Public Sub ToVersion4276()
        ProceedSQL("4276.sql")

    End Sub


    Public Sub ToVersion4277()
        ProceedSQL("4277.sql")

    End Sub
    Public Sub ToVersion4278()
        ProceedSQL("4278.sql")

    End Sub
    Public Sub ToVersion4279()
        ProceedSQL("4279.sql")

    End Sub
    Public Sub ToVersion4280()
        ProceedSQL("4280.sql")

    End Sub

    Public Sub ToVersion4281()
        ProceedSQL("4281.sql")

    End Sub
    Public Sub ToVersion4282()
        ProceedSQL("4282.sql")

    End Sub
    Public Sub ToVersion4283()
        ProceedSQL("4283.sql")

    End Sub
    Public Sub ToVersion4284()
        ProceedSQL("4284.sql")

    End Sub
    Public Sub ToVersion4285()
        ProceedSQL("4285.sql")

    End Sub

    Public Sub ToVersion4286()
        ProceedSQL("4286.sql")

    End Sub
    Public Sub ToVersion4287()
        ProceedSQL("4287.sql")

    End Sub
    Public Sub ToVersion4288()
        ProceedSQL("4288.sql")

    End Sub
    Public Sub ToVersion4289()
        ProceedSQL("4289.sql")
    End Sub
    Public Sub ToVersion4290()
        ProceedSQL("4290.sql")
    End Sub
    Public Sub ToVersion4291()
        ProceedSQL("4291.sql")
    End Sub
    Public Sub ToVersion4292()
        ProceedSQL("4292.sql")
    End Sub
    ''' <summary>
    ''' Copies the provider's name, address, identification numbers and bank fields from local user
    ''' settings into the database configuration, so these values are stored in the database.
    ''' </summary>
    Public Sub ToVersion4294()
        ProceedSQL("4294.sql")

        Dim mydc As DDataContext = GetContext(False)

        Dim myKP As clsKonfigurace = LoadDBConfig(GetContext(False))
        myKP.fnazev = My.Settings.fnazev
        myKP.fjmeno = My.Settings.fjmeno
        myKP.fprijmeni = My.Settings.fprijmeni

        myKP.fulice = My.Settings.fulice
        myKP.fpsc = My.Settings.fpsc
        myKP.fmesto = My.Settings.fmesto

        myKP.fico = My.Settings.fico
        myKP.fdic = My.Settings.fdic

        myKP.fbanka = My.Settings.fbanka
        myKP.fucet = My.Settings.fucet
        myKP.fks = My.Settings.fks

        SaveDBConfig(mydc, myKP)

    End Sub
    Public Sub ToVersion4295()
        ProceedSQL("4295.sql")

    End Sub
    Public Sub ToVersion4296()
        ProceedSQL("4296.sql")

    End Sub
    Public Sub ToVersion4297()
        ProceedSQL("4297.sql")

    End Sub
    Public Sub ToVersion4298()
        ProceedSQL("4298.sql")
    End Sub
    Public Sub ToVersion4299()
        ProceedSQL("4299.sql")

    End Sub
    Public Sub ToVersion4300()
        ProceedSQL("4300.sql")
    End Sub
    ''' <summary>
    ''' Moves the receipt heading and address from local settings into the database configuration,
    ''' copying only non-empty values. When both settings are empty, nothing is loaded or saved, and
    ''' the values already in the database stay as they are.
    ''' </summary>
    Public Sub ToVersion4301()

        ProceedSQL("4301.sql")

        If My.Settings.nadpisstvrzenky <> "" Or My.Settings.stvrzenka <> "" Then
            Dim ctx = GetContext(False)
            Dim myCfg = LoadDBConfig(GetContext(False))
            If My.Settings.nadpisstvrzenky <> "" Then
                myCfg.StvrzenkaNadpis = My.Settings.nadpisstvrzenky
            End If
            If My.Settings.stvrzenka <> "" Then
                myCfg.StvrzenkaAdresa = My.Settings.stvrzenka
            End If
            SaveDBConfig(ctx, myCfg)
        End If

    End Sub



    Public Sub ToVersion4302()
        ProceedSQL("4302.sql")
    End Sub

    Public Sub ToVersion4303()
        ProceedSQL("4303.sql")
    End Sub

    ''' <summary>
    ''' Builds each of the three receipt reports once and calls VytvorCustomizedConfig on it. The
    ''' constructor arguments use the Platba_Klasicky agenda, the current time and zero. Any
    ''' exception is swallowed, so a failure in one report also skips the reports after it.
    ''' </summary>
    Public Sub ToVersion5007()
        ' Pro novou verzi přesunu complex šablony do konfigurace
        Try
            ' Tim dojde k vygenerováni šablon
            Dim myContext As DDataContext = GetContext(False)
            Dim cfg As clsKonfigurace = LoadDBConfig(GetContext(False))
            Dim rptStvrzenky1 As New rptStvrzenky1(TypAgendy.Platba_Klasicky, Now(), Now(), 0, Now, False, False)
            rptStvrzenky1.VytvorCustomizedConfig()
            Dim rptStvrzenky2 As New rptStvrzenky2(TypAgendy.Platba_Klasicky, Now(), Now(), 0, Now, False, False)
            rptStvrzenky2.VytvorCustomizedConfig()
            Dim rptStvrzenky3 As New rptStvrzenky3(TypAgendy.Platba_Klasicky, Now(), Now(), 0, Now, False, False)
            rptStvrzenky3.VytvorCustomizedConfig()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Does the same for the billing report and the two invoice reports: each is built with the
    ''' current time and VytvorCustomizedConfig is called on it. An exception stops the remaining
    ''' reports and is ignored.
    ''' </summary>
    Public Sub ToVersion5008()
        ' Pro novou verzi přesunu complex šablony do konfigurace
        Try
            ' Tim dojde k vygenerováni šablon
            Dim myContext As DDataContext = GetContext(False)
            Dim cfg As clsKonfigurace = LoadDBConfig(GetContext(False))
            Dim rptVyuctovani1 As New rptVyuctovani(Now, Now)
            rptVyuctovani1.VytvorCustomizedConfig()
            Dim rptFaktura As New rptFaktura(Now(), Now(), 0, True)
            rptFaktura.VytvorCustomizedConfig()
            Dim rptFaktura2 As New rptFaktura2(Now(), Now(), 0, True)
            rptFaktura2.VytvorCustomizedConfig()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Copies the rounding setting ctecky_zaokrouhleni from local user settings into the database
    ''' configuration. This step has no Try block, so an exception travels back through ToVersion5
    ''' into the startup upgrade loop.
    ''' </summary>
    Public Sub Toversion5022()
        Dim DC As DDataContext = GetContext(False)
        Dim cfg As clsKonfigurace = LoadDBConfig(DC)
        cfg.ctecky_zaokrouhleni = My.Settings.ctecky_zaokrouhleni
        SaveDBConfig(DC, cfg)

    End Sub


    ''' <summary>
    ''' Passes the invoice prefix and the variable symbol from the database configuration to the
    ''' SpRadaSetVS procedure. CInt requires PrefixFaktury to convert to an integer. If that
    ''' conversion or the call fails, the message is shown only in DEBUG builds and is otherwise
    ''' ignored.
    ''' </summary>
    Public Sub ToVersion5085()
        ' Standardizuje VS podle toho, co se má vušbec a do konfigurace 4 ji nastaví
        Dim stopky = New System.Diagnostics.Stopwatch()
        stopky.Start()
        Try
            Dim ctx = GetContext(False)
            Dim cfg As clsKonfigurace = LoadDBConfig(ctx)
            ctx.SpRadaSetVS(CInt(cfg.PrefixFaktury), cfg.VsFaktury)
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try
        stopky.Stop()
    End Sub

    ''' <summary>
    ''' Copies the user's old My.Settings values into the clsKonfiguraceUser object once, then saves
    ''' that object. The zmigrovano flag prevents repeats: after it has been set and saved, later
    ''' calls return at once.
    ''' </summary>
    Public Sub UpgradeSettingsFromMysettingsToXML(ByVal myKonfiguraceUzivatel As clsKonfiguraceUser)
        Try
            If myKonfiguraceUzivatel.zmigrovano = True Then
                Return
            End If
            With My.Settings
                myKonfiguraceUzivatel.adresa1slozenka = .adresa1slozenka
                myKonfiguraceUzivatel.adresa2slozenka = .adresa2slozenka
                myKonfiguraceUzivatel.adresa3slozenka = .adresa3slozenka
                myKonfiguraceUzivatel.adresamajitele1 = .adresamajitele1
                myKonfiguraceUzivatel.adresamajitele2 = .adresamajitele2
                myKonfiguraceUzivatel.ulicemajitele = .ulicemajitele
                myKonfiguraceUzivatel.ObecMajitele = .ObecMajitele
                myKonfiguraceUzivatel.PscMajitele = .PscMajitele
                myKonfiguraceUzivatel.aleft = .aleft
                myKonfiguraceUzivatel.atop = .atop
                myKonfiguraceUzivatel.atopalonz = .atopalonz
                myKonfiguraceUzivatel.atrkod = .atrkod
                myKonfiguraceUzivatel.cestaksablonam = .cestaksablonam
                ' CChar keeps only the first character of the stored contract number. The month
                ' fields are converted to Integer and the due-days field to Double. A conversion
                ' that fails throws and ends the migration in the catch.
                myKonfiguraceUzivatel.CisloSmlouvy = CChar(.CisloSmlouvy)
                myKonfiguraceUzivatel.cmbMesic = CInt(.cmbMesic)
                myKonfiguraceUzivatel.cmbMesicDo = CInt(.cmbMesicDo)
                myKonfiguraceUzivatel.cmbMesicOd = CInt(.cmbMesicOd)
                myKonfiguraceUzivatel.cmbPokladnaRazeni = .cmbPokladnaRazeni
                myKonfiguraceUzivatel.csss = .csss
                myKonfiguraceUzivatel.csssslozenka = .csssslozenka
                myKonfiguraceUzivatel.cstyp = .cstyp
                myKonfiguraceUzivatel.cstypslozenka = .cstypslozenka
                myKonfiguraceUzivatel.csusess = .csusess
                myKonfiguraceUzivatel.csusessslozenka = .csusessslozenka
                myKonfiguraceUzivatel.csvs = .csvs
                myKonfiguraceUzivatel.csvsslozenka = .csvsslozenka
                myKonfiguraceUzivatel.frmObdobiLibDatumOd = .frmObdobiLibDatumOd
                myKonfiguraceUzivatel.frmPeceDetail_Focus = .frmPeceDetail_Focus
                myKonfiguraceUzivatel.fsplatnost = CDbl(.fsplatnost)
                myKonfiguraceUzivatel.jideldatum = .jideldatum
                myKonfiguraceUzivatel.kancelarskyBalikOOO = .kancelarskyBalikOOO
                myKonfiguraceUzivatel.kodbanky = .kodbanky
                myKonfiguraceUzivatel.ks = .ks
                myKonfiguraceUzivatel.LastUpdateCheck = .LastUpdateCheck
                myKonfiguraceUzivatel.MoznostiTab = .MoznostiTab
                myKonfiguraceUzivatel.narozeniny = .narozeniny
                myKonfiguraceUzivatel.nazevasidlobanky = .nazevasidlobanky
                myKonfiguraceUzivatel.NazevSouboru = .NazevSouboru
                myKonfiguraceUzivatel.ne = .ne
                myKonfiguraceUzivatel.nevyuzivajici = .nevyuzivajici
                myKonfiguraceUzivatel.oblibenesestavy = .oblibenesestavy
                myKonfiguraceUzivatel.ooaskfortemplate = CType(.ooaskfortemplate, clsKonfiguraceUser.AskForTemplateEnum)
                myKonfiguraceUzivatel.podporalogin = .podporalogin
                myKonfiguraceUzivatel.pokladna_Castka = .pokladna_Castka
                myKonfiguraceUzivatel.pokladna_Datum = .pokladna_Datum
                myKonfiguraceUzivatel.pokladna_Obdobi = .pokladna_Obdobi
                myKonfiguraceUzivatel.pokladna_Sloupec = .pokladna_Sloupec
                myKonfiguraceUzivatel.poznamkaktrase = .poznamkaktrase
                myKonfiguraceUzivatel.prne = .prne
                myKonfiguraceUzivatel.prvs = .prvs
                myKonfiguraceUzivatel.PscMajitele = .PscMajitele
                myKonfiguraceUzivatel.typ = .typ
                myKonfiguraceUzivatel.ucet1 = .ucet1
                myKonfiguraceUzivatel.ucet2 = .ucet2
                myKonfiguraceUzivatel.ucetslozenka = .ucetslozenka
                myKonfiguraceUzivatel.ulicemajitele = .ulicemajitele
                myKonfiguraceUzivatel.verze4 = .verze4
                myKonfiguraceUzivatel.vs = .vs
                myKonfiguraceUzivatel.ZpusobDistribuce = .ZpusobDistribuce
                myKonfiguraceUzivatel.zvolenasestava = .zvolenasestava

                ' The flag is set only after every copy has succeeded, just before Save. An
                ' exception earlier leaves the flag unset, so the whole migration is attempted
                ' again on the next call.
                myKonfiguraceUzivatel.zmigrovano = True
                myKonfiguraceUzivatel.Save()
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies settings from the previously installed version only while callUpgrade is True, then
    ''' clears that flag so later calls in the same run skip the copy.
    ''' </summary>
    Public Sub Upgradesettings()
        If My.Settings.callUpgrade Then
            My.Settings.Upgrade()
            My.Settings.callUpgrade = False
        End If
    End Sub

    ''' <summary>
    ''' Runs at startup. It brings the database up to this program's version, migrates user
    ''' settings, points the help provider at the help file, and hands the user configuration to
    ''' HandleNovinky.
    ''' </summary>
    Sub PovysVerziDatabaze()
        Dim DC As DDataContext = GetContext(True)
        Dim myConfig As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton
        Dim verzeDB As Short?
        Dim DalsiUpgrade As Short
        verzeDB = Nothing
        ' Takes the highest Verze in VersionTracking4s. An empty table gives Nothing, which is
        ' then treated as 5099.
        verzeDB = (From ver In DC.VersionTracking4s Order By ver.Verze Descending Select ver.Verze).Take(1).SingleOrDefault
        If verzeDB Is Nothing Then
            verzeDB = 5099
        End If
        ' Worked example: for program version 5.85 this value is 5085. With the database at 5083,
        ' the loop below runs ToVersion5 for 5084 and then for 5085, and stops when the two
        ' numbers are equal.
        DalsiUpgrade = Verze1000()
        'Kontrola verze databáze
        If verzeDB > DalsiUpgrade And Not IsIDE() Then
            ' A database newer than the program is reported, and the routine ends here. The
            ' settings migration, the help path and HandleNovinky are then all skipped. In DEBUG
            ' builds the check is bypassed, and the loop simply runs no steps.
            InformacniHlaseni("V síti existuje nejméně jeden počítač, na němž je provozována NOVĚJŠÍ verze programu než je tato. Měli byste program zaktualizovat.")
            Exit Sub
        End If
        ' Each pass advances one version. Numbers below 5000 are counted through but run nothing,
        ' so the ToVersion4xxx routines are never reached from this loop.
        Do Until verzeDB >= DalsiUpgrade
            verzeDB += 1
            'proved upgrade
            If verzeDB >= 5000 Then
                ToVersion5(verzeDB, DC)
            End If
        Loop

        ' Program versions before 5027 use the My.Settings upgrade. From 5027 on, the one-time XML
        ' migration runs instead, on every start until its flag has been saved.
        If DalsiUpgrade < 5027 Then
            Call Upgradesettings()
        Else
            Call UpgradeSettingsFromMysettingsToXML(myConfig)
        End If

        Dim nap As String
        nap = My.Application.Info.DirectoryPath
        ' Removes every \bin from the application folder path, ignoring case, and appends
        ' \chm\ps.chm. For example, X:\PS\bin becomes X:\PS\chm\ps.chm.
        nap = Replace(nap, "\bin", "", 1, , vbTextCompare) + "\chm\ps.chm"
        frmStart.HelpProvider1.HelpNamespace = nap
        HandleNovinky(myConfig)
    End Sub


    ''' <summary>
    ''' Encodes the assembly version as 1000 times Major plus Minor, so 5.85 gives 5085. CShort
    ''' throws an overflow once the sum exceeds 32767, so the version must stay within that range.
    ''' </summary>
    Function Verze1000() As Short
        Verze1000 = CShort(1000 * My.Application.Info.Version.Major + My.Application.Info.Version.Minor)
    End Function

    ''' <summary>
    ''' Passes the same encoded version number that the upgrade loop uses to Napoveda.
    ''' </summary>
    Public Sub UkazNovinky()
        Napoveda(Verze1000)
    End Sub

    ''' <summary>
    ''' Performs one version step. It runs the SQL resource for that version if one exists. Then,
    ''' outside DEBUG builds, it records the version and runs any code-based work tied to that
    ''' version.
    ''' </summary>
    Public Sub ToVersion5(ByRef Version As Short, ByVal myContext As DDataContext)

        'verze_specificke_musime upgradovat
        Dim ResourceManager = My.Resources.ResourceManager
        Dim sqlUpgrade As String = Nothing
        Try
            ' For version 5084 the resource name is upgrade5084. A missing resource returns
            ' Nothing, so ToString throws and the catch leaves sqlUpgrade as Nothing, which skips
            ' the SQL part.
            sqlUpgrade = ResourceManager.GetObject(String.Format("upgrade{0}", Version)).ToString
        Catch ex As Exception
        End Try


        If sqlUpgrade IsNot Nothing Then
            ' Uses the same batch split as ProceedSQL: GO with whitespace on both sides, in any
            ' case. The batches run in order on the caller's context.
            Dim parts As String() = Regex.Split(sqlUpgrade, "\sGO\s", RegexOptions.IgnoreCase)
            For Each s As String In parts
                ExecuteActionCommand(myContext, s, True)
            Next
        End If

        'And signal the upgrade
        If Not IsIDE() Then

            Try

                ' The version is recorded through spSetDBVersion4 on a separate context from
                ' GetAnotherContext. A failure here is ignored, and the code-based work below
                ' still runs. In DEBUG builds none of this block runs, so this code neither
                ' records the step nor performs its code-based work.
                ExecuteActionCommand(GetAnotherContext, String.Format("exec spSetDBVersion4 {0}", Version), True)
            Catch ex As Exception
            End Try

            ' Only versions 5007, 5008, 5022 and 5085 have code-based work. It runs after the
            ' version has been recorded, so a failure in that work does not remove the record.
            Select Case Version
                Case 5007
                    ToVersion5007()
                Case 5008
                    ToVersion5008()
                Case 5022
                    Toversion5022()
                Case 5085
                    ToVersion5085()
            End Select
        End If

    End Sub

End Module
