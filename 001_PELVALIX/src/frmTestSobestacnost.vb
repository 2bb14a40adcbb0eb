' Edits one self-sufficiency test record (TEST_KLIENT) of type ADL or IADL and the rating rows
' that belong to it. Setting ID loads or creates the entity and derives the test type. Load
' removes the other type's tab and binds the entity. Shown builds one row per activity, made of a
' label, an option combo and a note box, from TEST_CINNOST and the existing ratings. Changing a
' combo recomputes the point total into the entity unless points are entered manually. Saving
' checks the combos, saves the entity through the base class, and only then writes ratings with
' raw SQL keyed by the now-known test ID; the arrays testy and hodnoceni are filled in NactiTesty
' before anything else reads them.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmTestSobestacnost
    Implements IEditForm

    ''' <summary>
    ''' Suppresses point recomputation while NactiTesty builds and preselects the rows; it is
    ''' cleared only after NactiTesty finishes, which computes the total once at its end.
    ''' </summary>
    Private isInitializing As Boolean = True
    ''' <summary>
    ''' Assigned only by the ID setter; the TYP setter, Load, Shown and every helper dereference it,
    ''' so ID must be set first.
    ''' </summary>
    Private tatoEntita As TEST_KLIENT = Nothing
    Private _typ As TestSobestacnostiTypEnum
    ''' <summary>
    ''' All TEST_CINNOST rows of both types, ordered by PORADI; each row is one selectable option
    ''' with its own ID and BODY, and an activity is the group sharing TYP and PORADI.
    ''' </summary>
    Private testy() As TEST_CINNOST
    ''' <summary>
    ''' Rating rows of this test; CINNOST_ID is the option ID that was chosen for the activity, and
    ''' HODNOCENI_ID is the row used for text updates.
    ''' </summary>
    Private hodnoceni() As SpTestSobestacnostiHodnoceniResult

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            Return If(tatoEntita Is Nothing, 0, tatoEntita.ID)
        End Get
        Set(ByVal Value As Integer)
            ' Zero creates an unsaved entity and leaves _typ untouched, so for a new test the
            ' caller must set TYP afterwards; a stored TYP other than "ADL" or "IADL" also leaves
            ' _typ unchanged.
            myContext = GetContext(True)
            If Value = 0 Then
                tatoEntita = New TEST_KLIENT()
            Else
                tatoEntita = FindByID(Of TEST_KLIENT)(Value, myContext)

                Select Case tatoEntita.TYP
                    Case "ADL"
                        _typ = TestSobestacnostiTypEnum.ADL
                    Case "IADL"
                        _typ = TestSobestacnostiTypEnum.IADL
                End Select
            End If
        End Set
    End Property

    Public Property TYP() As TestSobestacnostiTypEnum
        Get
            Return _typ
        End Get
        Set(ByVal value As TestSobestacnostiTypEnum)
            ' Writes through to the entity's string column, so this throws if ID has not been set
            ' yet.
            _typ = value
            Select Case value
                Case TestSobestacnostiTypEnum.ADL
                    tatoEntita.TYP = "ADL"
                Case TestSobestacnostiTypEnum.IADL
                    tatoEntita.TYP = "IADL"
            End Select
        End Set
    End Property

    Private Sub frmTestSobestacnost_Load(sender As Object, e As EventArgs) Handles Me.Load
        KlientiCache.GetDictionary()
        PripojSearchLookUpEdit(cmbKlient2, KlientiCache.GetList(), bsData, "KLIENT", False, False, False, False)

        ' The manual point box is capped by type: ADL allows up to 100, IADL up to 80.
        Select Case TYP
            Case TestSobestacnostiTypEnum.ADL
                TabControl.TabPages.Remove(tabIADL)
                nudBody.Maximum = 100
            Case TestSobestacnostiTypEnum.IADL
                ' Mono keeps the page that follows a removed selected page hidden: IADL is shown. Selecting it
                ' (Mono's SelectedTab) focuses the tab control before this window is active, and its register then misses Activated.
                TabControl.TabPages.Remove(tabADL)
                tabIADL.Show()
                nudBody.Maximum = 80
        End Select

        ' Bound only after the tabs are arranged for the type.
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub frmTestSobestacnost_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' A saved test keeps its client; only a new test can pick one.
        If tatoEntita.ID > 0 Then
            cmbKlient2.Enabled = False
        End If
        NactiTesty()
        isInitializing = False
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate and EndEdit push pending control edits into the entity before the fill check
        ' and the base save read it.
        Me.Validate()
        bsData.EndEdit()
        Return KontrolaVyplneniTestu()
    End Function

    ''' <summary>
    ''' The ratings are keyed by the test's ID, so they are stored after the test itself; an unfinished test is not saved.
    ''' </summary>
    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' The base save runs without closing so the form and its combos still exist while ratings
        ' are written. The fill check repeats here so a direct SaveData call cannot save an
        ' unfinished test.
        If Not KontrolaVyplneniTestu() OrElse Not MyBase.SaveData(False) Then Return False
        ZpracujHodnoceni()
        If AndClose Then Me.Close()
        Return True
    End Function

    ''' <summary>
    ''' Writes nothing in manual-points mode. Ratings are re-read after the save because a new test
    ''' had ID 0 when NactiTesty loaded them. For each combo: if the chosen option already has a
    ''' rating row, only its text is updated, and only when changed. If the option is chosen but has
    ''' no row, any rating of that activity (TYP plus PORADI) is deleted and a new row inserted. A
    ''' blank choice deletes the activity's rating.
    ''' </summary>
    Private Sub ZpracujHodnoceni()

        If tatoEntita.VYPLNI_BODY_UZIVATEL = False Then

            hodnoceni = myContext.SpTestSobestacnostiHodnoceni(tatoEntita.ID).ToArray
            Select Case TYP
                Case TestSobestacnostiTypEnum.ADL

                    For Each obj As Control In XtraScrollableControlADL.Controls
                        If TypeOf obj Is ComboBoxEdit Then

                            Dim cmb As ComboBoxEdit = obj
                            ' Tag holds the activity's PORADI set in NactiTesty; it links the
                            ' combo to its note box and to the activity in the SQL.
                            Dim poradi As Integer = obj.Tag

                            If cmb.SelectedIndex <> -1 AndAlso CType(cmb.SelectedItem, clsProvedeni).ID <> -1 Then

                                Dim provedeni As clsProvedeni = cmb.SelectedItem
                                Dim textPoznamky As String = CType(XtraScrollableControlADL.Controls("txtTextADL" & poradi), TextBox).Text
                                ' Matching is by option ID, not by PORADI. Example: activity 3
                                ' stored option 12 and now shows option 14; no row has CINNOST_ID
                                ' 14, so the row for PORADI 3 is deleted and one for 14 is
                                ' inserted.
                                Dim evidence As SpTestSobestacnostiHodnoceniResult = (From h In hodnoceni Where h.CINNOST_ID = provedeni.ID).FirstOrDefault

                                If evidence IsNot Nothing Then
                                    If textPoznamky <> evidence.TEXT Then
                                        myContext.ExecuteCommand("UPDATE TEST_HODNOCENI SET [TEXT] = {1} WHERE ID = {0}", evidence.HODNOCENI_ID, textPoznamky)
                                    End If
                                Else
                                    'nechám si to takhle s jednotlivými mazáními
                                    myContext.ExecuteCommand("DELETE H FROM TEST_HODNOCENI H JOIN TEST_CINNOST C ON C.ID = H.TEST_CINNOST WHERE TEST_KLIENT = {0} AND TYP = 'ADL' AND PORADI = {1}", tatoEntita.ID, poradi)

                                    myContext.ExecuteCommand("INSERT INTO TEST_HODNOCENI (TEST_KLIENT, TEST_CINNOST, [TEXT]) VALUES ({0}, {1}, {2})", tatoEntita.ID, provedeni.ID, textPoznamky)

                                End If
                            Else
                                ' Nothing chosen, or the blank placeholder chosen, removes
                                ' whatever rating the activity had.
                                myContext.ExecuteCommand("DELETE H FROM TEST_HODNOCENI H JOIN TEST_CINNOST C ON C.ID = H.TEST_CINNOST WHERE TEST_KLIENT = {0} AND TYP = 'ADL' AND PORADI = {1}", tatoEntita.ID, poradi)
                            End If

                        End If
                    Next

                ' Mirrors the ADL branch with the IADL panel, note box names and TYP filter.
                Case TestSobestacnostiTypEnum.IADL
                    For Each obj As Control In XtraScrollableControlIADL.Controls
                        If TypeOf obj Is ComboBoxEdit Then

                            Dim cmb As ComboBoxEdit = obj
                            Dim poradi As Integer = obj.Tag

                            If cmb.SelectedIndex <> -1 AndAlso CType(cmb.SelectedItem, clsProvedeni).ID <> -1 Then

                                Dim provedeni As clsProvedeni = cmb.SelectedItem
                                Dim textPoznamky As String = CType(XtraScrollableControlIADL.Controls("txtTextIADL" & poradi), TextBox).Text
                                Dim evidence As SpTestSobestacnostiHodnoceniResult = (From h In hodnoceni Where h.CINNOST_ID = provedeni.ID).FirstOrDefault

                                If evidence IsNot Nothing Then
                                    If textPoznamky <> evidence.TEXT Then
                                        myContext.ExecuteCommand("UPDATE TEST_HODNOCENI SET [TEXT] = {1} WHERE ID = {0}", evidence.HODNOCENI_ID, textPoznamky)
                                    End If
                                Else

                                    myContext.ExecuteCommand("DELETE H FROM TEST_HODNOCENI H JOIN TEST_CINNOST C ON C.ID = H.TEST_CINNOST WHERE TEST_KLIENT = {0} AND TYP = 'IADL' AND PORADI = {1}", tatoEntita.ID, poradi)

                                    myContext.ExecuteCommand("INSERT INTO TEST_HODNOCENI (TEST_KLIENT, TEST_CINNOST, [TEXT]) VALUES ({0}, {1}, {2})", tatoEntita.ID, provedeni.ID, textPoznamky)

                                End If
                            Else
                                myContext.ExecuteCommand("DELETE H FROM TEST_HODNOCENI H JOIN TEST_CINNOST C ON C.ID = H.TEST_CINNOST WHERE TEST_KLIENT = {0} AND TYP = 'IADL' AND PORADI = {1}", tatoEntita.ID, poradi)
                            End If
                        End If
                    Next

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Returns True at once in manual-points mode. Otherwise it walks every combo instead of
    ''' stopping at the first gap, so every unfilled activity gets an error marker and filled ones
    ''' have theirs cleared.
    ''' </summary>
    Private Function KontrolaVyplneniTestu() As Boolean

        Dim ok As Boolean = True

        If tatoEntita.VYPLNI_BODY_UZIVATEL = True Then
            Return True
        End If

        Select Case TYP
            Case TestSobestacnostiTypEnum.ADL

                For Each obj As Control In XtraScrollableControlADL.Controls
                    If TypeOf obj Is ComboBoxEdit Then

                        Dim cmb As ComboBoxEdit = obj

                        ' Index -1 means nothing is selected; ID -1 is the blank placeholder that
                        ' ProvedeniList puts first.
                        If cmb.SelectedIndex = -1 OrElse CType(cmb.SelectedItem, clsProvedeni).ID = -1 Then
                            eprError.SetError(cmb, "Test musí být vyplněn.")
                            ok = False
                        Else
                            eprError.SetError(cmb, "")
                        End If

                    End If
                Next

            Case TestSobestacnostiTypEnum.IADL
                For Each obj As Control In XtraScrollableControlIADL.Controls
                    If TypeOf obj Is ComboBoxEdit Then

                        Dim cmb As ComboBoxEdit = obj

                        If cmb.SelectedIndex = -1 OrElse CType(cmb.SelectedItem, clsProvedeni).ID = -1 Then
                            eprError.SetError(cmb, "Test musí být vyplněn.")
                            ok = False
                        Else
                            eprError.SetError(cmb, "")
                        End If

                    End If
                Next
        End Select

        Return ok
    End Function

    ''' <summary>
    ''' Loads all activities and this test's ratings, then builds the rows for the current type
    ''' only. Rows are positioned by PORADI in 25-pixel steps, assuming PORADI starts at 1. For
    ''' example, PORADI 3 gives a combo Top of 20 + 2*25 = 70 and a label Top of 73, three pixels
    ''' lower to line up the text.
    ''' </summary>
    Private Sub NactiTesty()

        testy = (From c In myContext.TEST_CINNOSTs Order By c.PORADI).ToArray

        hodnoceni = myContext.SpTestSobestacnostiHodnoceni(tatoEntita.ID).ToArray

        Dim poznamkaLeft As Integer

        Select Case TYP
            Case TestSobestacnostiTypEnum.ADL

                Dim labelCaption As Label

                ' Each activity has several option rows; Distinct on an anonymous type with Key
                ' fields compares by value and collapses them to one (PORADI, CINNOST) pair per
                ' activity.
                For Each cinnost In (From t In testy Where t.TYP = "ADL").Select(Function(t) New With {Key .PORADI = t.PORADI, Key .CINNOST = t.CINNOST}).Distinct

                    Dim lbl As New Label()
                    lbl.Text = cinnost.CINNOST & ":"
                    lbl.Width = 130
                    lbl.Top = 23 + ((cinnost.PORADI - 1) * 25)
                    lbl.Left = 0
                    XtraScrollableControlADL.Controls.Add(lbl)

                    Dim cmb As New ComboBoxEdit
                    With cmb
                        .Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                        .Properties.AppearanceDropDown.Font = .Font
                        .Properties.TextEditStyle = TextEditStyles.DisableTextEditor
                        .Width = 200
                        .Top = 20 + ((cinnost.PORADI - 1) * 25)
                        .Left = lbl.Left + lbl.Width
                        .Tag = cinnost.PORADI
                        Dim v As IList = ProvedeniList("ADL", cinnost.PORADI)
                        PripojComboList(cmb, v)

                        ' With no stored rating, vybraneID is -1, which matches the placeholder,
                        ' so the blank item is selected.
                        Dim evidence As SpTestSobestacnostiHodnoceniResult = (From h In hodnoceni Where h.PORADI = cinnost.PORADI AndAlso h.TYP = "ADL").FirstOrDefault

                        Dim vybraneID As Integer = If(evidence Is Nothing, -1, evidence.CINNOST_ID)

                        For Each p As clsProvedeni In .Properties.Items
                            If p.ID = vybraneID Then
                                .SelectedItem = p
                                Exit For
                            End If
                        Next
                        ' The handler is attached after preselection, so setting SelectedItem
                        ' above does not fire it; the explicit call after the row is added sets
                        ' the note box state instead.
                        AddHandler .SelectedValueChanged, AddressOf ProvedeniVybrano
                    End With
                    XtraScrollableControlADL.Controls.Add(cmb)

                    Dim txt As New TextBox
                    With txt
                        .Width = XtraScrollableControlIADL.Width - cmb.Width - lbl.Width - 15
                        .Top = 20 + ((cinnost.PORADI - 1) * 25)
                        .Left = cmb.Left + cmb.Width + 5
                        ' Every row shares the same Left, so the last row's value positions the
                        ' "Poznámka" header; with no rows it stays 0.
                        poznamkaLeft = .Left
                        .Tag = cinnost.PORADI
                        .MaxLength = 100
                        ' This name is how ProvedeniVybrano and ZpracujHodnoceni find the note box
                        ' belonging to a combo.
                        .Name = "txtTextADL" & cinnost.PORADI

                        Dim evidence As SpTestSobestacnostiHodnoceniResult = (From h In hodnoceni Where h.PORADI = cinnost.PORADI AndAlso h.TYP = "ADL").FirstOrDefault

                        .Text = If(evidence Is Nothing, "", evidence.TEXT)
                    End With

                    XtraScrollableControlADL.Controls.Add(txt)

                    ' Must run after the note box is added to the panel, because the lookup is by
                    ' name inside that panel's Controls.
                    ProvedeniVybrano(cmb, Nothing)

                Next

                labelCaption = New Label
                labelCaption.Text = "Poznámka"
                labelCaption.Top = 3
                labelCaption.Left = poznamkaLeft
                XtraScrollableControlADL.Controls.Add(labelCaption)

            Case TestSobestacnostiTypEnum.IADL

                ' Same construction as ADL, with a wider combo, a narrower label and the default
                ' font.
                For Each cinnost In (From t In testy Where t.TYP = "IADL").Select(Function(t) New With {Key .PORADI = t.PORADI, Key .CINNOST = t.CINNOST}).Distinct

                    Dim lbl As New Label()
                    lbl.Text = cinnost.CINNOST & ":"
                    lbl.Width = 110
                    lbl.Top = 23 + ((cinnost.PORADI - 1) * 25)
                    lbl.Left = 0
                    XtraScrollableControlIADL.Controls.Add(lbl)

                    Dim cmb As New ComboBoxEdit
                    With cmb
                        .Properties.TextEditStyle = TextEditStyles.DisableTextEditor
                        .Width = 370
                        .Top = 20 + ((cinnost.PORADI - 1) * 25)
                        .Left = lbl.Left + lbl.Width
                        .Tag = cinnost.PORADI
                        Dim v As IList = ProvedeniList("IADL", cinnost.PORADI)
                        PripojComboList(cmb, v)

                        Dim evidence As SpTestSobestacnostiHodnoceniResult = (From h In hodnoceni Where h.PORADI = cinnost.PORADI AndAlso h.TYP = "IADL").FirstOrDefault

                        Dim vybraneID As Integer = If(evidence Is Nothing, -1, evidence.CINNOST_ID)

                        For Each p As clsProvedeni In .Properties.Items
                            If p.ID = vybraneID Then
                                .SelectedItem = p
                                Exit For
                            End If
                        Next
                        AddHandler .SelectedValueChanged, AddressOf ProvedeniVybrano
                    End With
                    XtraScrollableControlIADL.Controls.Add(cmb)

                    Dim txt As New TextBox
                    With txt
                        .Width = XtraScrollableControlIADL.Width - cmb.Width - lbl.Width - 15
                        .Top = 20 + ((cinnost.PORADI - 1) * 25)
                        .Left = cmb.Left + cmb.Width + 5
                        poznamkaLeft = .Left
                        .Tag = cinnost.PORADI
                        .MaxLength = 100
                        .Name = "txtTextIADL" & cinnost.PORADI

                        Dim evidence As SpTestSobestacnostiHodnoceniResult = (From h In hodnoceni Where h.PORADI = cinnost.PORADI AndAlso h.TYP = "IADL").FirstOrDefault

                        .Text = If(evidence Is Nothing, "", evidence.TEXT)
                    End With

                    XtraScrollableControlIADL.Controls.Add(txt)

                    ' With isInitializing still True, this only enables or disables the note box.
                    ProvedeniVybrano(cmb, Nothing)

                Next

                Dim LbLabel5 As New Label
                LbLabel5.Text = "Poznámka"
                LbLabel5.Top = 3
                LbLabel5.Left = poznamkaLeft
                XtraScrollableControlIADL.Controls.Add(LbLabel5)

        End Select

        ' One total for all rows, since the per-row calls skipped recomputation during
        ' initialization.
        PrepocitejBody()

    End Sub

    ''' <summary>
    ''' Builds a combo list with the placeholder (ID -1, empty text) first, then the activity's
    ''' options by points descending. Example: options worth 10, 5 and 0 points give blank, then 10,
    ''' then 5, then 0, each captioned with its points.
    ''' </summary>
    Private Function ProvedeniList(typCinnosti As String, poradi As Integer) As List(Of clsProvedeni)

        Dim v As New List(Of clsProvedeni)
        v.Add(New clsProvedeni(-1, ""))

        For Each cinnost As TEST_CINNOST In (From t In testy Where t.TYP = typCinnosti And t.PORADI = poradi Order By t.BODY Descending)
            v.Add(New clsProvedeni(cinnost.ID, $"{cinnost.PROVEDENI} (bodů: {cinnost.BODY})"))
        Next

        Return v
    End Function

    ''' <summary>
    ''' Shared by every generated combo and also called directly. A note box is enabled only while a
    ''' real option is chosen. The owning panel is found by containment, so one handler serves both
    ''' types.
    ''' </summary>
    Private Sub ProvedeniVybrano(sender As Object, e As EventArgs)

        If TypeOf sender Is ComboBoxEdit Then
            Dim cmb As ComboBoxEdit = sender
            Dim poradi As Integer = cmb.Tag

            Dim obsahujeText As Boolean = (cmb.SelectedIndex <> -1 AndAlso CType(cmb.SelectedItem, clsProvedeni).ID <> -1)

            If XtraScrollableControlADL.Controls.Contains(cmb) Then
                CType(XtraScrollableControlADL.Controls("txtTextADL" & poradi), TextBox).Enabled = obsahujeText
            ElseIf XtraScrollableControlIADL.Controls.Contains(cmb) Then
                CType(XtraScrollableControlIADL.Controls("txtTextIADL" & poradi), TextBox).Enabled = obsahujeText
            End If


            ' During initialization NactiTesty computes the total once at the end.
            If Not isInitializing Then
                PrepocitejBody()
            End If

        End If

    End Sub

    ''' <summary>
    ''' In test-filled mode, sums BODY of the option chosen in each combo of the current type and
    ''' stores it in PocetBodu; blank combos add nothing. Example: choices worth 10 and 5 plus one
    ''' blank give 15. In manual-points mode it leaves PocetBodu alone.
    ''' </summary>
    Private Sub PrepocitejBody()

        If tatoEntita.VYPLNI_BODY_UZIVATEL = False Then
            Dim celkovyPocetBodu As Integer = 0

            Select Case TYP
                Case TestSobestacnostiTypEnum.ADL
                    For Each obj As Control In XtraScrollableControlADL.Controls
                        If TypeOf obj Is ComboBoxEdit Then
                            Dim cmb As ComboBoxEdit = CType(obj, ComboBoxEdit)
                            If cmb.SelectedIndex <> -1 AndAlso CType(cmb.SelectedItem, clsProvedeni).ID <> -1 Then
                                ' Option IDs in the combos come from testy through ProvedeniList,
                                ' so the lookup is expected to find the row.
                                Dim bd As TEST_CINNOST = (From t In testy Where t.ID = CType(cmb.SelectedItem, clsProvedeni).ID).First
                                celkovyPocetBodu += bd.BODY
                            End If
                        End If
                    Next

                Case TestSobestacnostiTypEnum.IADL
                    For Each obj As Control In XtraScrollableControlIADL.Controls
                        If TypeOf obj Is ComboBoxEdit Then
                            Dim cmb As ComboBoxEdit = CType(obj, ComboBoxEdit)
                            If cmb.SelectedIndex <> -1 AndAlso CType(cmb.SelectedItem, clsProvedeni).ID <> -1 Then
                                Dim bd As TEST_CINNOST = (From t In testy Where t.ID = CType(cmb.SelectedItem, clsProvedeni).ID).First
                                celkovyPocetBodu += bd.BODY
                            End If
                        End If
                    Next

            End Select

            tatoEntita.PocetBodu = celkovyPocetBodu

        End If
    End Sub

    ''' <summary>
    ''' Both checkboxes share this handler, and it reads the mode flags from the entity rather than
    ''' from the sender. In test-filled mode it recomputes from the combos once initialization is
    ''' over. In manual-points mode it copies the numeric box into PocetBodu.
    ''' </summary>
    Private Sub CheckEdits_CheckedChanged(sender As Object, e As EventArgs) Handles chkVlastniUzivatel.CheckedChanged, chkVyplnenimTestu.CheckedChanged

        If tatoEntita.VYPLNI_TEST_UZIVATEL = True Then
            If Not isInitializing Then
                PrepocitejBody()
            End If
        ElseIf tatoEntita.VYPLNI_BODY_UZIVATEL = True Then
            tatoEntita.PocetBodu = Convert.ToInt32(nudBody.Value)
        End If
    End Sub

    Private Sub frmHelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' Opens the help topic for this form by its key.
        Napoveda("Vytvoreni_hodnoceni_sobestacnosti")
    End Sub
End Class
