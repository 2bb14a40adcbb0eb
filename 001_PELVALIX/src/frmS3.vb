' Edits the single S3 settings record bound through bsS3. It also offers a connection test and
' bulk document transfers between the database and S3 storage in both directions. On load the form
' takes the only existing S3 row or creates a new one. Each button first queues a new record for
' insert, commits the bound edits and saves, so later work uses the settings shown. Transfer
' progress arrives through the StatusInfo and StatusChyba events and is written in color to
' rtbKonzole, switching to the UI thread when needed.
Imports DevExpress.XtraEditors

Public Class frmS3

    Private myContext As DDataContext

    Private _tatoEntita As S3

    Public Property tatoEntita() As S3
        Get
            Return _tatoEntita
        End Get
        Set(ByVal value As S3)
            _tatoEntita = value
        End Set
    End Property

    Private Sub frmS3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        myContext = GetAnotherContext()

        ' Only a count of exactly one or zero assigns tatoEntita; with more rows it keeps its
        ' previous value.
        If myContext.S3s.Count = 1 Then
            tatoEntita = myContext.S3s.First
        ElseIf myContext.S3s.Count = 0 Then
            tatoEntita = New S3
        End If

        bsS3.DataSource = tatoEntita

        NastavMaxLength(Me)
    End Sub

    Private Sub btnOk_Click() Handles OkCancelHelpPanel1.okClicked

        ' An ID of 0 marks a record not yet stored, so it is queued for insert before saving;
        ' otherwise the new settings would not be written.
        If tatoEntita.ID = 0 Then
            myContext.S3s.InsertOnSubmit(tatoEntita)
        End If

        ' Validate and EndEdit push pending control values into tatoEntita through the binding
        ' source, so the save includes the last edit.
        Me.Validate()
        bsS3.EndEdit()
        SaveToDB(myContext, True, False)

        Close()
    End Sub

    Private Sub btnTestPripojeni_Click(sender As System.Object, e As System.EventArgs) Handles btnTestPripojeni.Click

        If tatoEntita.ID = 0 Then
            myContext.S3s.InsertOnSubmit(tatoEntita)
        End If

        Me.Validate()
        bsS3.EndEdit()
        SaveToDB(myContext, True, False)

        ' Saving first means the stored settings match the form when the test runs.
        Dim myDokument As New Dokumenty(myContext, "DOKUMENTYKLIENT", "SpLoadDokumentKlient", "SpSaveDokumentKlient")

        If myDokument.TestPripojeni_MinIO Then
            InformacniHlaseni("Test připojení na server {0} byl úspěšný.", tatoEntita.ENDPOINT)
        End If

    End Sub
    ''' <summary>
    ''' Holds the transfer object only while a transfer runs; each transfer handler sets it back to
    ''' Nothing when finished.
    ''' </summary>
    Private dokumenty As DokumentyTransfer

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        If tatoEntita.ID = 0 Then
            myContext.S3s.InsertOnSubmit(tatoEntita)
        End If

        Me.Validate()
        bsS3.EndEdit()
        SaveToDB(myContext, True, False)

        rtbKonzole.Clear()

        VypisKonzoleText("MSSQL -> S3 v2", KonzoleTextTyp.SYSTEM)

        dokumenty = New DokumentyTransfer(myContext)

        AddHandler dokumenty.StatusInfo, AddressOf ShowStatusInfo
        AddHandler dokumenty.StatusChyba, AddressOf ShowStatusChyba

        ' A False result is reported as a partial or failed transfer.
        If dokumenty.TransferAllToMinIOHromadne() Then
            InformacniHlaseni("Převod dokumentů do úložiště (S3) byl úspěšně dokončen.")
        Else
            ChyboveHlaseni("Převod dokumentů do úložiště (S3) byl dokončen jen částečně nebo vůbec.")
        End If

        dokumenty = Nothing
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        If tatoEntita.ID = 0 Then
            myContext.S3s.InsertOnSubmit(tatoEntita)
        End If

        Me.Validate()
        bsS3.EndEdit()
        SaveToDB(myContext, True, False)

        rtbKonzole.Clear()

        VypisKonzoleText("S3 -> MSSQL v2", KonzoleTextTyp.SYSTEM)

        dokumenty = New DokumentyTransfer(myContext)

        AddHandler dokumenty.StatusInfo, AddressOf ShowStatusInfo
        AddHandler dokumenty.StatusChyba, AddressOf ShowStatusChyba

        If dokumenty.TransferAllToMSSQLHromadne() Then
            InformacniHlaseni("Převod dokumentů do databáze (MSSQL) byl úspěšně dokončen.")
        Else
            ChyboveHlaseni("Převod dokumentů do databáze (MSSQL) byl dokončen jen částečně nebo vůbec.")
        End If

        dokumenty = Nothing
    End Sub

    Private Sub ShowStatusInfo(ByVal status As String)
        VypisKonzoleText(status, KonzoleTextTyp.NORMAL)
    End Sub

    Private Sub ShowStatusChyba(ByVal chyba As String)
        VypisKonzoleText(chyba, KonzoleTextTyp.CHYBA)
    End Sub

    Private Sub VypisKonzoleText(text As String, typ As KonzoleTextTyp)
        ' Status events may be raised off the UI thread; Invoke re-enters this method on the UI
        ' thread and waits for it to finish.
        If Me.InvokeRequired Then
            Me.Invoke(Sub() VypisKonzoleText(text, typ))
        Else
            Dim kolorek As System.Drawing.Color

            Select Case typ
                Case KonzoleTextTyp.NORMAL
                    kolorek = Color.Black
                Case KonzoleTextTyp.SYSTEM
                    kolorek = Color.Blue
                Case KonzoleTextTyp.CHYBA
                    kolorek = Color.Red
            End Select

            With rtbKonzole
                ' A zero-length selection at the end makes SelectionColor apply to the appended
                ' text. The colour is reset afterwards so later text uses the default.
                .SelectionStart = .TextLength
                .SelectionLength = 0
                .SelectionColor = kolorek
                .AppendText(text + vbNewLine)
                .ScrollToCaret()
                .SelectionColor = .ForeColor
            End With
        End If
    End Sub

    ''' <summary>
    ''' Invoke passes its arguments as an Object array, so this callback takes the message as Object
    ''' and converts it with ToString.
    ''' </summary>
    Private DelegateChybaKonzoleText As CallBackDelegate1 = AddressOf ZapisChybaKonzoleText

    Private Sub ZapisChybaKonzoleText(ByVal msg As Object)
        VypisKonzoleText(msg.ToString, KonzoleTextTyp.CHYBA)
    End Sub

    Private Sub InvokeZapisChybaKonzoleText(msg As String)
        Invoke(DelegateChybaKonzoleText, New Object() {msg})
    End Sub


End Class
