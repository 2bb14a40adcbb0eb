''' <summary>
''' Edit form for a document record linked to a check. The ID setter loads or creates the entity,
''' Load binds it and subscribes to the uploader's progress and finish events, and choosing a file
''' checks it and fills the record's metadata. Saving stores the record first and then starts the
''' byte upload on a worker thread. Worker events reach the UI thread through Invoke, and the finish
''' event closes the form. The modified flag and filePath carry the chosen file from the button
''' click to SaveData.
''' </summary>
Public Class frmDokumentKontrola
    Inherits frmBasicEdit
    Implements IEditForm

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Shown, AddressOf frmDokument_Shown
    End Sub

#Region " Code pro editaci ID "
    Private tatoEntita As DOKUMENTYKONTROLA = Nothing

    Private modified As Boolean = False

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            ' Each assignment takes a new context. The value 0 creates an unsaved entity whose ID
            ' stays 0, and the Shown handler relies on that.
            myContext = GetContext()
            If value = 0 Then
                tatoEntita = New DOKUMENTYKONTROLA
            Else
                tatoEntita = FindByID(Of DOKUMENTYKONTROLA)(value, myContext)
            End If
        End Set

        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property
#End Region

    Dim filePath As String = ""

    Dim _Kontrola As Integer = 0
    Public Property Kontrola() As Integer
        Get
            Return _Kontrola
        End Get
        Set(ByVal value As Integer)
            _Kontrola = value
        End Set
    End Property


    Private dokument As Dokumenty

    Private Sub frmDokument_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The uploader is built on the context set by the ID setter, so ID has to be assigned
        ' before the form loads.
        dokument = New Dokumenty(myContext, "DOKUMENTYKONTROLA", "SpLoadDokumentKontrola", "SpSaveDokumentKontrola")

        AddHandler dokument.UpdateProgressBarEvent, AddressOf UpdateProgressBarThread
        AddHandler dokument.KonecNahravani, AddressOf KonecNahravaniThread

        bsData.DataSource = tatoEntita

        NastavMaxLength(Me)
        lblMaxVelikost.Text = MaxUploadFileSizeText
        PridejSuperToolTipMaxUpload(lblMaxVelikost)
    End Sub

#Region " Vlákno pro UpdateProgressBar "
    ''' <summary>
    ''' Vlákno upadate progress bar
    ''' </summary>
    Private Sub UpdateProgressBarThread(ByVal status As Integer)
        ' The event comes from the thread started in SaveData; Invoke runs the update on the UI
        ' thread and blocks the worker until it finishes.
        Me.Invoke(DelegateUpdateProgressBar, status)
    End Sub

    ''' <summary>
    ''' Delagát vlákna - update progress barer
    ''' </summary>
    Private DelegateUpdateProgressBar As New CallBackDelegate1(AddressOf UpdateProgressBar)

    ''' <summary>
    ''' vlastní update progress baru
    ''' </summary>
    Private Sub UpdateProgressBar(value)
        ' The value has to stay within the Maximum set when the file was chosen, or the
        ' ProgressBar throws ArgumentOutOfRangeException.
        prbBar.Value = CInt(value)
    End Sub
#End Region

#Region " Vlákno pro KonecNahravani "
    ''' <summary>
    ''' Konec nahrávání
    ''' </summary>
    Private Sub KonecNahravaniThread()
        Me.Invoke(DelegateKonecNahravani)
    End Sub

    ''' <summary>
    ''' Delegát vlákna - konec nahrávání
    ''' </summary>
    Private DelegateKonecNahravani As New CallBackDelegate(AddressOf KonecNahravani)

    ''' <summary>
    ''' Vlastní konec nahrávání
    ''' </summary>
    Private Sub KonecNahravani()
        ' After an upload this is what closes the form, because SaveData calls the base save with
        ' AndClose False.
        Me.Close()
    End Sub
#End Region

    Private Sub btnSoubor_Click(sender As Object, e As EventArgs) Handles btnSoubor.Click
        OpenFD.Title = "Nahrát dokument"
        OpenFD.FileName = ""
        OpenFD.Filter = "Všechny soubory|*.*"


        If OpenFD.ShowDialog = DialogResult.OK Then

            Dim soubor As String = OpenFD.FileName
            If IO.File.Exists(OpenFD.FileName) Then
                ' kontrola aktuální velikosti
                Dim Vysledek As KontrolaDokumentuVysledek = dokument.KontrolaDokumentu(OpenFD.FileName)
                ' If the check fails, the record, filePath and modified are left as they were.
                If Vysledek.status Then
                    ' dokument je OK - nastavím popis
                    modified = True
                    txtPopis.Enabled = True
                    filePath = soubor
                    ' Left cuts the description to at most 260 characters; shorter text passes
                    ' through unchanged.
                    tatoEntita.POPIS = Strings.Left(Vysledek.popis, 260)
                    tatoEntita.SOUBOR = Vysledek.dokument
                    tatoEntita.VELIKOST = Vysledek.VelikostKb
                    tatoEntita.VLOZENO = Date.Now
                    tatoEntita.ORIGINALPC = Environment.MachineName
                    tatoEntita.ORIGINALURL = soubor

                    ' nastavení progres baru
                    prbBar.Maximum = (tatoEntita.VELIKOST * 1024 \ bufferSize + 1) * bufferSize
                End If
            Else
                ChyboveHlaseni($"Soubor: '{soubor}' neexistuje. Zvolte prosím jiný dokument.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' A chosen file is stored as the record with an empty document; its bytes follow in pieces on another thread (the
    ''' bar shows how far), whose end closes the form.
    ''' </summary>
    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' With no new file this is a plain save that keeps the caller's close choice.
        If Not modified Then Return MyBase.SaveData(AndClose)
        ' The database row gets an empty content, while hash and ETag are computed from the local
        ' file so the worker can send them with the bytes.
        tatoEntita.DOKUMENT = New System.Data.Linq.Binary({})
        tatoEntita.MD5HASH = GetMD5HashFromFile(filePath)
        tatoEntita.ETAG = GetEtagFromFile(filePath, 16)
        ' Saving without closing gives the new record its ID for the upload; if saving fails no
        ' upload starts and modified stays True, so a retry repeats this path.
        If Not MyBase.SaveData(False) Then Return False
        modified = False
        ' Editing stays blocked during the upload, and the controls are not enabled again because
        ' the form closes when the upload ends.
        enableControls(False)
        Dim nahravani As New Threading.Thread(AddressOf dokument.UploadDokument)
        nahravani.Start(New UploadDokumentParam(tatoEntita.ID, tatoEntita.SOUBOR, filePath, tatoEntita.MD5HASH, tatoEntita.ETAG, tatoEntita.VELIKOST))
        Return True
    End Function

    Private Sub frmHelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
        mod9.napoveda("Dokumenty")
    End Sub

    Protected Sub enableControls(enable As Boolean)
        ' Only the form's direct children are walked; nested controls follow their container's
        ' Enabled state.
        For Each ctl As Control In Controls
            ctl.Enabled = enable
        Next
    End Sub

    ''' <summary>
    ''' A new document belongs to the check it was opened from (Kontrola, set before Show); 0 means
    ''' none was given. A stored document keeps its link.
    ''' </summary>
    Private Sub frmDokument_Shown(sender As Object, e As EventArgs)
        If tatoEntita.ID = 0 AndAlso Kontrola > 0 Then tatoEntita.KONTROLA = Kontrola
    End Sub

End Class
