' Collects a server, an authentication mode, a user name and a password, plus an optional database
' picked from a databases.xml list beside the executable, then passes them to ZkusSePripojit and
' keeps its result in Ok. Load fills the fields from a command-line server argument or from
' registry values. Shown then fills the database combo from the XML, preselects the entry named by
' the root's posledni attribute and hands the list to frmStart.SeznamDatabazi. On confirm the
' chosen database is written back as that attribute, so the next start preselects it, and server,
' auth flag and user go to the registry.
Imports Microsoft.Win32
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Xml

Partial Friend Class frmLogon
    Inherits System.Windows.Forms.Form
    Dim conMenu As ContextMenuStrip = New ContextMenuStrip
    ''' <summary>
    ''' MethodChanged changes the boxes and GlobalTrusted only while this flag is False; it starts
    ''' as True.
    ''' </summary>
    Dim IsInitializing As Boolean = True

    ''' <summary>
    ''' Holds ZkusSePripojit's result after confirm; set to False on load and on cancel.
    ''' </summary>
    Public Ok As Boolean

    Private regServer As String
    ''' <summary>
    ''' Attribute on the /databases root that stores the key of the database chosen last.
    ''' </summary>
    Private Const AtributPosledniName As String = "posledni"
    Private UsedAuth As Boolean


    ''' <summary>
    ''' Caps Lock state from the previous and the current timer tick; comparing them makes the tick
    ''' react only to changes, so the beep plays once per switch-on.
    ''' </summary>
    Dim _tmrLastCapsLock, _tmrCurrentCapsLock As Boolean

    Private Sub cmdCancel_Click()
        Me.Close()
    End Sub

    Private Sub frmLogon_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Activated
        txtPassword.Focus()
    End Sub

    Private Sub frmLogon_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Load
        Me.Ok = False

        ' Only the first argument is checked, and every "server=" in it is removed, so
        ' "server=SRV1" gives "SRV1"; an argument without that text falls back to the registry.
        Dim args = My.Application.CommandLineArgs
        Dim ArgLogin As String = ""
        If (args.Count > 0) Then
            If args(0).Contains("server=") Then
                ArgLogin = args(0).Replace("server=", "")
            End If
        End If

        If String.IsNullOrEmpty(ArgLogin) Then
            ' "." is the default when no server is stored.
            regServer = LoadFromRegistry("UsedServer", ".")
        Else
            regServer = ArgLogin
        End If

        UsedAuth = LoadFromRegistry("UsedAuth", False)

        cmbServer.Text = regServer
        If UsedAuth Then
            optIntegrated.Checked = True
        Else
            optSQL.Checked = True
        End If

        ' Trim strips surrounding spaces from the stored name or the default.
        txtName.Text = Trim(LoadFromRegistry("UsedUser", "Pecovatelska sluzba"))


        lblVersion.Text = "Verze " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor.ToString("00") & "." & My.Application.Info.Version.Revision.ToString("00")
    End Sub

    Private Sub txtPassword_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtPassword.TextChanged
        ' Updated on every keystroke, so GlobalPassword matches the box even before confirm.
        GlobalPassword = txtPassword.Text
    End Sub

    Private Sub MethodChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSQL.CheckedChanged, optIntegrated.CheckedChanged
        If IsInitializing = False Then

            If optIntegrated.Checked Then
                'pokdu se pripojuji trusted, nemuzu v aplikaci nastavit login a heslo
                'proto to vymazu a zakazu
                'taky nastvim vlastnost GlobalTrusted
                txtName.Text = ""
                txtPassword.Text = ""
                txtName.Enabled = False
                txtPassword.Enabled = False
                ' Disabled boxes take the form colour so they look inactive.
                txtName.BackColor = Me.BackColor
                txtPassword.BackColor = Me.BackColor
                lblJmeno.Enabled = False
                lblHeslo.Enabled = False
            ElseIf optSQL.Checked Then
                txtName.Enabled = True
                txtPassword.Enabled = True
                txtName.BackColor = Color.White
                txtPassword.BackColor = Color.White
                lblJmeno.Enabled = True
                lblHeslo.Enabled = True
            End If

            ' Saved to the registry as UsedAuth when the user confirms.
            GlobalTrusted = optIntegrated.Checked
        End If

    End Sub

    Private Sub _cmdDo_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        Dim dbName As String = "psx"
        Dim dbDesc As String = "Pečovatelská služba"


        ' Shown empties GlobaldbName only when the XML list was loaded; without the file it is
        ' "psx", and the default name and description are used.
        If (GlobaldbName = "") Then
            If (cmbDatabaze.SelectedItem Is Nothing) Then
                dbName = "psx"
            Else
                Dim o = cmbDatabaze.SelectedItem
                ' With the dictionary binding the selected item is a KeyValuePair: Key is the
                ' nazev attribute and Value is popis.
                Dim kvp As KeyValuePair(Of String, String) = o
                dbName = kvp.Key
                dbDesc = kvp.Value

                Try
                    ' The root's posledni attribute is created if missing, else overwritten, and
                    ' the file is saved even when no root is found.
                    If FileExists(My.Application.Info.DirectoryPath & "\databases.xml") Then
                        Dim xmldoc As New XmlDocument()
                        Dim xmlnode As XmlNode
                        xmldoc.Load(My.Application.Info.DirectoryPath & "\databases.xml")
                        xmlnode = xmldoc.SelectSingleNode("/databases")
                        If Not xmlnode Is Nothing Then
                            If xmlnode.Attributes(AtributPosledniName) Is Nothing Then
                                Dim xa As XmlAttribute = xmldoc.CreateAttribute(AtributPosledniName)
                                xa.Value = kvp.Key
                                xmlnode.Attributes.Append(xa)
                            Else
                                'v nodu je uz posledni
                                xmlnode.Attributes(AtributPosledniName).Value = kvp.Key
                            End If
                        End If
                        xmldoc.Save(My.Application.Info.DirectoryPath & "\databases.xml")
                    End If
                Catch ex As Exception
                    ' A failure to update the file does not stop the login; its message shows only
                    ' when IsDEbug returns True.
                    If IsDEbug() Then
                        ChyboveHlaseni(ex.Message)
                    End If
                End Try
            End If
        End If


        ' The two calls differ only in the last flag; in integrated mode the name and password
        ' boxes were cleared by MethodChanged.
        If optIntegrated.Checked Then
            Ok = ZkusSePripojit(cmbServer.Text, dbName, dbDesc, txtName.Text, txtPassword.Text, True)
        Else
            Ok = ZkusSePripojit(cmbServer.Text, dbName, dbDesc, txtName.Text, txtPassword.Text, False)
        End If

        ' Settings are saved and DialogResult is OK whether or not the connection succeeded, so
        ' callers must read Ok.
        SaveToRegistry("UsedServer", cmbServer.Text)
        SaveToRegistry("UsedAuth", GlobalTrusted)
        SaveToRegistry("UsedUser", txtName.Text)

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub _cmdDo_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZrusit.Click
        Me.Ok = False
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub _cmdDo_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNapoveda.Click
        ' The menu is rebuilt on each click; disposing the old one releases its earlier items.
        If conMenu IsNot Nothing Then conMenu.Dispose()
        conMenu = New ContextMenuStrip()

        Dim Menuitem1 As New ToolStripMenuItem
        Dim Menuitem2 As New ToolStripMenuItem

        Menuitem1.Text = "Nápověda"
        Menuitem2.Text = "Vzdálená pomoc"

        conMenu.Items.Add(Menuitem1)
        conMenu.Items.Add(Menuitem2)
        AddHandler Menuitem1.Click, AddressOf menuitem1_Click
        ' Both items share one handler that branches on item text, so these texts must match its
        ' Case labels.
        AddHandler Menuitem2.Click, AddressOf menuitem1_Click
        conMenu.Show(cmdNapoveda, cmdNapoveda.Width, 0)

    End Sub

    Public Sub menuitem1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case DirectCast(sender, ToolStripMenuItem).Text
            Case "Nápověda"
                Napoveda("login")
            Case "Vzdálená pomoc"
                System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\podpora2024.exe")
        End Select
    End Sub

    Private Sub frmLogon_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If FileExists(My.Application.Info.DirectoryPath & "\databases.xml") Then
            Dim xmldoc As New XmlDocument()
            xmldoc.Load(My.Application.Info.DirectoryPath & "\databases.xml")

            Dim dict As New Dictionary(Of String, String)

            ' Each database element needs nazev and popis attributes; a repeated nazev makes
            ' Dictionary.Add throw, and this loop is outside the Try.
            For Each xnode As XmlNode In xmldoc.SelectNodes("/databases/database")
                dict.Add(xnode.Attributes("nazev").Value, xnode.Attributes("popis").Value)
            Next

            Dim bs As New BindingSource
            bs.DataSource = dict
            ' "value" and "key" name KeyValuePair properties, so the combo shows the description
            ' and SelectedValue is the database name.
            cmbDatabaze.DisplayMember = "value"
            cmbDatabaze.ValueMember = "key"
            cmbDatabaze.DataSource = bs
            cmbDatabaze.Visible = True
            lblDatabaze.Visible = True

            ' An empty GlobaldbName tells the confirm handler to read the combo.
            GlobaldbName = ""

            Try
                Dim xnode As XmlNode = xmldoc.SelectSingleNode("/databases")
                If (Not xnode Is Nothing) Then
                    If (Not xnode.Attributes(AtributPosledniName) Is Nothing) Then
                        Dim s As String = xnode.Attributes(AtributPosledniName).Value.ToString()
                        ' The saved key is applied only if it is still listed; otherwise the
                        ' binding's first item stays selected.
                        If (dict.ContainsKey(s)) Then
                            'vyber jen pokud klic existuje
                            cmbDatabaze.SelectedValue = s
                        End If
                    End If
                End If
            Catch ex As Exception
                If IsDEbug() Then
                    ChyboveHlaseni(ex.Message)
                End If
            End Try

            frmStart.SeznamDatabazi = dict
        Else
            ' Without the file a fixed default database is used, and the combo keeps its designer
            ' state.
            GlobaldbName = "psx"
            frmStart.SeznamDatabazi.Add("psx", "Pečovatelská služba")

        End If


    End Sub

    Private Sub tmrCapsLock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCapsLock.Tick
        _tmrCurrentCapsLock = My.Computer.Keyboard.CapsLock
        ' Acts only on a change, so an unchanged state on later ticks does nothing; since the last
        ' state starts False, Caps Lock already on triggers the warning on the first tick.
        If (_tmrCurrentCapsLock <> _tmrLastCapsLock) Then
            If (_tmrCurrentCapsLock = True) Then
                lblCapsLock.Text = "Máte zapnutý CapsLock!"
                txtPassword.BackColor = Color.Pink

                System.Media.SystemSounds.Beep.Play()

                _tmrLastCapsLock = True
            Else
                lblCapsLock.Text = ""
                ' Restores the normal password background after the pink warning.
                txtPassword.BackColor = SystemColors.Window
                _tmrLastCapsLock = False
            End If
        End If
    End Sub

End Class
