' Edit form for one KNIHADP record, shown as an MDI child of the start window. The ID setter opens
' a new context and loads or creates the entity. Load then binds the DPS combo, two address
' controls and bsData to it, and builds the Dokumenty helper on the same context. ID must
' therefore be set before the form loads. The documents tab lists attached documents through a
' stored procedure. Its buttons add, edit, open or delete a document, and each one saves the
' record first through SaveData(False).
Imports System.Data.Linq
Imports System.ComponentModel
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient

Friend Class frmKnihaDPS
    Inherits frmBasicEdit
    Implements IEditForm
    ''' <summary>
    ''' Assigned only by the ID setter. Load dereferences it, so the form cannot be shown before ID
    ''' is set.
    ''' </summary>
    Private tatoEntita As KNIHADP
    Private myUserSettings As clsKonfiguraceUser = Nothing
    Private dokument As Dokumenty

    ''' <summary>
    ''' Shows the MDI parent as well, so the child always has a visible container.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        MdiParent = My.Forms.frmStart
        My.Forms.frmStart.Show()
    End Sub

    ''' <summary>
    ''' Each assignment replaces myContext with a fresh one from GetContext(True). A value of 0
    ''' creates an unsaved KNIHADP; any other value looks the record up in that new context. The
    ''' getter returns 0 both when no entity is set and when the entity is new.
    ''' </summary>
    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New KNIHADP()
            Else
                tatoEntita = mod9.FindByID(Of KNIHADP)(value, myContext)
            End If
        End Set
        Get
            Dim result As Integer
            If tatoEntita Is Nothing Then
                result = 0
            Else
                result = tatoEntita.ID
            End If
            Return result
        End Get
    End Property

    Private Sub frmKnihaDPS_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The combo is bound before bsData receives its DataSource.
        PripojCombo(cmbDPS, VsechnaDPS, "ID", "NAZEV", bsData, "DPS")

        If tatoEntita.ID = 0 Then
            Me.Text = "Nový obyvatel DPS"
        Else
            Me.Text = "Obyvatel DPS - " & tatoEntita.PRAJM
        End If

        ' The helper works in the same context as the entity. It is given the document table name
        ' and the stored procedures used to load and save file contents.
        dokument = New Dokumenty(myContext, "DOKUMENTYKNIHADPS", "SpLoadDokumentKnihaDPS", "SpSaveDokumentKnihaDPS")

        ' One map start point is taken from the former address and passed to both address
        ' controls.
        Dim mapBod As GPS = clsAdresyValidaceBase.VratVychoziBod(myContext, tatoEntita.DRIVEMESTO, tatoEntita.DRIVEULICE, tatoEntita.DRIVEPSC)
        adrDrive.BindAll(bsData, "DRIVEMESTO", "DRIVEULICE", "DRIVEPSC", "ADRESADRIVE_VALID", Nothing, Nothing, mapBod)
        adrPR.BindAll(bsData, "PRMESTO", "PRULICE", "PRPSC", "ADRESAPR_VALID", Nothing, Nothing, mapBod)

        ' The DataSource is assigned only after the combo and both address controls have been
        ' bound to bsData.
        bsData.DataSource = tatoEntita

        mod9.NastavMaxLength(Me)

        myUserSettings = clsKonfiguraceUser.GetSingleton()
        AddHandler tatoEntita.PropertyChanged, AddressOf myObyvatel_PropertyChanged

    End Sub

    ''' <summary>
    ''' This also handles Activated, so coming back to the form while the documents tab is selected
    ''' reloads the grid.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged, MyBase.Activated
        Dim name As String = Me.TabControl1.SelectedTab.Name
        Select Case name
            Case "tabDokumenty"
                NatahniDokumenty()
        End Select
    End Sub

    Private Sub frmKnihaDPS_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        dokument.KontrolaDokumentu()
    End Sub

    Private Sub myObyvatel_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Validate and EndEdit push pending control edits into tatoEntita before the base class saves.
    ''' The method never vetoes the save.
    ''' </summary>
    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        bsData.EndEdit()

        Return True
    End Function

    Private Sub NatahniDokumenty()
        BeginInitDXGrid(grdDokumenty)
        ' For a record that has not been saved yet, the procedure is called with ID 0.
        Dim seznamDokumentu As ISingleResult(Of SpSeznamDokumentyKnihaDPSResult) = myContext.SpSeznamDokumentyKnihaDPS(tatoEntita.ID)

        NatahniDataDXGrid(grdDokumenty, seznamDokumentu, myUserSettings, Nothing, False, Nothing, False)
        EndInitDXGrid(grdDokumenty)

    End Sub

    Private Sub btnPridatDokument_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPridatDokument.Click
        ' The record is saved before the child form opens. If the save fails, nothing opens.
        If Me.SaveData(False) Then
            Dim cForm As New frmDokumentyKnihaDPS
            cForm.ID = 0
            cForm.KnihaDPS = tatoEntita.ID
            cForm.Show()
        End If
    End Sub


    Private Sub btnVlastnostiDokument_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnVlastnostiDokument.Click
        If Me.SaveData(False) Then
            ' Only a positive focused-row ID continues; otherwise the click does nothing.
            Dim DokID As Integer = GetFocusedRowID(grdDokumentyView, "ID")
            If DokID > 0 Then
                Dim cForm As New frmDokumentyKnihaDPS
                cForm.ID = DokID
                cForm.Show()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Double-clicking a grid row takes the same path.
    ''' </summary>
    Private Sub btnOtevritDokument_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOtevritDokument.Click, grdDokumentyView.DoubleClick
        If Me.SaveData(False) Then
            Dim DokID As Integer = GetFocusedRowID(grdDokumentyView, "ID")
            If DokID > 0 Then
                Dim dokPH As DOKUMENTYKNIHADP = Nothing
                dokPH = FindDokumentKnihaDPS(DokID, myContext)
                Dim paramDokument As New DownloadDokumentParam(dokPH.ID, dokPH.SOUBOR, dokPH.S3)
                ' The download returns Nothing when no file is obtained. Otherwise the file is
                ' opened with its shell association.
                Dim fInfo As System.IO.FileInfo = dokument.DownloadDokument(paramDokument)
                If Not fInfo Is Nothing Then
                    Process.Start(fInfo.FullName)
                End If
            End If
        End If
    End Sub

    Private Sub btnOdstranitDokument_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOdstranitDokument.Click
        If Me.SaveData(False) Then
            Dim DokID As Integer = GetFocusedRowID(grdDokumentyView, "ID")
            If DokID > 0 Then
                If DotazovaciHlaseni("Opravdu chcete odstranit tento dokument?") = vbYes Then
                    Dim dokPH As DOKUMENTYKNIHADP = FindDokumentKnihaDPS(DokID, myContext)
                    Dim paramDokument As New DeleteDokumentParam(dokPH.ID, dokPH.SOUBOR)

                    ' The stored file is removed first. The database row is deleted and saved only
                    ' when that removal succeeds, and then the grid is reloaded.
                    If dokument.DeleteDokument(paramDokument) Then
                        myContext.DOKUMENTYKNIHADPS.DeleteOnSubmit(dokPH)
                        Call SaveToDB(myContext, True, False)
                        NatahniDokumenty()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The help topic follows the tab that is currently selected.
    ''' </summary>
    Private Sub frmHelpRequested(sender As System.Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        If TabControl1.SelectedTab Is tabDokumenty Then
            Napoveda("Dokumenty")
        Else
            Napoveda("Evidence_obyvatele_DPS")
        End If
    End Sub
End Class
