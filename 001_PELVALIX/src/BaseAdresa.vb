' A WinForms user control for entering a city, street and postal code bound to a BindingSource. It
' checks them against the clsAdresyValidace singleton and shows the outcome as an icon with a
' tooltip. BindAll attaches the three text boxes and remembers the names of optional properties on
' the current record: one for a Boolean validity flag, and two for latitude and longitude, all
' read and written by reflection. When the street box is validated, the text is parsed and
' matching records are fetched into cachedResults. A single match rewrites street, postal code and
' city, while several matches fill cmbMesto, which is overlaid on the city box for choosing. Each
' edit path ends in KontrolaAdresy, which sets VALIDNI and so writes the flag back to the record.
Imports System.Text.RegularExpressions
Public Class BaseAdresa
    ''' <summary>
    ''' Obtained in Load only outside the designer, so every lookup below assumes the control runs
    ''' at runtime after Load.
    ''' </summary>
    Dim validace As clsAdresyValidace
    Private konfigurace As clsKonfigurace = Nothing
    Dim AdresaParser As New AdresaParser
    ''' <summary>
    ''' Candidates from the last street lookup; positions in this list are the keys of the cmbMesto
    ''' items and the indexes used when a city is picked.
    ''' </summary>
    Dim cachedResults As New List(Of FindUliceResult)
    ''' <summary>
    ''' Texts seen at the last Validated handling, compared case-insensitively so that focus leaving
    ''' an unchanged box does not query again.
    ''' </summary>
    Dim oldUlice, oldMesto As String
    ''' <summary>
    ''' Status icons by resource name: bmpOk for a confirmed address, bmpFajfkaModra for valid
    ''' without GPS, bmpKrizek for not found, bmpVystraha for incomplete input and bmpVoid when no
    ''' check could be made.
    ''' </summary>
    Private bmpSpojeni As Bitmap = My.Resources.ResourceManager.GetObject("disconnect16x16")
    Private bmpKrizek As Bitmap = My.Resources.ResourceManager.GetObject("odznacit16x16")
    Private bmpFajfkaModra As Bitmap = My.Resources.ResourceManager.GetObject("allowed16x16")
    Private bmpOk As Bitmap = My.Resources.ResourceManager.GetObject("oznacit16x16")
    Private bmpVystraha As Bitmap = My.Resources.ResourceManager.GetObject("bullet_error")
    Private bmpVoid As Bitmap = My.Resources.ResourceManager.GetObject("void16x16")
    ''' <summary>
    ''' Shared by all status messages of picValidace, so each SetToolTip replaces the previous text.
    ''' </summary>
    Private toolTip As New ToolTip

    ''' <summary>
    ''' Nothing means unknown. Setting it also copies the value into the record's flag property, so
    ''' assigning here is how the result reaches the data source.
    ''' </summary>
    Public Property VALIDNI As Boolean?
        Get
            Return _validni
        End Get
        Set(value As Boolean?)
            _validni = value
            SetValidationFlag(value)
        End Set
    End Property
    Private _validni As Boolean?

    Private Sub BaseAdresa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Me.DesignMode Then
            Me.validace = clsAdresyValidace.GetSingleton
        End If

        ' Baseline for the change checks in the Validated handlers.
        oldUlice = txtUlice.Text
        oldMesto = txtMesto.Text

        toolTip.AutoPopDelay = 5000
        toolTip.InitialDelay = 1000
        toolTip.ReshowDelay = 500

        ' picMapa gets its own tooltip, so its hint is independent of the status texts on toolTip.
        Dim toolTip2 As New ToolTip
        toolTip2.SetToolTip(Me.picMapa, "Kliknutím otevřít mapu")
    End Sub

    ''' <summary>
    ''' Does its work only once: the first time the control is shown after BindAll has attached
    ''' bindings. A stored flag is shown as is, without calling the validation service; only a
    ''' record without a Boolean flag triggers a full check.
    ''' </summary>
    Private Sub BaseAdresa_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        If isFirstVisible Then Exit Sub
        If Me.txtUlice.DataBindings.Count = 0 Then Exit Sub

        ' Set before the check, so later visibility changes skip it even if the check itself shows
        ' an error.
        isFirstVisible = True

        Dim validace As Boolean? = GetValidationFlag()
        If validace.HasValue Then
            Me.VALIDNI = validace
            NastavJednoduchouValidacniIkonku()
        Else
            KontrolaAdresy()
        End If
    End Sub

    ''' <summary>
    ''' Reads the property named by validationField from the current record. Returns Nothing for no
    ''' field name, no record, a missing property (GetProperty yields Nothing and the exception is
    ''' caught) or a non-Boolean value; errors are reported only when modStart.IsIDE is true.
    ''' </summary>
    Private Function GetValidationFlag() As Boolean?
        If String.IsNullOrEmpty(validationField) Then Return Nothing
        If bsData Is Nothing Then Return Nothing
        If bsData.Current Is Nothing Then Return Nothing
        Dim type As Type = bsData.Current.GetType
        Dim hodnota As Object
        Try
            hodnota = type.GetProperty(validationField).GetValue(bsData.Current)
        Catch ex As Exception
            If modStart.IsIDE Then
                ChyboveHlaseni("Chyba v GetValidationFlag() As Boolean. " & ex.Message)
            End If
            Return Nothing
        End Try
        If hodnota Is Nothing Then Return Nothing
        If TypeOf hodnota Is Boolean Then Return CBool(hodnota)
        Return Nothing
    End Function

    ''' <summary>
    ''' Counterpart of GetValidationFlag that writes the value; with no field name or no current
    ''' record the write is skipped silently, and a missing property is reported only when
    ''' modStart.IsIDE is true.
    ''' </summary>
    Private Sub SetValidationFlag(hodnota As Boolean?)
        If String.IsNullOrEmpty(validationField) Then Exit Sub
        If bsData Is Nothing Then Exit Sub
        If bsData.Current Is Nothing Then Exit Sub
        Dim type As Type = bsData.Current.GetType
        Try
            type.GetProperty(validationField).SetValue(bsData.Current, hodnota)
        Catch ex As Exception
            If modStart.IsIDE Then
                ChyboveHlaseni("Chyba v SetValidationFlag(). " & ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The default starting point and bsData are set before the Try, so they hold even when a
    ''' binding fails; a failure skips the remaining bindings and the lat/lng names and is otherwise
    ''' ignored.
    ''' </summary>
    Private Sub BindAll(ByVal bsData As BindingSource, ByVal mesto As String, ByVal ulice As String, ByVal psc As String, ByVal lat As String, ByVal lng As String, Optional vychoziBod As GPS = Nothing)
        If vychoziBod Is Nothing Then
            ' Fixed default coordinates used as the reference point passed to FindUlice when the
            ' caller gives none.
            Me.vychoziBod = New GPS With {.LAT = 50.0815922, .LNG = 14.4272031}
        Else
            Me.vychoziBod = vychoziBod
        End If
        Me.bsData = bsData
        Try
            ' Formatting is enabled on each binding, and each box gets exactly one binding, which
            ' the TextChanged handlers address as DataBindings(0).
            BindMesto(New Binding("Text", bsData, mesto, True))
            BindUlice(New Binding("Text", bsData, ulice, True))
            BindPSC(New Binding("Text", bsData, psc, True))
            Me.fieldLat = lat
            Me.fieldLng = lng
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Must run before the control is first shown, because VisibleChanged does nothing while
    ''' txtUlice has no binding, and vychoziBod used by cacheAdresy is only set here.
    ''' </summary>
    Public Sub BindAll(ByVal bsData As BindingSource, ByVal mesto As String, ByVal ulice As String, ByVal psc As String, validationField As String, ByVal lat As String, ByVal lng As String, Optional vychoziBod As GPS = Nothing)
        Me.validationField = validationField
        BindAll(bsData, mesto, ulice, psc, lat, lng, vychoziBod)
    End Sub

    Private Sub BindMesto(ByVal b As Binding)
        txtMesto.DataBindings.Add(b)
    End Sub

    Private Sub BindUlice(ByVal b As Binding)
        txtUlice.DataBindings.Add(b)
    End Sub

    Private Sub BindPSC(ByVal b As Binding)
        txtPSC.DataBindings.Add(b)
    End Sub

    ''' <summary>
    ''' Pushes every keystroke to the data source at once instead of waiting for validation, so the
    ''' record always holds what is typed.
    ''' </summary>
    Private Sub txtUlice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUlice.TextChanged
        txtUlice.DataBindings(0).WriteValue()
    End Sub

    Private Sub txtMesto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMesto.TextChanged
        txtMesto.DataBindings(0).WriteValue()
    End Sub

    Private Sub txtPSC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPSC.TextChanged
        txtPSC.DataBindings(0).WriteValue()
    End Sub

    ''' <summary>
    ''' True once VisibleChanged has done its one-time load of the stored flag.
    ''' </summary>
    Dim isFirstVisible As Boolean = False
    Dim bsData As BindingSource
    Dim validationField As String
    Dim fieldLat As String
    Dim fieldLng As String
    Dim vychoziBod As GPS
    ''' <summary>
    ''' Any blank box gives the warning icon and VALIDNI = False without asking the service;
    ''' otherwise ExistsAdresa picks the icon, and only ADRESA_OK also fetches GPS and stores it in
    ''' the record when both coordinate property names are set.
    ''' </summary>
    Public Sub KontrolaAdresy()
        'Kontroluje validitu adresy a zobrazuje znaménko pro validitu

        Dim mesto As String = txtMesto.Text
        Dim ulice As String = txtUlice.Text
        Dim PSC As String = txtPSC.Text

        If String.IsNullOrWhiteSpace(mesto) Or _
        String.IsNullOrWhiteSpace(ulice) Or _
        String.IsNullOrWhiteSpace(PSC) Then
            Me.picValidace.Image = bmpVystraha
            Me.toolTip.SetToolTip(picValidace, "Adresa není vyplněna celá")
            VALIDNI = False
            Exit Sub
        End If

        Dim mojePSC As Integer = 0

        ' A PSC that does not parse stays 0. Spaces are removed first, so "110 00" is read as
        ' 11000.
        Integer.TryParse(PSC.Replace(" ", ""), mojePSC)

        ' NO_GPS also counts as valid but leaves the coordinates untouched; every other result is
        ' invalid, with ValidaceFunguje telling a missing address apart from a check that could
        ' not run.
        Select Case validace.ExistsAdresa(mesto, ulice, mojePSC)
            Case ValidaceAdresyEnum.ADRESA_OK
                Me.picValidace.Image = bmpOk
                Me.toolTip.SetToolTip(picValidace, "Adresa v pořádku. (dvojklikem znovu zkontrolovat)")
                VALIDNI = True

                Dim gpsPozice As GPS = validace.FindGPS(mesto, ulice, mojePSC)
                ' Unlike the flag access, this reflection call is not inside a Try, so the lat/lng
                ' names given to BindAll must exist on the record.
                If gpsPozice IsNot Nothing And Not String.IsNullOrEmpty(fieldLat) And Not String.IsNullOrEmpty(fieldLng) Then
                    Dim data As Object = bsData.Current
                    Dim type As Type = data.GetType
                    type.GetProperty(fieldLat).SetValue(data, gpsPozice.LAT)
                    type.GetProperty(fieldLng).SetValue(data, gpsPozice.LNG)
                End If

            Case ValidaceAdresyEnum.NO_GPS
                Me.picValidace.Image = bmpFajfkaModra
                Me.toolTip.SetToolTip(picValidace, "Adresa v pořádku. Ale není nastavena GPS pozice.")
                VALIDNI = True


            Case Else
                If validace.ValidaceFunguje Then
                    Me.picValidace.Image = bmpKrizek
                    Me.toolTip.SetToolTip(picValidace, "Adresa neexistuje.")
                Else
                    Me.picValidace.Image = bmpVoid
                    Me.toolTip.SetToolTip(picValidace, "Adresa nemohla být zkontrolována. Nefunguje síť nebo nastala neočekávaná chyba.")
                End If

                VALIDNI = False
        End Select
    End Sub

    ''' <summary>
    ''' Shows the icon for the stored VALIDNI without contacting the service; Nothing gives the same
    ''' bmpVoid message as an unreachable service.
    ''' </summary>
    Private Sub NastavJednoduchouValidacniIkonku()
        If Not VALIDNI.HasValue Then
            Me.picValidace.Image = bmpVoid
            Me.toolTip.SetToolTip(picValidace, "Adresa nemohla být zkontrolována. Nefunguje síť nebo nastala neočekávaná chyba.")
        ElseIf VALIDNI Then
            Me.picValidace.Image = bmpOk
            Me.toolTip.SetToolTip(picValidace, "Adresa v pořádku. (dvojklikem znovu zkontrolovat)")
            VALIDNI = True
        Else
            Me.picValidace.Image = bmpKrizek
            Me.toolTip.SetToolTip(picValidace, "Adresa neexistuje.")
        End If
    End Sub

    ''' <summary>
    ''' A VALIDNI of Nothing makes both conditions false in If, so it falls through to a fresh
    ''' check. A cross does nothing; a blue tick (valid, no GPS) passes the address to
    ''' OtevriCustomAdresu and then rechecks; any other icon just reruns KontrolaAdresy.
    ''' </summary>
    Private Sub picValidace_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles picValidace.DoubleClick

        If Not VALIDNI And picValidace.Image Is bmpKrizek Then
            'Pokud to je chyba, nic se nedělá
        Else
            'Pokud to je možné potvrdit
            If VALIDNI And picValidace.Image Is bmpFajfkaModra Then
                Dim mesto As String = txtMesto.Text
                Dim ulice As String = txtUlice.Text
                Dim PSC As String = txtPSC.Text

                If Not (String.IsNullOrWhiteSpace(mesto) Or _
                    String.IsNullOrWhiteSpace(ulice) Or _
                    String.IsNullOrWhiteSpace(PSC)) Then
                    Dim mojePSC As Integer = 0

                    ' Parsed the same way as in KontrolaAdresy, so an unparsable PSC is sent as 0.
                    Integer.TryParse(PSC.Replace(" ", ""), mojePSC)
                    validace.OtevriCustomAdresu(mesto, ulice, mojePSC)
                    KontrolaAdresy()
                End If
            Else
                KontrolaAdresy()
            End If
        End If

    End Sub

    Private Sub txtUlice_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUlice.Validated
        ' Only a real change is handled; case differences alone are ignored.
        If Not String.Equals(oldUlice, txtUlice.Text, StringComparison.CurrentCultureIgnoreCase) Then
            oldUlice = txtUlice.Text

            ' A cleared street skips the lookup and goes straight to the check, which shows the
            ' incomplete warning.
            If String.IsNullOrWhiteSpace(txtUlice.Text) Then
                KontrolaAdresy()
                Exit Sub
            End If

            Dim Adresa As clsAdresa = AdresaParser.ParseAdresaUlice(txtUlice.Text)
            ' Lookup happens only when parsing gave a street and a nonzero house number; otherwise
            ' the format balloon is shown and the check still runs.
            If Adresa.ulice IsNot Nothing And Adresa.cisPopisneEvidencni <> 0 Then

                cacheAdresy(Adresa)

                ' With no candidates and a working service the method returns early, leaving the
                ' icon as it was; with the service down it falls through to KontrolaAdresy.
                If cachedResults.Count = 0 Then
                    If validace.ValidaceFunguje Then
                        UliceNeexistujeHlaseni()
                        Exit Sub
                    End If
                ElseIf cachedResults.Count = 1 Then

                    ' Single match: street, PSC and city are replaced from the record;
                    ' PrepareMestaCombo clears the combo here because it only fills it for more
                    ' than one result. PSC is zero-padded to five digits, e.g. 1234 becomes
                    ' "01234".
                    PrepsatUlici(cachedResults(0))
                    PrepareMestaCombo(cachedResults)

                    txtPSC.Text = String.Format("{0:00000}", cachedResults(0).PSC)

                    cmbMesto.SelectedIndex = -1

                    PrepsatMesto(cachedResults(0))

                Else 'vice vysledku
                    ' Several matches: preselect the combo item whose label starts with the
                    ' current PSC and city, falling back to the first item.
                    Dim psc As String = txtPSC.Text
                    Dim mesto As String = txtMesto.Text

                    PrepareMestaCombo(cachedResults)

                    If String.IsNullOrWhiteSpace(psc) And String.IsNullOrWhiteSpace(mesto) Then
                        cmbMesto.SelectedIndex = 0
                    Else
                        ' psc is a string, so the numeric format does not pad it: PSC "11000" and
                        ' city "Praha" give "11000  Praha", which matches "11000  Praha - Nové
                        ' Město", while "110 00" matches nothing and index 0 is kept.
                        Dim prefixMesto As String = String.Format("{1:00000}  {0}", mesto, psc)

                        Dim index As Integer = 0
                        For Each keyVal In cmbMesto.Items
                            If TypeOf keyVal Is KeyValuePair(Of Integer, String) Then
                                Dim kvp As KeyValuePair(Of Integer, String) = keyVal
                                If kvp.Value.StartsWith(prefixMesto) Then
                                    index = cmbMesto.Items.IndexOf(keyVal)
                                    Exit For
                                End If
                            End If
                        Next
                        cmbMesto.SelectedIndex = index
                    End If
                End If
            Else
                ChybnyFormatUliceHlaseni()
            End If
            ' Runs after every handled street change, including the format error path, except the
            ' early return above.
            KontrolaAdresy()
        End If
    End Sub

    Private Sub txtMesto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMesto.Validated

        ' vyberComboMesta forces the handling after a combo pick even when the city text compares
        ' equal.
        If vyberComboMesta Or Not String.Equals(oldMesto, txtMesto.Text, StringComparison.CurrentCultureIgnoreCase) Then
            oldMesto = txtMesto.Text

            ' Refills the cache from the current street when no list exists.
            If cachedResults Is Nothing Then
                Dim Adresa As clsAdresa = AdresaParser.ParseAdresaUlice(txtUlice.Text)
                cacheAdresy(Adresa)
            End If

            HideMestaCombo()

            ' A selected item maps directly to a cache position; an index past the end only
            ' rechecks.
            If cmbMesto.SelectedIndex <> -1 Then
                If cmbMesto.SelectedIndex >= cachedResults.Count Then
                    'po chybovem hlaseni
                    KontrolaAdresy()
                    Exit Sub
                End If
                Dim vybranyZaznam As FindUliceResult = cachedResults(cmbMesto.SelectedIndex)
                txtPSC.Text = String.Format("{0:00000}", vybranyZaznam.PSC)

                PrepsatUlici(vybranyZaznam)
                PrepsatMesto(vybranyZaznam)
            ElseIf cachedResults.Count = 1 Then
                smazatComboMesta()
            Else
                ' No selection and zero or several candidates: the city is looked up on its own,
                ' and a balloon appears only if the service works and finds nothing.
                smazatComboMesta()

                Dim res As List(Of FindMestoResult) = validace.FindMesto(txtMesto.Text).ToList
                If validace.ValidaceFunguje And res.Count = 0 Then
                    MestoNeexistuje()
                End If

            End If

            KontrolaAdresy()

        End If
    End Sub

    Private Sub txtPSC_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPSC.Validated
        KontrolaAdresy()
    End Sub

    ''' <summary>
    ''' With several candidates the combo is laid over the city box at the same place and size and
    ''' takes focus, so the user picks from the list instead of typing.
    ''' </summary>
    Private Sub txtMesto_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMesto.Enter
        If cachedResults.Count > 1 Then
            Me.cmbMesto.Text = txtMesto.Text
            Me.cmbMesto.Location = txtMesto.Location
            Me.cmbMesto.Size = txtMesto.Size
            Me.cmbMesto.Visible = True
            Me.cmbMesto.Focus()
        End If
    End Sub

    Private Sub cmbMesto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMesto.TextChanged
        ' Text that is not exactly an item is copied to txtMesto, so free typing still reaches the
        ' bound city; exact item text is left to SelectedIndexChanged.
        If cmbMesto.FindStringExact(cmbMesto.Text) <= -1 Then 'nebyla vybrana platna moznost
            txtMesto.Text = cmbMesto.Text
        End If
    End Sub

    ''' <summary>
    ''' Leaving the combo runs the same logic as leaving the city box.
    ''' </summary>
    Private Sub cmbMesto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMesto.Validated
        txtMesto_Validated(sender, e)
    End Sub

    ''' <summary>
    ''' True only during the call to txtMesto_Validated from cmbMesto_SelectedIndexChanged.
    ''' </summary>
    Private vyberComboMesta As Boolean = False
    Private Sub cmbMesto_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMesto.SelectedIndexChanged
        If cmbMesto.SelectedValue Is Nothing Or cmbMesto.SelectedIndex = -1 Then Exit Sub
        ' The selected value is either the KeyValuePair whose key is the cache position or a plain
        ' integer position; an integer outside the cache leaves the city unchanged.
        If cmbMesto.SelectedValue.GetType = GetType(KeyValuePair(Of Integer, String)) Then
            Dim index As Integer = CType(cmbMesto.SelectedValue, KeyValuePair(Of Integer, String)).Key
            txtMesto.Text = cachedResults(index).OBEC
        ElseIf CInt(cmbMesto.SelectedValue) < cachedResults.Count Then
            txtMesto.Text = cachedResults(CInt(cmbMesto.SelectedValue)).OBEC
        End If
        HideMestaCombo()
        vyberComboMesta = True
        Call txtMesto_Validated(sender, e)
        vyberComboMesta = False
        ' The street box was rewritten from the cache, so the baseline is updated to keep the next
        ' txtUlice.Validated from querying again.
        oldUlice = txtUlice.Text
    End Sub

    ''' <summary>
    ''' Replaces cachedResults with FindUlice candidates near vychoziBod. A street containing ASCII
    ''' letters followed by dots has every run of dots turned into %, e.g. "Gen. Svobody" becomes
    ''' "Gen% Svobody"; other names are sent unchanged.
    ''' </summary>
    Private Sub cacheAdresy(ByRef myAdresa As clsAdresa)
        Dim ulice As String
        If Regex.IsMatch(myAdresa.ulice, "[a-zA-Z]+[.]+") Then
            ulice = Regex.Replace(myAdresa.ulice, "[.]+", "%")
        Else
            ulice = myAdresa.ulice
        End If
        Me.cachedResults.Clear()

        cachedResults = validace.FindUlice(ulice, myAdresa.cisPopisneEvidencni, myAdresa.cisOrientacni, vychoziBod.LAT, vychoziBod.LNG, myAdresa.JePopisne)


    End Sub

    ''' <summary>
    ''' Builds the street text from a record: "Třešňová 622/10" with an orientation number,
    ''' "Třešňová 622" without one (empty or "0"), and "Třešňová ev. č. 622" when the number is not
    ''' a popisné one.
    ''' </summary>
    Private Sub PrepsatUlici(ByRef res As FindUliceResult)
        Dim myAdresa = AdresaParser.ZiskatAdresu(res)

        If String.IsNullOrEmpty(myAdresa.cisOrientacni) OrElse myAdresa.cisOrientacni = "0" Then
            If myAdresa.JePopisne Then
                txtUlice.Text = String.Format("{0} {1}", myAdresa.ulice, myAdresa.cisPopisneEvidencni)
            Else
                txtUlice.Text = String.Format("{0} ev. č. {1}", myAdresa.ulice, myAdresa.cisPopisneEvidencni)
            End If
        Else
            txtUlice.Text = String.Format("{0} {1}/{2}", myAdresa.ulice, myAdresa.cisPopisneEvidencni, myAdresa.cisOrientacni)
        End If
    End Sub

    ''' <summary>
    ''' Fills cmbMesto only for two or more results, with keys 0, 1, 2 in cache order so they equal
    ''' cache positions. Labels are the five-digit PSC, two spaces and the municipality, plus " -
    ''' part" when the part is set and differs, e.g. "11000  Praha - Nové Město"; records without a
    ''' popisné number get ", (ev. č.)".
    ''' </summary>
    Private Sub PrepareMestaCombo(cachedResults As List(Of FindUliceResult))
        Dim mojeCachedResults As New Dictionary(Of Integer, String)
        If cachedResults.Count > 1 Then
            Dim index As Integer = 0
            For Each result In cachedResults
                Dim mojeMesto As String
                If result.OBEC = result.CAST Or String.IsNullOrEmpty(result.CAST) Then
                    mojeMesto = result.OBEC
                Else
                    mojeMesto = String.Format("{0} - {1}", result.OBEC, result.CAST)
                End If

                If result.POPISNE_CISLO Then
                    mojeCachedResults.Add(index, String.Format("{1:00000}  {0}", mojeMesto, result.PSC))
                Else
                    mojeCachedResults.Add(index, String.Format("{1:00000}  {0}, (ev. č.)", mojeMesto, result.PSC))
                End If


                index += 1
            Next

            ' Dropdown widened to the widest label plus 25 pixels.
            cmbMesto.DropDownWidth = DropDownWidth(cmbMesto, mojeCachedResults.Values.ToList) + 25
            Call PripojComboDictionary(Of Integer, String)(Me.cmbMesto, mojeCachedResults)
        Else
            smazatComboMesta()
        End If
    End Sub

    ''' <summary>
    ''' Returns the widest rendered width of the strings in the combo's font; an empty list gives 0,
    ''' and any measuring error falls back to the combo's own width.
    ''' </summary>
    Private Function DropDownWidth(cmb As ComboBox, data As List(Of String)) As Integer
        Dim maxWidth As Integer = 0
        Dim newWidth As Integer = 0

        Try
            For Each dtm As String In data
                newWidth = TextRenderer.MeasureText(dtm, cmb.Font).Width

                If newWidth > maxWidth Then
                    maxWidth = newWidth
                End If
            Next
        Catch ex As Exception
            maxWidth = cmb.Width
        End Try

        Return maxWidth
    End Function

    ''' <summary>
    ''' DataSource is set to Nothing before Items.Clear, because WinForms does not allow changing
    ''' Items while a data source is set.
    ''' </summary>
    Private Sub smazatComboMesta()
        Me.cmbMesto.DataBindings.Clear()
        Me.cmbMesto.DataSource = Nothing
        Me.cmbMesto.Items.Clear()
    End Sub

    ''' <summary>
    ''' Writes the city from the record as parsed by AdresaParser.ZiskatAdresu.
    ''' </summary>
    Private Sub PrepsatMesto(ByRef res As FindUliceResult)
        Dim myAdresa = AdresaParser.ZiskatAdresu(res)
        txtMesto.Text = String.Format("{0}", myAdresa.mesto)

    End Sub

    ''' <summary>
    ''' All these messages use the shared infoTip, so a later message replaces an earlier one.
    ''' </summary>
    Private Sub ChybnyFormatUliceHlaseni()
        ZobrazInfoVBalonu("Formát ulice není správný", "Zadejte ulici znovu. Například: Třešňová 622/10", txtUlice)
    End Sub

    Private Sub UliceNeexistujeHlaseni()
        ZobrazInfoVBalonu("Ulice neexistuje", "Podle databáze zadaná ulice neexistuje", txtUlice)
    End Sub

    Private Sub MestoNeexistuje()
        ZobrazInfoVBalonu("Město neexistuje", "Podle databáze město podle zadané ulice neexistuje", txtMesto)
    End Sub

    Private Sub HideMestaCombo()
        cmbMesto.Visible = False
    End Sub
    Dim mapa As clsMapa

    ''' <summary>
    ''' One clsMapa is created on the first click and reused for later clicks.
    ''' </summary>
    Private Sub picMapa_Click(sender As Object, e As EventArgs) Handles picMapa.Click
        Dim mesto As String = txtMesto.Text
        Dim ulice As String = txtUlice.Text
        Dim PSC As String = txtPSC.Text

        If mapa Is Nothing Then
            mapa = New clsMapa
        End If

        mapa.ZobrazAdresu(ulice, mesto, PSC)
    End Sub

    ''' <summary>
    ''' Warning balloon shown for 10 seconds; unlike ZobrazInfoVBalonu it creates a new ToolTip on
    ''' each call.
    ''' </summary>
    Public Sub ZobrazChybuVBalonu(ByVal Chyba As String, ByVal myControl As Control)

        Dim myTip As New ToolTip
        myTip.ToolTipTitle = "Je třeba doplnit údaje"
        myTip.UseFading = True

        myTip.UseAnimation = True
        myTip.IsBalloon = True
        myTip.ShowAlways = True
        myTip.IsBalloon = True
        myTip.ToolTipIcon = ToolTipIcon.Warning

        myTip.Show(Chyba, myControl, myControl.Width, myControl.Top, 10000)

    End Sub

    ''' <summary>
    ''' Single tooltip reused by ZobrazInfoVBalonu and disposed with the control.
    ''' </summary>
    Private infoTip As New ToolTip

    Private Sub BaseAdresa_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        infoTip.Dispose()
    End Sub

    Public Sub ZobrazInfoVBalonu(ByVal titulek As String, ByVal Info As String, ByVal myControl As Control)
        Dim myTip As ToolTip = infoTip

        myTip.ToolTipTitle = titulek
        myTip.UseFading = True

        myTip.UseAnimation = True
        myTip.IsBalloon = True
        myTip.ShowAlways = True
        myTip.IsBalloon = True

        myTip.ToolTipIcon = ToolTipIcon.Info

        ' Shown at the control's right edge, 30 pixels above its top, for 5 seconds.
        myTip.Show(Info, myControl, myControl.Width, -30, 5000)

    End Sub
End Class
