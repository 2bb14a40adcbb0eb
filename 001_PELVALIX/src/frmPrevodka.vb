' Edits a lending or return document through the POHYB_ work table. On load the table is emptied,
' the existing document's positive-quantity rows are copied in when VizDoklad is set, and the grid
' is bound to the table. The client and store combos are filled and, for an existing document, set
' to the client and store read from its rows. Saving flushes grid edits, stamps every work row
' with the entered date and number, then calls spZalozPrevodku with the work table's name. Closing
' deletes and truncates the work rows, and callers set Smer and VizDoklad before the form loads.
Option Strict Off
Option Explicit On
Imports System.Data.Linq
Friend Class frmPrevodka
    Inherits System.Windows.Forms.Form

    Public Enum SmerEnum
        SMER_PUJCIT
        SMER_VRATIT
    End Enum

    ''' <summary>
    ''' Defaults to lending. Load reads it to decide whether the Půjčovné column is shown, and Zapis
    ''' reads it to choose the argument order for the stored procedure.
    ''' </summary>
    Dim _smer As SmerEnum = SmerEnum.SMER_PUJCIT

    Private IsInitializing As Boolean
    Dim myContext As DDataContext = Nothing
    Public VizDoklad As String
    Private SQL As String
    ''' <summary>
    ''' KlientID and skladID are filled in Load only when VizDoklad is set, and NaplnComba reads
    ''' them afterwards.
    ''' </summary>
    Dim KlientID, skladID, ComboSelStart
    ''' <summary>
    ''' The grid is bound to this query over all POHYB_ rows, and FormClosed deletes through it.
    ''' </summary>
    Private VsechnyPohyby As System.Linq.IQueryable(Of POHYB_)

    Public Property Smer As SmerEnum
        Get
            Smer = _smer
        End Get
        Set(ByVal Value As SmerEnum)
            _smer = Value
            ' Only the return direction changes the title here; Load replaces it with the edit
            ' caption whenever VizDoklad is set.
            If _smer = SmerEnum.SMER_VRATIT Then
                Me.Text = "Vrácenka"
            End If
        End Set
    End Property

    '--------------------------------------------------
    'Vložení legendy do textu
    '--------------------------------------------------
    Public WriteOnly Property Legenda() As String
        Set(ByVal Value As String)
            cmbPopis.Text = modul.NTS(Value)
        End Set
    End Property

    '--------------------------------------------------
    'Do comb zařadí všechny klienty a sklady
    '--------------------------------------------------
    Sub NaplnComba()
        'Do comba dá seznam klientů
        Dim DotazKlienti = From kl In myContext.KLIENTs
                           Order By kl.PRAJM
                           Select kl

        For Each polKl In DotazKlienti
            cmbTo.Items.Add(polKl)
        Next

        ' Clients are sorted by PRAJM but shown by PRAJMULICE.
        cmbTo.DisplayMember = "PRAJMULICE"
        ' The list must hold at least one client; on an empty combo, setting index 0 throws.
        cmbTo.SelectedIndex = 0

        'Do cmbSklad nacpe všechny sklady v SQL tabulce
        Dim DotazSklady = From skl In myContext.SKLADies
                          Order By skl.ID Descending
                          Select skl

        For Each polSkl In DotazSklady
            cmbSklad.Items.Add(polSkl)
        Next

        ' Stores are sorted by descending ID, so a new document starts on the store with the
        ' highest ID.
        cmbSklad.SelectedIndex = 0

        If VizDoklad <> "" Then
            'pokud se vizualizuje platny pohyb, najdu daného klienta a sklad
            If IsDBNull(KlientID) Then
                'pokud není klient, dám kurzor na první radku
                cmbTo.SelectedIndex = 0
            Else
                'najdi v combu a postav
                Dim x As Integer
                'Klient
                For x = 0 To cmbTo.Items.Count - 1
                    If CType(cmbTo.Items.Item(x), KLIENT).ID = KlientID Then
                        cmbTo.SelectedIndex = x
                        Exit For
                    End If
                Next
                'Sklad
                For x = 0 To cmbSklad.Items.Count - 1
                    ' skladID holds minus the negative row's KLIENT value, so negating the store
                    ' ID matches it: a KLIENT of 5 gives skladID -5, and the store with ID 5 gives
                    ' -5 too.
                    If (CType(cmbSklad.Items.Item(x), SKLADY).ID * -1) = skladID Then
                        cmbSklad.SelectedIndex = x
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub dbgData_BeforeDelete(ByRef Cancel As Short, ByRef DispPromptMsg As Short)
        DispPromptMsg = 0
        Message = DotazovaciHlaseni("Opravdu vyřadit položku z dokladu?")
        ' Any answer other than Yes cancels the deletion of the row.
        Cancel = Message <> vbYes
    End Sub

    '--------------------------------------------------
    'Proceduru lze použít pouze když je povolen UpdateError!!!!
    '--------------------------------------------------
    Private Sub dbgData_UpdateError(ByVal ColIndex As Short, ByRef Text_Renamed As String, ByRef ErrCode As Short, ByRef ErrString As String, ByRef Cancel As Short)
        ' The error text goes to the shared handler, and the grid's own error handling is
        ' cancelled.
        Call MyUpdateError((Text_Renamed))
        Cancel = True 'Chyba modální okno
    End Sub

    '--------------------------------------------------
    'Zápis formulář do SQL
    '--------------------------------------------------
    Public Function Zapis() As Boolean
        ' Pending grid changes are written to POHYB_ first, so the UPDATE and the stored procedure
        ' see them.
        SaveToDB(myContext, True, False)

        ' There is no WHERE clause, so every POHYB_ row gets the date and number. This works
        ' because Load truncates the table, leaving only this form's rows.
        SQL = "UPDATE POHYB_ SET DATUM = " & SQLDate(CDate(txtDatum.Text)) & ", DOKLAD = '" & Replace(txtCislo.Text, "'", "''") & "'"
        ExecuteActionCommand(myContext, SQL, False)

        Dim CisloKlient As Integer = DirectCast(cmbTo.SelectedItem, KLIENT).ID
        Dim CisloSklad As Integer = DirectCast(cmbSklad.SelectedItem, SKLADY).ID

        Try
            If Smer = SmerEnum.SMER_PUJCIT Then
                ' Lending passes the store ID before the client ID, and the return branch swaps
                ' them. The work table's name and the escaped legend text follow the date.
                ExecuteActionCommand(myContext, "spZalozPrevodku '" & Replace(VizDoklad, "'", "''") & "', " & CisloSklad & ", " & CisloKlient & ", " & SQLDate(CDate(txtDatum.Text)) & ", 'POHYB_', '" & Replace(cmbPopis.Text, "'", "''") & "'", False)
            ElseIf Smer = SmerEnum.SMER_VRATIT Then
                ExecuteActionCommand(myContext, "spZalozPrevodku '" & Replace(VizDoklad, "'", "''") & "', " & CisloKlient & ", " & CisloSklad & ", " & SQLDate(CDate(txtDatum.Text)) & ", 'POHYB_', '" & Replace(cmbPopis.Text, "'", "''") & "'", False)
            End If

            Zapis = Err.Number = 0

            If Err.Number Then _
            ChyboveHlaseni("Záznam(y) se nepodařilo uložit do databáze:" & vbNewLine & vbNewLine & Err.Description)

            ' The log entry is written with the document number whenever no exception is thrown,
            ' whatever Err reports.
            VytvorLogManualne(myContext, "POHYB", ChangeAction.Insert, $"Vytvoření zápujčky - {VizDoklad}", 0)
        Catch ex As Exception
            If Err.Number Then _
            ChyboveHlaseni("Záznam(y) se nepodařilo uložit do databáze:" & vbNewLine & vbNewLine & Err.Description)
        End Try

    End Function

    '--------------------------------------------------
    'Ověří, zda jsou všechny položka ve formuláři v pořádku
    '--------------------------------------------------
    Function VseOK() As Boolean
        'Kontrola - vyplněn datum
        If txtDatum.Text = "" OrElse Not IsDate(txtDatum.Text) Then
            ' An empty or unparseable date stops the save, and this is the only check VseOK makes.
            ChyboveHlaseni("Datum převodky musí být zadáno!")
            txtDatum.Focus()
            VseOK = False
            Exit Function
        End If

        VseOK = True

    End Function

    Private Sub frmPrevodka_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Nastartuje kontext
        myContext = GetContext(False)

        'Truncuje doč. tabulky
        ExecuteActionCommand(myContext, "TRUNCATE TABLE POHYB_", False)

        Call Center(Me)

        'Naplnění proměné ID přeneseného dokladu
        If VizDoklad <> "" Then
            ' Only rows with a positive quantity are copied, so the negative rows that identify
            ' the store stay out of the grid.
            SQL = "INSERT INTO POHYB_ (ID, DATUM, DOKLAD, POCET, CENA, PUJCOVNE, ZBOZI, KLIENT) " &
                  "SELECT ID, DATUM, DOKLAD, POCET, CENA, " &
                  " PUJCOVNE, ZBOZI, KLIENT FROM POHYB WHERE POCET > 0 AND DOKLAD = '" & Replace(VizDoklad, "'", "''") & "';"
            ExecuteActionCommand(myContext, SQL, False)

            '*** ROZPOZNÁNÍ DOČASNÉ PŘEVODKY K VIZUALIZACI *** ' Zafixované, jedna převodka z jednoho skladu
            'Zafixování hodnoty klienta pro převodku (z kladné položky dokladu)
            KlientID = myContext.ExecuteQuery(Of Integer)("SELECT KLIENT FROM POHYB WHERE DOKLAD = {0} AND POCET>0", VizDoklad).FirstOrDefault()

            'Zafixování hodnoty skladu pro převodku (ze záporné položky dokladu)
            skladID = myContext.ExecuteQuery(Of Integer)("SELECT -1*KLIENT FROM POHYB WHERE DOKLAD = {0} AND POCET<0", VizDoklad).FirstOrDefault()

            ' The legend is read from the negative row, and ISNULL turns a missing legend into
            ' empty text before it is shown in cmbPopis.
            Dim tmpLegenda = myContext.ExecuteQuery(Of String)("SELECT ISNULL(LEGENDA,'') as LEGENDA FROM POHYB WHERE DOKLAD = {0} AND POCET < 0;", VizDoklad).FirstOrDefault()
            Legenda = NTS(tmpLegenda)
        End If

        'Vytvoření chodu FORM-u
        VsechnyPohyby = From poh In myContext.POHYB_s
                        Select poh

        'Nastavení parametrů gridu
        dbgData2.AutoGenerateColumns = False
        ' Grid edits go into the context's POHYB_ entities, and SaveToDB in Zapis or FormClosed
        ' submits them.
        dbgData2.DataSource = VsechnyPohyby

        'Definice a vložení sloupců
        ' Mono sizes an auto-sized column over the new row before giving that row the column's cell, so
        ' the columns are added without it.
        dbgData2.AllowUserToAddRows = False
        dbgData2.Columns.Add(VytvorSloupecCombo("ZBOZI", "Zboží", "SELECT ID, NAZEV FROM ZBOZI ORDER BY NAZEV"))
        dbgData2.Columns.Add(VytvorSloupec("POCET", "Počet", DataGridViewContentAlignment.MiddleRight, "", False))
        ' Rental charge is entered only when lending; returns show goods and count only.
        If Smer = SmerEnum.SMER_PUJCIT Then
            dbgData2.Columns.Add(VytvorSloupec("PUJCOVNE", "Půjčovné", DataGridViewContentAlignment.MiddleRight, "c", False))
        End If
        dbgData2.AllowUserToAddRows = True

        If VizDoklad = "" Then
            txtDatum.Text = Today.ToShortDateString()
        Else
            ' First() throws if the document had no rows with POCET > 0 to copy into POHYB_.
            txtDatum.Text = VsechnyPohyby.First().DATUM.Value
        End If
        'Číslo dokladu
        If VizDoklad = "" Then
            txtCislo.Text = "Nová"
        Else
            txtCislo.Text = VizDoklad 'Vizualizace čísla dokladu
            Me.Text = "Zápůjčka (úprava)"
        End If
        lblCislo.Text = "Číslo:"

        ' This runs last because positioning the combos needs the KlientID and skladID read above.
        NaplnComba()

    End Sub

    Private Sub frmPrevodka_FormClosed(ByVal eventSender As Object, ByVal eventArgs As FormClosedEventArgs) Handles Me.FormClosed
        ' Pending entity deletions are submitted before the truncate, so the context and the table
        ' both end up empty.
        myContext.POHYB_s.DeleteAllOnSubmit(VsechnyPohyby)
        SaveToDB(myContext, True, False)
        ExecuteActionCommand(myContext, "TRUNCATE TABLE POHYB_", False) 'Truncuje doč. tabulky

    End Sub

    '--------------------------------------------------
    'Ukládání do databáze
    '--------------------------------------------------
    Private Sub _cmdX_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdX_0.Click
        'Ukládání gridu
        Try
            ' Exceptions from committing the grid are ignored, so validation and saving still run.
            ' The form closes only when both VseOK and Zapis return True.
            dbgData2.Update()
        Catch ex As Exception

        End Try
        'Kontrola a uložení
        If VseOK() AndAlso Zapis() Then Me.Close()

    End Sub

    '--------------------------------------------------
    'Zavírá okno
    '--------------------------------------------------
    Private Sub _cmdX_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdX_1.Click
        ' Closing without saving still raises FormClosed, which discards the work rows.
        Close()
    End Sub
End Class
