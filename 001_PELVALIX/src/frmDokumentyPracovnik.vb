' Edits one worker-document record and uploads a chosen file into it. Setting ID loads the record
' or creates a new one, and Load then binds it and builds a Dokumenty helper whose progress and
' finish events it subscribes to. Picking a file runs the helper's check and fills the record's
' fields. Saving writes the record first and then starts a background thread that sends the file's
' bytes. That thread's events reach the UI through Invoke, moving the progress bar and finally
' closing the form, so ID must be set before the form loads.
Partial Public Class frmDokumentyPracovnik
    Inherits frmBasicEdit
    Implements IEditForm

    Private tatoEntita As DOKUMENTYPRACOVNIK = Nothing
    ''' <summary>
    ''' Becomes True only after a chosen file passes the check, and tells SaveData whether an upload
    ''' is due.
    ''' </summary>
    Private modified As Boolean = False
    ''' <summary>
    ''' The chosen file's path, read again by SaveData for the hash, the ETag and the upload itself.
    ''' </summary>
    Private filePath$ = ""

    Public Sub New()
        InitializeComponent()
        AddHandler Shown, AddressOf frmDokument_Shown
    End Sub

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            ' Load later hands this same context to the Dokumenty helper, so the record and the
            ' upload share it.
            myContext = GetContext()
            If value = 0 Then
                tatoEntita = New DOKUMENTYPRACOVNIK
            Else
                tatoEntita = FindByID(Of DOKUMENTYPRACOVNIK)(value, myContext)
            End If
        End Set
        Get
            ' Returns 0 while no record has been set.
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property

    Private _Pracovnik As Integer = 0
    Public Property Pracovnik As Integer
        Get
            Return _Pracovnik
        End Get
        Set(value As Integer)
            _Pracovnik = value
        End Set
    End Property

    Private dokument As Dokumenty

    ' Callback delegáti pro UI threads
    Dim DelegateUpdateProgressBar As CallBackDelegate1 = New CallBackDelegate1(AddressOf UpdateProgressBar)
    ''' <summary>
    ''' Both delegates point at UI-thread methods and are only invoked through Me.Invoke by the
    ''' *Thread wrappers below.
    ''' </summary>
    Dim DelegateKonecNahravani As CallBackDelegate = New CallBackDelegate(AddressOf KonecNahravani)

    Private Sub frmDokument_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        dokument = New Dokumenty(myContext, "DOKUMENTYPRACOVNIK", "SpLoadDokumentPracovnik", "SpSaveDokumentPracovnik")
        AddHandler dokument.UpdateProgressBarEvent, AddressOf UpdateProgressBarThread
        AddHandler dokument.KonecNahravani, AddressOf KonecNahravaniThread

        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
        lblMaxVelikost.Text = MaxUploadFileSizeText
        PridejSuperToolTipMaxUpload(lblMaxVelikost)
    End Sub

    ''' <summary>
    ''' Runs on the upload thread; Invoke waits until UpdateProgressBar has run on the UI thread,
    ''' because controls may only be changed there.
    ''' </summary>
    Private Sub UpdateProgressBarThread(status%)
        Me.Invoke(DelegateUpdateProgressBar, status)
    End Sub
    Private Sub UpdateProgressBar(value)
        prbBar.Value = CInt(value)
    End Sub

    ''' <summary>
    ''' The finish event is marshalled the same way, so Close runs on the form's own thread.
    ''' </summary>
    Private Sub KonecNahravaniThread()
        Me.Invoke(DelegateKonecNahravani)
    End Sub
    Private Sub KonecNahravani()
        Close()
    End Sub

    Private Sub btnSoubor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoubor.Click
        OpenFD.Title = "Nahrát dokument"
        OpenFD.FileName = ""
        OpenFD.Filter = "Všechny soubory|*.*"

        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim file$ = OpenFD.FileName
            If IO.File.Exists(file) Then
                ' Kontrolujeme dokument
                Dim result = dokument.KontrolaDokumentu(file)
                If result.status Then
                    ' Dokument je v pořádku
                    modified = True
                    txtPopis.Enabled = True
                    filePath = file
                    tatoEntita.POPIS = Strings.Left(result.popis, 260)
                    tatoEntita.SOUBOR = result.dokument
                    tatoEntita.VELIKOST = result.VelikostKb
                    tatoEntita.VLOZENO = Date.Now
                    tatoEntita.ORIGINALPC = System.Environment.MachineName
                    tatoEntita.ORIGINALURL = file

                    ' Rounds the size in bytes down to whole buffers and adds one more; with 10 KB
                    ' and a bufferSize of 4096, 10240 \ 4096 = 2, then (2 + 1) × 4096 = 12288.
                    prbBar.Maximum = CInt(((tatoEntita.VELIKOST * 1024) \ bufferSize + 1) * bufferSize)
                End If
            Else
                ChyboveHlaseni(String.Format("Soubor: '{0}' neexistuje. Zvolte prosím jiný dokument.", file))
            End If
        End If
    End Sub

    ''' <summary>
    ''' A chosen file is stored as the record with an empty document; its bytes follow in pieces on another thread (the
    ''' bar shows how far), whose end closes the form.
    ''' </summary>
    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' With no new file, only the edited fields are saved, honouring AndClose.
        If Not modified Then Return MyBase.SaveData(AndClose)
        tatoEntita.DOKUMENT = New System.Data.Linq.Binary({})
        tatoEntita.MD5HASH = GetMD5HashFromFile(filePath)
        tatoEntita.ETAG = GetEtagFromFile(filePath, 16)
        ' The base save must not close the form, since closing waits for the upload's end; on
        ' failure modified stays True and no upload starts.
        If Not MyBase.SaveData(False) Then Return False
        modified = False
        ' Blocks further edits and saves while the upload runs; controls inside containers follow
        ' their parent's Enabled state.
        enableControls(False)
        Dim nahravani As New Threading.Thread(AddressOf dokument.UploadDokument)
        nahravani.Start(New UploadDokumentParam(tatoEntita.ID, tatoEntita.SOUBOR, filePath, tatoEntita.MD5HASH, tatoEntita.ETAG, tatoEntita.VELIKOST))
        Return True
    End Function

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Dokumenty")
    End Sub

    Protected Sub enableControls(ByVal enable As Boolean)
        For Each child As Control In Me.Controls
            child.Enabled = enable
        Next
    End Sub
    ''' <summary>
    ''' A new document belongs to the worker it was opened from (Pracovnik, set before Show); 0 means
    ''' none was given. A stored document keeps its link.
    ''' </summary>
    Private Sub frmDokument_Shown(sender As Object, e As EventArgs)
        If tatoEntita.ID = 0 AndAlso Pracovnik > 0 Then tatoEntita.PRACOVNIK = Pracovnik
    End Sub

End Class
