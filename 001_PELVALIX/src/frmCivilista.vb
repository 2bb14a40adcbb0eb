''' <summary>
''' Edits one CIVILISTA record. Setting ID opens a data context and either creates a new record (ID
''' 0) or loads the existing one. ID must therefore be set before the form loads, because the Load
''' handler binds the combos, the address control and bsData to that record. prepareToSave pushes
''' pending control edits into the record, a button opens a calendar form for the chosen month, and
''' the F1 help topic depends on the active tab.
''' </summary>
Public Class frmCivilista
    Implements IEditForm


    Private tatoEntita As CIVILISTA

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New CIVILISTA()
            Else
                tatoEntita = FindByID(Of CIVILISTA)(value, myContext)
            End If
        End Set
        Get
            ' Assigning to ID inside Get sets the return value, so a form without a record reports
            ' 0.
            If tatoEntita Is Nothing Then
                ID = 0
            Else
                ID = tatoEntita.ID
            End If
        End Get
    End Property

    Private Sub frmCivilista_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        PripojComboImage(Me.cmbTrasa2, (CreateTrasyDictionary(myContext, False)), Me.bsData, "TRASA", (CreateTrasyImageList(myContext, False)), True)
        cmbTrasa2.Properties.NullText = "(bez trasy)"
        PripojCombo(Me.cmbTypObeda, VsechnaCislaObedu, "id", "nazev", Me.bsData, "CISOBEDA")
        upDownMesic.Value = Month(Now)
        upDownRok.Value = Year(Now)

        ' The address control's starting point comes from the record's stored city, street and
        ' postal code.
        Dim vychoziUzel As GPS = clsAdresyValidaceBase.VratVychoziBod(myContext, tatoEntita.MESTO, tatoEntita.ULICE, tatoEntita.PSC)
        AdresaCivilista.BindAll(bsData, "MESTO", "ULICE", "PSC", "ADRESA_VALID", Nothing, Nothing, vychoziUzel)

        ' The record becomes the data source only after every binding on bsData has been declared.
        Me.bsData.DataSource = Me.tatoEntita

        NastavMaxLength(Me) ' Nastavení MAXLENGTH
        AddHandler tatoEntita.PropertyChanged, AddressOf _tentoPracovnik_PropertyChanged
    End Sub
    Private Sub _tentoPracovnik_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs)
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate commits the focused control's pending value, then EndEdit writes the current
        ' edit into the record; returning True lets the save continue.
        Me.Validate()

        Me.bsData.EndEdit()
        Return True
    End Function


    Private Sub cmdPrihlasit_Click(sender As System.Object, e As EventArgs) Handles cmdPrihlasit.Click

        ' The calendar receives the first day of the chosen month, e.g. year 2030 and month 5 give
        ' DateSerial(2030, 5, 1).
        Dim frm1 As New frmKalendarC With {.MdiParent = frmStart, .TentoCivilista = tatoEntita, .Mesic = DateSerial(CInt(upDownRok.Value), CInt(upDownMesic.Value), 1)}
        frm1.Show()

    End Sub

    Private Sub frmHelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        If SSTab1.SelectedTab Is tabUdaje Then
            Napoveda("Evidence_cizich_stravniku")
        ElseIf SSTab1.SelectedTab Is tabObedy Then
            Napoveda("Obedy_cizich_stravniku")
        Else
            Napoveda("Evidence_cizich_stravniku")
        End If
    End Sub
End Class
