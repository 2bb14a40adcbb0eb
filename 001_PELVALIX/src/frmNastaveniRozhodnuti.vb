''' <summary>
''' Edits, in a grid, the records that hold a contract type's name, next sequence number, number
''' format and template file. Load takes its own data context and binds the records, ordered by
''' name, through a binding source, with four columns built by hand. The OK button drops blank new
''' rows, saves through that same context and closes. A help button lists the codes the number
''' format may contain. The file also holds a small record of surname, first name and address.
''' </summary>
Friend Class frmNastaveniRozhodnuti
    Private IsInitializing As Boolean = True
    ''' <summary>
    ''' Stays Nothing until Load runs, and the OK handler needs it set.
    ''' </summary>
    Private myContext As DDataContext = Nothing

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        InitializeComponent()
        IsInitializing = False
        ' The form opens inside the start form, which is shown so that it exists as the parent.
        MdiParent = frmStart
        frmStart.Show()
    End Sub
    Private Sub cmdMakra_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMakra.Click
        InformacniHlaseni("Při zadávání formátu jednacího čísla a spisové značky můžete použít některé znaky, které budou při vydání smlouvy v jednacím čísle nahrazeny skutečnými údaji. " & vbCrLf & vbCrLf &
                      "· # - představuje pořadové číslo smlouvy" & vbCrLf &
                      "· #### - představuje pořadové číslo smlouvy ve čtyřciferném formátu" & vbCrLf &
                      "· USR - představuje třípísmennou zkratku přihlášeného uživatele" & vbCrLf &
                      "· YY - aktuální rok ve dvojčíselném formátu" & vbCrLf &
                      "· YYYY - aktuální rok ve čtyřčíselném formátu" & vbCrLf &
                      "· MM - aktuální měsíc ve dvojčíselném formátu" & vbCrLf & vbCrLf &
                      "· KARTA - u spisové značky převezme údaj z karty klienta" & vbCrLf)
    End Sub

    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        ' Grid edits are saved only here, through the same context that loaded them. Closing the
        ' form any other way skips this save.
        ' Mono's grid adds an empty template each time its new row is entered; such a row is not stored.
        For Each prazdna In myContext.GetChangeSet.Inserts.OfType(Of RSABLONA).Where(Function(s) s.NAZEV Is Nothing).ToList
            myContext.RSABLONAs.DeleteOnSubmit(prazdna)
        Next
        SaveToDB(myContext, True, False)
        Me.Close()
    End Sub

    Private Sub frmNastaveniRozhodnuti_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        myContext = GetAnotherContext()
        ' The query runs when the binding source reads it, and it tracks its entities in
        ' myContext.
        bsRsablona.DataSource = From sab As RSABLONA In myContext.RSABLONAs
                          Order By sab.NAZEV
                          Select sab
        ' Without this the grid would add a column for every property, beside the four built
        ' below.
        dbgData.AutoGenerateColumns = False
        dbgData.Columns.Clear()
        ' Mono sizes an added column over the new-item row before that row gets its cell, so the
        ' row is left out while the columns are added.
        dbgData.AllowUserToAddRows = False
        dbgData.Columns.Add(VytvorSloupec("NAZEV", "Název typu smlouvy", DataGridViewContentAlignment.MiddleLeft, "", False))

        dbgData.Columns.Add(VytvorSloupec("CISLO", "Pořadové číslo další smlouvy", DataGridViewContentAlignment.MiddleLeft, "", False))

        dbgData.Columns.Add(VytvorSloupec("CJEDNACI", "Formát čísla smlouvy", DataGridViewContentAlignment.MiddleLeft, "", False))

        dbgData.Columns.Add(VytvorSloupec("FILENAME", "Šablona smlouvy", DataGridViewContentAlignment.MiddleLeft, "", False))
        ' Turned back on only after all columns exist, so users can still add records.
        dbgData.AllowUserToAddRows = True


        ' Bound last, so that the rows fill the columns already in place.
        dbgData.DataSource = bsRsablona
    End Sub

    Private Sub dbgData_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbgData.CellContentClick

    End Sub

    Private Sub dbgData_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dbgData.DataError
        ' Shows the exception's message, or a general one when there is none, in place of the
        ' grid's own error dialog.
        VystrazneHlaseni(If(e.Exception IsNot Nothing, e.Exception.Message, "Zadaná hodnota není platná."))
    End Sub

End Class

''' <summary>
''' Holds a surname, first name and address; the constructor always sets ID to 0.
''' </summary>
Friend Class TestData

    Public Property ID As Integer
    Public Property Příjmení As String
    Public Property Jméno As String 

    Public Property Adresa As String

    Public Sub New(ByVal prijmeni As String, ByVal jmeno As String, ByVal adresa As String)
        Me.ID = 0

        Me.Příjmení = prijmeni
        Me.Jméno = jmeno
        Me.Adresa = adresa
    End Sub
End Class
