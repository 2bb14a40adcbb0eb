' Edit form for a document record that belongs to an event. A file chosen by the user is checked
' by the Dokumenty helper and its details are copied into the bound entity. On save, the record is
' stored with empty content, and a background thread then uploads the file bytes. That thread
' reports progress and completion through events, which are marshalled back to the UI thread; the
' completion event closes the form. The ID must be set before the form loads, because that sets up
' the context and entity that Load binds and hands to the helper.
Imports PELVALIX.modThreads
Imports PELVALIX.modDokumenty

Partial Public Class frmDokumentyUdalost
    Inherits frmBasicEdit
    Implements IEditForm

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Shown, AddressOf frmDokument_Shown
    End Sub

    Private tatoEntita As DOKUMENTYUDALOST = Nothing

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(value As Integer)
            ' Setting the ID also gets a fresh context. Load depends on it, so ID has to be
            ' assigned before the form is shown.
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New DOKUMENTYUDALOST
            Else
                tatoEntita = FindByID(Of DOKUMENTYUDALOST)(value, myContext)
            End If
        End Set
    End Property


    Private modified As Boolean = False
    Private filePath As String = ""    ' path k vybranému dokumentu

    Private dokument As Dokumenty

    Public Property Udalost As Integer = 0

    Private Sub frmDokument_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The helper shares the context created in the ID setter, so the upload works against the
        ' same context as the bound entity.
        dokument = New Dokumenty(myContext, "DOKUMENTYUDALOST", "SpLoadDokumentUdalost", "SpSaveDokumentUdalost")
        AddHandler dokument.UpdateProgressBarEvent, AddressOf UpdateProgressBarThread
        AddHandler dokument.KonecNahravani, AddressOf KonecNahravaniThread
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
        Me.MdiParent = frmStart
        lblMaxVelikost.Text = modDokumenty.MaxUploadFileSizeText
        PridejSuperToolTipMaxUpload(lblMaxVelikost)
    End Sub

    Private DelegateUpdateProgressBar As New CallBackDelegate1(AddressOf UpdateProgressBar)
    Private DelegateKonecNahravani As New CallBackDelegate(AddressOf KonecNahravani)

    ''' <summary>
    ''' This is raised on the upload thread. Invoke runs the update on the UI thread and blocks the
    ''' caller until the bar has changed.
    ''' </summary>
    Private Sub UpdateProgressBarThread(ByVal status As Integer)
        Me.Invoke(DelegateUpdateProgressBar, status)
    End Sub

    Private Sub UpdateProgressBar(ByVal value As Object)
        prbBar.Value = value
    End Sub

    ''' <summary>
    ''' Also raised on the upload thread. The form is closed through Invoke for the same thread
    ''' reason.
    ''' </summary>
    Private Sub KonecNahravaniThread()
        Me.Invoke(DelegateKonecNahravani)
    End Sub

    Private Sub KonecNahravani()
        Me.Close()
    End Sub

    Private Sub btnSoubor_Click(sender As Object, e As EventArgs) Handles btnSoubor.Click
        OpenFD.Title = "Nahrát dokument"
        OpenFD.FileName = ""
        OpenFD.Filter = "Všechny soubory|*.*"
        If OpenFD.ShowDialog() = DialogResult.OK Then
            ' This local shadows the field. The field is only overwritten below, once the check
            ' passes.
            Dim filePath As String = OpenFD.FileName
            If System.IO.File.Exists(filePath) Then
                Dim kontrola As KontrolaDokumentuVysledek = dokument.KontrolaDokumentu(filePath)
                If kontrola.status Then
                    modified = True
                    txtPopis.Enabled = True
                    Me.filePath = filePath  ' nastavíme cestu k vybranému dokumentu, pokud je vše ok, jinak dokument nepoužijeme
                    ' The description taken from the check result is cut to at most 260
                    ' characters.
                    tatoEntita.POPIS = Strings.Left(kontrola.popis, 260)
                    tatoEntita.SOUBOR = kontrola.dokument
                    tatoEntita.VELIKOST = kontrola.VelikostKb
                    tatoEntita.VLOZENO = DateTime.Now
                    tatoEntita.ORIGINALPC = System.Environment.MachineName
                    tatoEntita.ORIGINALURL = filePath
                    ' The bar maximum is the size in bytes, rounded down to a whole buffer and
                    ' then raised by one buffer. For example, with VELIKOST 10 and a bufferSize of
                    ' 4096: 10240 \ 4096 = 2, plus 1 gives 3, and 3 × 4096 = 12288.
                    prbBar.Maximum = ((tatoEntita.VELIKOST * 1024L \ modDokumenty.bufferSize) + 1) * modDokumenty.bufferSize
                End If
            Else
                ChyboveHlaseni($"Soubor: '{filePath}' neexistuje. Zvolte prosím jiný dokument.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' A chosen file is stored as the record with an empty document; its bytes follow in pieces on another thread (the
    ''' bar shows how far), whose end closes the form.
    ''' </summary>
    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' If no file was chosen, this is an ordinary save.
        If Not modified Then Return MyBase.SaveData(AndClose)
        ' Content is saved empty here. The real bytes arrive later from the upload thread.
        tatoEntita.DOKUMENT = New System.Data.Linq.Binary({})
        tatoEntita.MD5HASH = GetMD5HashFromFile(filePath)
        tatoEntita.ETAG = GetEtagFromFile(filePath, 16)
        ' The save runs without closing, so that the record's ID is available to the upload. The
        ' form closes only when the upload ends.
        If Not MyBase.SaveData(False) Then Return False
        ' Clearing the flag keeps a second save from starting another upload.
        modified = False
        ' Controls stay disabled while the upload runs. Nothing re-enables them before the form
        ' closes.
        enableControls(False)
        Dim nahravani As New Threading.Thread(AddressOf dokument.UploadDokument)
        nahravani.Start(New UploadDokumentParam(tatoEntita.ID, tatoEntita.SOUBOR, filePath, tatoEntita.MD5HASH, tatoEntita.ETAG, tatoEntita.VELIKOST))
        Return True
    End Function

    Private Sub frmHelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Dokumenty")
    End Sub

    Protected Sub enableControls(ByVal enable As Boolean)
        ' Only the form's direct children are disabled. Controls nested inside them follow their
        ' parent's state.
        For Each control As Control In Me.Controls
            control.Enabled = enable
        Next
    End Sub


    ''' <summary>
    ''' A new document belongs to the event it was opened from (Udalost, set before Show); 0 means
    ''' none was given. A stored document keeps its link.
    ''' </summary>
    Private Sub frmDokument_Shown(sender As Object, e As EventArgs)
        If tatoEntita.ID = 0 AndAlso Udalost > 0 Then tatoEntita.UDALOST = Udalost
    End Sub

End Class
