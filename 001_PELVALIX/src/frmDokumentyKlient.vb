' Edit form for one client document record: it picks a file, has Dokumenty check it, fills the
' record's metadata, and on save stores the record and hands the file's bytes to a background
' upload. ID must be set before the form loads, because its setter creates myContext, which Load
' passes to Dokumenty and uses for binding tatoEntita. Dokumenty raises progress and completion
' events on the upload thread, and the form marshals them to the UI thread with Invoke. Completion
' closes the form, and a record left unmodified saves through the base form alone.
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Security.AccessControl
Imports System.Data.Linq.SqlClient
Public Class frmDokumentyKlient

    Inherits frmBasicEdit
    Implements IEditForm

    Dim tatoEntita As DOKUMENTYKLIENT = Nothing
    Dim modified As Boolean = False
    Dim filePath As String = ""
    Dim _Klient As Integer = 0

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Shown, AddressOf frmDokument_Shown
    End Sub

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            ' Each set opens a new context, so the entity is always tracked by the context that
            ' Load later hands to Dokumenty; value 0 starts a new, untracked record.
            myContext = GetContext()
            If value = 0 Then
                tatoEntita = New DOKUMENTYKLIENT
            Else
                tatoEntita = FindByID(Of DOKUMENTYKLIENT)(value, myContext)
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

    Public Property Klient() As Integer
        Get
            Return _Klient
        End Get
        Set(ByVal value As Integer)
            _Klient = value
        End Set
    End Property


    Dim dokument As Dokumenty
    Private Sub frmDokument_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table name and the load and save procedure names tell the shared Dokumenty helper
        ' which record type it handles.
        dokument = New Dokumenty(myContext, "DOKUMENTYKLIENT", "SpLoadDokumentKlient", "SpSaveDokumentKlient")

        AddHandler dokument.UpdateProgressBarEvent, AddressOf UpdateProgressBarThread

        AddHandler dokument.KonecNahravani, AddressOf KonecNahravaniThread

        bsData.DataSource = tatoEntita

        NastavMaxLength(Me)
        lblMaxVelikost.Text = MaxUploadFileSizeText
        PridejSuperToolTipMaxUpload(lblMaxVelikost)

    End Sub

    Dim DelegateUpdateProgressBar As CallBackDelegate1 = New CallBackDelegate1(AddressOf UpdateProgressBar)

    Private Sub UpdateProgressBarThread(ByVal status As Integer)
        ' Invoke blocks the upload thread until the UI thread has set the bar, so progress updates
        ' are applied in order.
        Me.Invoke(DelegateUpdateProgressBar, New Object() {status})
    End Sub

    Private Sub UpdateProgressBar(ByVal value As Object)
        ' The value must stay within the Maximum computed when the file was chosen.
        prbBar.Value = value
    End Sub


    Dim DelegateKonecNahravani As CallBackDelegate = New CallBackDelegate(AddressOf KonecNahravani)

    Private Sub KonecNahravaniThread()
        Me.Invoke(DelegateKonecNahravani)
    End Sub

    Private Sub KonecNahravani()
        Me.Close()
    End Sub

    Private Sub btnSoubor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoubor.Click
        Dim cest As String
        OpenFD.Title = "Nahrát dokument"
        OpenFD.FileName = ""
        OpenFD.Filter = "Všechny soubory|*.*"
        If (OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            cest = OpenFD.FileName 'c:\a\bb\c.xt
            If IO.File.Exists(cest) Then
                Dim kontrola = dokument.KontrolaDokumentu(cest)
                If kontrola.status Then
                    modified = True
                    txtPopis.Enabled = True
                    filePath = cest
                    ' The description is cut to 260 characters.
                    tatoEntita.POPIS = Strings.Left(kontrola.popis, 260)
                    tatoEntita.SOUBOR = kontrola.dokument
                    tatoEntita.VELIKOST = kontrola.VelikostKb
                    tatoEntita.VLOZENO = Date.Now
                    tatoEntita.ORIGINALPC = System.Environment.MachineName
                    tatoEntita.ORIGINALURL = cest

                    ' The bar's range is the file size in bytes rounded up to whole buffers, plus
                    ' one extra buffer. For example, 10 KB with a bufferSize of 4096 gives 10240 \
                    ' 4096 = 2, then (2 + 1) * 4096 = 12288.
                    prbBar.Maximum = (tatoEntita.VELIKOST * 1024 \ bufferSize + 1) * bufferSize

                End If
            Else
                ChyboveHlaseni(String.Format("Soubor: '{0}' neexistuje. Zvolte prosím jiný dokument.", cest))
            End If
        End If

    End Sub

    ''' <summary>
    ''' A chosen file is stored as the record with an empty document; its bytes follow in pieces on another thread (the
    ''' bar shows how far), whose end closes the form.
    ''' </summary>
    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        If Not modified Then Return MyBase.SaveData(AndClose)
        ' The content is saved empty, and the real bytes arrive through UploadDokument.
        tatoEntita.DOKUMENT = New System.Data.Linq.Binary({})
        tatoEntita.MD5HASH = GetMD5HashFromFile(filePath)
        tatoEntita.ETAG = GetEtagFromFile(filePath, 16)
        ' Passing False keeps the form open until the upload ends, and the upload parameters read
        ' the ID after this save.
        If Not MyBase.SaveData(False) Then Return False
        ' Clearing the flag makes a repeated save take the plain base path, so it does not start a
        ' second upload.
        modified = False
        enableControls(False)
        Dim nahravani As New Threading.Thread(AddressOf dokument.UploadDokument)
        nahravani.Start(New UploadDokumentParam(tatoEntita.ID, tatoEntita.SOUBOR, filePath, tatoEntita.MD5HASH, tatoEntita.ETAG, tatoEntita.VELIKOST))
        Return True
    End Function

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Dokumenty")
    End Sub

    Protected Sub enableControls(ByVal enable As Boolean)

        For Each ctrl As Control In Controls
            ' Only the form's direct children are switched, but a disabled container also blocks
            ' input to the controls inside it.
            ctrl.Enabled = enable
        Next

    End Sub

    ''' <summary>
    ''' A new document belongs to the client it was opened from (Klient, set before Show); 0 means
    ''' none was given. A stored document keeps its link.
    ''' </summary>
    Private Sub frmDokument_Shown(sender As Object, e As EventArgs)
        ' A stored document, or a form given no client, keeps its current KLIENT.
        If tatoEntita.ID = 0 AndAlso Klient > 0 Then tatoEntita.KLIENT = Klient
    End Sub

End Class
