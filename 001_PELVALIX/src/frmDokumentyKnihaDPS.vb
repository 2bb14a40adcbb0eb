' Edit form for a document record tied to a DPS book entry, which saves in two stages. The ID
' setter creates a fresh context and either a new entity or the stored one. Load binds that entity
' and builds the Dokumenty helper on the same context. Picking a file checks it through the helper
' and fills in the metadata. SaveData writes the record, then starts a worker thread that uploads
' the bytes and reports progress and completion through events, which are marshalled to the UI
' thread.
Imports System.Data.Linq
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports System.Windows.Forms

Public Class frmDokumentyKnihaDPS
    Inherits frmBasicEdit
    Implements IEditForm


    Private tatoEntita As DOKUMENTYKNIHADP = Nothing
    Private modified As Boolean = False
    Private filePath As String = ""
    Private _KnihaDPS As Integer = 0
    Private dokument As Dokumenty

    ''' <summary>
    ''' The delegates are built once so that the worker thread can pass them to Invoke.
    ''' </summary>
    Private DelegateUpdateProgressBar As New CallBackDelegate1(AddressOf UpdateProgressBar)
    Private DelegateKonecNahravani As New CallBackDelegate(AddressOf KonecNahravani)

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Shown, AddressOf frmDokument_Shown
    End Sub

    ''' <summary>
    ''' ID must be set before Load, because Load binds tatoEntita and hands myContext to Dokumenty.
    ''' A value of 0 gives an unsaved entity whose ID stays 0 until saved.
    ''' </summary>
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            myContext = mod9.GetContext()
            If value = 0 Then
                tatoEntita = New DOKUMENTYKNIHADP()
            Else
                tatoEntita = mod9.FindByID(Of DOKUMENTYKNIHADP)(value, myContext)
            End If
        End Set
        Get
            Return If(tatoEntita Is Nothing, 0, tatoEntita.ID)
        End Get
    End Property

    Public Property KnihaDPS() As Integer
        Get
            Return _KnihaDPS
        End Get
        Set(ByVal value As Integer)
            _KnihaDPS = value
        End Set
    End Property

    Private Sub frmDokument_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dokument = New Dokumenty(myContext, "DOKUMENTYKNIHADPS", "SpLoadDokumentKnihaDPS", "SpSaveDokumentKnihaDPS")
        AddHandler dokument.UpdateProgressBarEvent, AddressOf UpdateProgressBarThread
        AddHandler dokument.KonecNahravani, AddressOf KonecNahravaniThread
        bsData.DataSource = tatoEntita
        mod9.NastavMaxLength(Me)
        lblMaxVelikost.Text = MaxUploadFileSizeText
        PridejSuperToolTipMaxUpload(lblMaxVelikost)
    End Sub

    Private Sub UpdateProgressBarThread(ByVal status As Integer)
        ' The helper raises this event on the upload thread, so Invoke runs the update on the UI
        ' thread and waits for it, since controls may only be touched from the thread that owns
        ' them.
        Me.Invoke(DelegateUpdateProgressBar, status)
    End Sub

    Private Sub UpdateProgressBar(ByVal value As Object)
        prbBar.Value = CInt(value)
    End Sub

    Private Sub KonecNahravaniThread()
        Me.Invoke(DelegateKonecNahravani)
    End Sub

    Private Sub KonecNahravani()
        ' The form closes only when the upload reports its end, not when SaveData returns.
        Me.Close()
    End Sub

    Private Sub btnSoubor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoubor.Click


        OpenFD.Title = "Nahrát dokument"
        OpenFD.FileName = ""
        OpenFD.Filter = "Všechny soubory|*.*"

        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim FName As String = OpenFD.FileName
            If System.IO.File.Exists(FName) Then

                ' If the helper rejects the file, nothing is changed and modified keeps its
                ' earlier value.
                Dim vysledek As KontrolaDokumentuVysledek = dokument.KontrolaDokumentu(FName)

                If vysledek.status = True Then
                    modified = True
                    txtPopis.Enabled = True
                    filePath = FName
                    tatoEntita.POPIS = Strings.Left(vysledek.popis, 260)
                    tatoEntita.SOUBOR = vysledek.dokument
                    tatoEntita.VELIKOST = vysledek.VelikostKb
                    tatoEntita.VLOZENO = Date.Now

                    tatoEntita.ORIGINALPC = Environment.MachineName
                    tatoEntita.ORIGINALURL = FName

                    ' The bar maximum is the size in bytes rounded up to whole buffers, plus a
                    ' spare one. For example, with bufferSize 4096 and 10 KB: 10240 \ 4096 = 2,
                    ' plus 1 is 3, times 4096 is 12288. An exact 8 KB file also gets 12288.
                    prbBar.Maximum = CInt(((tatoEntita.VELIKOST * 1024L) \ bufferSize + 1L) * bufferSize)  ' nastavení max hodnoty progres baru - je třeba přepočítat z Kb na byte
                End If
            Else
                ChyboveHlaseni(String.Format("Soubor: '{0}' neexistuje. Zvolte prosím jiný dokument.", FName))
            End If
        End If
    End Sub

    ''' <summary>
    ''' A chosen file is stored as the record with an empty document; its bytes follow in pieces on another thread (the
    ''' bar shows how far), whose end closes the form.
    ''' </summary>
    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' With no new file chosen, this is an ordinary save of the edited fields.
        If Not modified Then Return MyBase.SaveData(AndClose)
        tatoEntita.DOKUMENT = New System.Data.Linq.Binary({})
        tatoEntita.MD5HASH = GetMD5HashFromFile(filePath)
        tatoEntita.ETAG = GetEtagFromFile(filePath, 16)
        ' Saving first, without closing, gives a new entity its ID, which the upload parameters
        ' need. If the save fails, nothing is uploaded and the form stays open.
        If Not MyBase.SaveData(False) Then Return False
        ' Clearing the flag stops a later save from starting a second upload.
        modified = False
        ' Top-level controls are disabled, so the record cannot be edited or saved again while the
        ' upload runs.
        enableControls(False)
        Dim nahravani As New Threading.Thread(AddressOf dokument.UploadDokument)
        nahravani.Start(New UploadDokumentParam(tatoEntita.ID, tatoEntita.SOUBOR, filePath, tatoEntita.MD5HASH, tatoEntita.ETAG, tatoEntita.VELIKOST))
        Return True
    End Function

    Private Sub frmHelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("Dokumenty")
    End Sub

    Protected Sub enableControls(ByVal enable As Boolean)
        For Each ctrl As Control In Me.Controls
            ctrl.Enabled = enable
        Next
    End Sub

    ''' <summary>
    ''' A new document belongs to the DPS book entry it was opened from (KnihaDPS, set before Show); 0 means
    ''' none was given. A stored document keeps its link.
    ''' </summary>
    Private Sub frmDokument_Shown(sender As Object, e As EventArgs)
        If tatoEntita.ID = 0 AndAlso KnihaDPS > 0 Then tatoEntita.KNIHADPS = KnihaDPS
    End Sub

End Class
