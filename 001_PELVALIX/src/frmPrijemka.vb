' Edits one stock receipt or issue document, selected by typ, by working on its lines in the
' staging table POHYB_ through one shared data context. On load the staging table is emptied and,
' when VizDoklad names an existing document, that document's rows are copied from POHYB into it.
' The grid and the header object are then bound to the staging rows. On save, pending edits are
' committed and every staging row is stamped with the header date and document number. A stored
' procedure is then called to create the document, and closing the form always tries to empty the
' staging table again.
Imports PELVALIX.mod9
Imports System.Data.Linq.SqlClient
Imports PELVALIX.modul
Imports System.Data.SqlClient
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Friend Class frmPrijemka
    Inherits System.Windows.Forms.Form

    Private IsInitializing As Boolean
    ''' <summary>
    ''' Receipt when 1, issue otherwise; also multiplies copied quantities on load, so with typ -1 a
    ''' stored POCET of -3 appears as 3.
    ''' </summary>
    Public typ As Short
    ''' <summary>
    ''' An empty value means a new document; any other value is the number whose rows are loaded for
    ''' editing.
    ''' </summary>
    Public VizDoklad As String 'Hodnota čísla dokladu, pokud by měla the vyviet(X) Or vyvjet(nic) napoulovat Edit Form
    Private SQL As String
    Public Doklad As String

    ''' <summary>
    ''' Created on load and used by every method, so staging rows, SQL commands and procedure calls
    ''' all go through the same context.
    ''' </summary>
    Private myContext As DDataContext = Nothing
    ''' <summary>
    ''' Holds the header fields bound through bsHlavickaPrijemky, so the store combo and date box
    ''' write straight into these properties.
    ''' </summary>
    Public Class HlavickaPrijemky
        Private mySkladID As System.Nullable(Of Integer)
        Private myDatum As Date
        Private myDodavatel As String

        Public Property SkladID() As System.Nullable(Of Integer)
            Get
                Return mySkladID
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                mySkladID = value
            End Set
        End Property

        Public Property Datum() As Date
            Get
                Return myDatum
            End Get
            Set(ByVal value As Date)
                myDatum = value
            End Set
        End Property

        Public Property Dodavatel() As String
            Get
                Return myDodavatel
            End Get
            Set(ByVal value As String)
                myDodavatel = value
            End Set
        End Property
    End Class

    Private myHlavickaPrijemky As New HlavickaPrijemky

    ''' <summary>
    ''' A deferred LINQ query over the staging table, used both as the grid source and as the set
    ''' deleted when the form closes.
    ''' </summary>
    Private VsechnyPohyby As System.Linq.IQueryable(Of POHYB_)

    Const PRIJEM As Short = 1
    Const VYDEJ As Short = -1

    ''' <summary>
    ''' ISNULL turns an empty staging table into 0. With rows 3×10 and 1×5 the label shows the
    ''' currency-formatted 35.
    ''' </summary>
    Public Sub ZobrazSoucty()
        Dim SqlCelkem As String
        SqlCelkem = "SELECT ISNULL(SUM(Cena*POCET),0) AS XXX FROM POHYB_"

        Dim Celkem As Decimal = myContext.ExecuteQuery(Of Decimal)(SqlCelkem).FirstOrDefault

        lblSoucty.Text = "Celkem: " & Celkem.ToString("C")

    End Sub

    ''' <summary>
    ''' The result stays False when an exception is caught, so the save button keeps the form open.
    ''' </summary>
    Function Zapis() As Boolean

        ' Rows must be saved first, because the UPDATE below and the procedure read them from the
        ' database.
        SaveToDB(myContext, True, False)

        Dim SQL As String
        ' There is no WHERE clause, so every staging row gets the header date and document number.
        ' Quotes are doubled, so O'Neil becomes O''Neil.
        SQL = "UPDATE POHYB_ SET DATUM = " & SQLDate(myHlavickaPrijemky.Datum) & ", DOKLAD = '" & Replace(txtCislo.Text, "'", "''") & "'"

        ExecuteActionCommand(myContext, SQL, False)

        If typ = 1 Then 'Jedna se o Prijemku

            Try
                ' Passes the document number, header date, staging table name, supplier and store
                ' ID to the procedure. SkladID.Value throws when no store is chosen, which lands
                ' in the Catch.
                ExecuteActionCommand(myContext, "spZalozPrijemku '" & Replace(VizDoklad, "'", "''") & "', " & SQLDate(myHlavickaPrijemky.Datum) & ", 'POHYB_', '" & Replace(myHlavickaPrijemky.Dodavatel, "'", "''") & "', " & CStr(myHlavickaPrijemky.SkladID.Value), False)
                Zapis = (Err.Number = 0)
                If Err.Number Then
                    ChyboveHlaseni("Záznam(y) se nepodařilo uložit do databáze:" & vbCrLf & vbCrLf & Err.Description)
                End If

                VytvorLogManualne(myContext, "POHYB", ChangeAction.Insert, $"Vytvoření příjemky - {VizDoklad}", 0)

            Catch ex As Exception
                ChyboveHlaseni("Záznam(y) se nepodařilo uložit do databáze:" & vbCrLf & vbCrLf & Err.Description)
            End Try
        Else
            Try
                ' Unlike the receipt branch, this one reads the date and partner from the text
                ' boxes, and CDate parses the date with the current culture.
                myContext.SpZalozVydejku(VizDoklad, CDate(txtDatum.Text), "POHYB_", txtDodavatel.Text, myHlavickaPrijemky.SkladID)
                Zapis = (Err.Number = 0)
                If Err.Number Then
                    ChyboveHlaseni("Záznam(y) se nepodařilo uložit do databáze:" & vbCrLf & vbCrLf & Err.Description)
                End If

                VytvorLogManualne(myContext, "POHYB", ChangeAction.Insert, $"Vytvoření výdejky - {VizDoklad}", 0)

            Catch ex As Exception
                ChyboveHlaseni("Záznam(y) se nepodařilo uložit do databáze:" & vbCrLf & vbCrLf & Err.Description)
            End Try
        End If

    End Function

    Function VseOK() As Boolean

        ' Only emptiness is checked here. A date that cannot be parsed still fails later in Zapis.
        If txtDatum.Text = "" Then
            ChyboveHlaseni("Datum příjemky musí být zadáno!")
            txtDatum.Focus()
            VseOK = False
        Else
            VseOK = True
        End If

    End Function

    Private Sub frmPrijemka_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        myContext = GetContext(False)

        bsHlavickaPrijemky.DataSource = myHlavickaPrijemky

        PripojCombo(cmbSklad, VsechnySklady, "ID", "NAZEV", bsHlavickaPrijemky, "SKLADID")

        'Vysyp Vsechny Pohyby
        ExecuteActionCommand(myContext, "TRUNCATE TABLE POHYB_", False)

        Center(Me)

        'Vsechny pohyby 1
        If VizDoklad <> "" Then
            ' The quantity is multiplied by typ inside the SQL text, and KLIENT is copied along
            ' with the other columns because it carries the store ID.
            SQL = "INSERT INTO POHYB_ (ID, DATUM, DOKLAD, POCET, CENA, PUJCOVNE, ZBOZI,KLIENT) " & _
                    "SELECT ID, DATUM, DOKLAD, " & CStr(typ) & " * POCET, CENA, PUJCOVNE, ZBOZI, KLIENT FROM POHYB WHERE DOKLAD = '" & Replace(VizDoklad, "'", "''") & "';"

            ExecuteActionCommand(myContext, SQL, False)
            Dim Dodavatel As String
            ' This uses a {0} parameter instead of string quoting. FirstOrDefault gives Nothing
            ' when no row matches.
            Dodavatel = myContext.ExecuteQuery(Of String)("SELECT ISNULL(LEGENDA,'') as LEGENDA FROM POHYB WHERE DOKLAD = {0};", VizDoklad).FirstOrDefault

            myHlavickaPrijemky.Dodavatel = NTS(Dodavatel)

        End If

        VsechnyPohyby = (From poh In myContext.POHYB_s)

        dbgData2.AutoGenerateColumns = False
        bsData.DataSource = VsechnyPohyby
        dbgData2.DataSource = bsData

        ' A new document gets today's date. An existing one takes its date and store from the
        ' first copied row, so First throws if VizDoklad matched no rows.
        If VizDoklad = "" Then
            myHlavickaPrijemky.Datum = Today
            ' the store the combo offers first, which Mono's combo doesn't hand to the header as .NET's does
            myHlavickaPrijemky.SkladID = CType(cmbSklad.SelectedValue, Integer?)
        Else
            myHlavickaPrijemky.Datum = VsechnyPohyby.First.DATUM.Value
            myHlavickaPrijemky.SkladID = VsechnyPohyby.First.KLIENT 'volal jsem to klient kvuli mapovani
        End If
        ' Mono's binding doesn't show a date set on the header after it was bound.
        txtDatum.DataBindings("Text").ReadValue()


        ' Mono sizes an auto-sized column over the new row before giving that row the column's cell, so
        ' the columns are added without it.
        dbgData2.AllowUserToAddRows = False
        ' Both branches build the same three columns. An issue hides the price column and the
        ' totals label and labels the partner as the customer.
        If typ = 1 Then

            dbgData2.Columns.Clear()

            dbgData2.Columns.Add(VytvorSloupecCombo("ZBOZI", "Zboží", "SELECT ID, NAZEV FROM ZBOZI ORDER BY NAZEV"))
            dbgData2.Columns.Add(VytvorSloupec("POCET", "Počet", DataGridViewContentAlignment.MiddleRight, "0.##", False))
            dbgData2.Columns.Add(VytvorSloupec("CENA", "Cena", DataGridViewContentAlignment.MiddleRight, "c", False))

            If VizDoklad = "" Then
                txtCislo.Text = "Nová"
            Else
                txtCislo.Text = VizDoklad
            End If

            dbgData2.Columns("CENA").Visible = True
            Me.Text = "Příjemka"
            lblDodOdb.Text = "Dodavatel:"
        Else

            dbgData2.Columns.Clear()

            dbgData2.Columns.Add(VytvorSloupecCombo("ZBOZI", "Zboží", "SELECT ID, NAZEV FROM ZBOZI ORDER BY NAZEV"))
            dbgData2.Columns.Add(VytvorSloupec("POCET", "Počet", DataGridViewContentAlignment.MiddleRight, "0.##", False))
            dbgData2.Columns.Add(VytvorSloupec("CENA", "Cena", DataGridViewContentAlignment.MiddleRight, "c", False))

            If VizDoklad = "" Then
                txtCislo.Text = "Nová"
                Me.Text = "Výdejka"
            ElseIf VizDoklad <> "" Then
                txtCislo.Text = VizDoklad
                Me.Text = "Výdejka (úprava)"
            End If

            dbgData2.Columns("CENA").Visible = False
            lblSoucty.Visible = False
            lblDodOdb.Text = "Odběratel:"
        End If
        dbgData2.AllowUserToAddRows = True

    End Sub

    Private Sub frmPrijemka_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try
            ' Deleting through the context and then truncating clears rows both in pending changes
            ' and in the table. Any exception is ignored, so closing is never blocked.
            myContext.POHYB_s.DeleteAllOnSubmit(VsechnyPohyby)
            SaveToDB(myContext, True, False)
            'Vysyp Vsechny Pohyby
            ExecuteActionCommand(myContext, "TRUNCATE TABLE POHYB_", False)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub _cmdX_0_Click(ByVal sender As Object, e As EventArgs) Handles _cmdX_0.Click
        ' Validate commits the focused control's value, and EndEdit pushes the current grid row
        ' into the entities before Zapis saves them.
        Validate()
        bsData.EndEdit()

        If VseOK() Then
            If Zapis() Then
                Me.Close()
            End If
        End If

    End Sub

    Private Sub _cmdX_1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _cmdX_1.Click
        Me.Close()
    End Sub

    Private Sub _cmdX_3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _cmdX_3.Click
        ' A typ other than 1 or -1 opens no help topic.
        Select Case typ
            Case VYDEJ : Napoveda("Vydej_zbozi_ze_skladu")
            Case PRIJEM : Napoveda("Prijeti_zbozi_na_sklad")
        End Select
    End Sub

    ''' <summary>
    ''' Handling the event with an empty body stops DataGridView from showing its default error
    ''' dialog for bad cell values.
    ''' </summary>
    Private Sub dbgData2_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dbgData2.DataError

    End Sub
End Class
