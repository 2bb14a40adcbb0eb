' Edits one KONTAKT record of a client in a bound form with GDPR actions. Setting ID loads or
' creates the entity in a fresh context, and Load binds the combos, the address editor and the
' GDPR panel to it through bsData. Before saving, prepareToSave makes sure the client ends up with
' at most one default contact. Each GDPR action saves first, runs on a separate context, then
' reloads the entity and rebinds the form.
Option Strict Off
Option Explicit On
Imports DevExpress.XtraEditors

Friend Class frmKontakt
    Inherits frmBasicEdit
    Implements IEditForm

    ''' <summary>
    ''' The entity bound to bsData; the GDPR handlers replace it after each action.
    ''' </summary>
    Private tatoEntita As KONTAKT
    ''' <summary>
    ''' Client ID supplied by the caller; used only when the contact has no client yet.
    ''' </summary>
    Public Klient As Integer

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                ID = 0
            Else
                ID = tatoEntita.ID
            End If
        End Get
        Set(value As Integer)
            ' A new context is created on every assignment, so ID must be set before Load, which
            ' reads tatoEntita.
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New KONTAKT
            Else
                tatoEntita = FindByID(Of KONTAKT)(value, myContext)
                ' Remembers whether the stored record was already the default; a new contact
                ' leaves it False.
                isDefault = tatoEntita.JEVYCHOZI
            End If
        End Set
    End Property

    Public Property isDefault As Boolean

    Private Sub frmKontakt_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'naplnim comba
        Call PripojCombo(cmbTypKontaktu, VsechnyTypykontaktu, "ID", "NAZEV", bsData, "TYPKONTAKTU")
        Call PripojCombo(cmbVztah, VsechnyVztahy, "ID", "NAZEV", bsData, "VZTAH")

        ' The default map point is computed from the entity's current address, before bsData gets
        ' its data source.
        Dim gps = clsAdresyValidaceBase.VratVychoziBod(myContext, tatoEntita.MESTO, tatoEntita.ULICE, tatoEntita.PSC)
        adrAdresa.BindAll(bsData, "MESTO", "ULICE", "PSC", "ADRESA_VALID", Nothing, Nothing, gps)
        bsData.DataSource = tatoEntita

        NastavMaxLength(Me)

        'GDPR
        GdprPanel.Bind(bsData, "ANONYM_TEXT", "NOT_ANONYM", "PSEUDO")

        AddHandler tatoEntita.PropertyChanged, AddressOf _tentoKontakt_PropertyChanged

    End Sub

    Private Sub frmKontakt_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Links a new contact to the caller's client once the form is visible; a contact that
        ' already has a client is left alone.
        If tatoEntita.KLIENTKLIENT Is Nothing And Klient > 0 Then
            tatoEntita.KLIENTKLIENT = FindByID(Of KLIENT)(Klient, myContext)
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        ' Pushes pending control values into the entity so the checks below read the edited flag.
        bsData.EndEdit()
        'ošetrit aby nebyli 2 kontakty výchozí

        Dim sqlcommand As String = "SELECT COUNT(*) FROM KONTAKT WHERE KLIENT={0} AND JEVYCHOZI=1 AND ID<>{1}"
        ' Counts the client's other default contacts, excluding this one by ID.
        Dim pocet = myContext.ExecuteQuery(Of Integer)(sqlcommand, tatoEntita.KLIENT, tatoEntita.ID).First
        ' Example: contact 5 is the default and contact 7 was loaded as non-default; ticking its
        ' flag gives pocet=1, so the user is asked. If contact 7 was already the default, nothing
        ' is asked.
        If pocet > 0 And tatoEntita.JEVYCHOZI And Not isDefault Then 'nastavujeme priznak defaultu u ulozeneho zaznamu
            If DotazovaciHlaseni("Klient již má v kontaktech výchozí kontakt. Má se výchozí kontakt přepsat?") = MsgBoxResult.Yes Then ' vsechny kont. nast. na 0
                ' This runs at once, before the save, and clears the flag on every other contact of
                ' the client; this contact keeps JEVYCHOZI set.
                sqlcommand = "UPDATE KONTAKT SET JEVYCHOZI=0 WHERE KLIENT={0} AND ID<>{1}"
                myContext.ExecuteCommand(sqlcommand, tatoEntita.KLIENT, tatoEntita.ID)
            Else
                tatoEntita.JEVYCHOZI = False 'zlob zacal priznak resetujeme
            End If
        End If
        Return True
    End Function

    Private Sub _tentoKontakt_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs)
    End Sub

    Private Sub cmdEmail_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEmail.Click
        If txtEmail.Text <> "" Then
            ' Opens the system mail handler with the address in angle brackets; an empty box does
            ' nothing.
            Process.Start("mailto:<" & txtEmail.Text & ">")
        End If
    End Sub

    ''' <summary>
    ''' Created on first use and reused by all GDPR actions.
    ''' </summary>
    Private gdpr As clsGDPR

    Private Sub Save()
        Me.Validate()
        bsData.EndEdit()
        SaveToDB(myContext, True, False)
    End Sub
    Private Sub Anonymizovat() Handles GdprPanel.Anonymizovat
        Save()
        ' The GDPR work runs on its own context against a copy loaded after the save.
        Dim tmpContext = GetContext(True)
        Dim tentoKontakt = FindByID(Of KONTAKT)(tatoEntita.ID, tmpContext)
        If gdpr Is Nothing Then gdpr = New clsGDPR
        gdpr.ZacniAnonymizovatEntitu(tentoKontakt, tmpContext)

        ' Replaces the context and entity so the form shows the values the GDPR action wrote.
        myContext = GetContext(True)
        tatoEntita = FindByID(Of KONTAKT)(tatoEntita.ID, myContext)
        bsData.DataSource = tatoEntita
        bsData.ResetBindings(False)
    End Sub

    Private Sub Pseudomizovat() Handles GdprPanel.Pseudomizovat
        Save()
        Dim tmpContext = GetContext(True)
        Dim tentoKontakt = FindByID(Of KONTAKT)(tatoEntita.ID, tmpContext)
        If gdpr Is Nothing Then gdpr = New clsGDPR
        gdpr.ZacniPseudomizovatEntitu(tentoKontakt, tmpContext)
        myContext = GetContext(True)
        tatoEntita = FindByID(Of KONTAKT)(tatoEntita.ID, myContext)
        bsData.DataSource = tatoEntita
        bsData.ResetBindings(False)

    End Sub

    Private Sub Deanonymizovat() Handles GdprPanel.Deanonymizovat
        Save()
        Dim tmpContext = GetContext(True)
        Dim tentoKontakt = FindByID(Of KONTAKT)(tatoEntita.ID, tmpContext)
        If gdpr Is Nothing Then gdpr = New clsGDPR
        gdpr.ZacniDeanonymizovatEntitu(tentoKontakt, tmpContext)
        myContext = GetContext(True)
        tatoEntita = FindByID(Of KONTAKT)(tatoEntita.ID, myContext)
        bsData.DataSource = tatoEntita
        bsData.ResetBindings(False)
    End Sub

    Private Sub ZobrazitOsobniData() Handles GdprPanel.ZobrazitOsobniData
        If gdpr Is Nothing Then gdpr = New clsGDPR
        ' Unlike the other GDPR actions, this one does not save first and works on the bound
        ' entity.
        gdpr.ZobrazOsobniData(tatoEntita)
    End Sub

    Private Sub lnkHistorieZaznamy_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        tatoEntita.ZobrazHistoriiZaznamu()
    End Sub

    Private Sub frmHelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Call Napoveda("")
    End Sub


End Class
