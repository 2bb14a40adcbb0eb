' Edits one OBEDYP record in a child window of frmStart. Setting ID loads the record through
' myContext, or creates a new one for 0. The Load handler binds the combos and bsData to that
' record. SaveData commits the control edits, queues a new record for insert and writes through
' SaveToDB. ID must be set before the form loads, because Load reads tatoEntita and myContext.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Friend Class frmObedyPDetail
    Inherits PELVALIX.frmBasicEdit
    Implements PELVALIX.IEditForm

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = frmStart
		frmStart.Show
	End Sub

    Public Shadows Property ID As Integer Implements IEditForm.ID
        Get
            Return tatoEntita.ID
        End Get
        Set(value As Integer)
            ' The context is created on first use so that the lookup and the later insert and save
            ' all go through the same context.
            If myContext Is Nothing Then myContext = GetAnotherContext()
            ' Zero means a new record; it is only added to the context when SaveData runs.
            If value = 0 Then
                tatoEntita = New OBEDYP
            Else
                tatoEntita = FindByID(Of OBEDYP)(value, myContext)
            End If
        End Set
    End Property

    Private tatoEntita As OBEDYP

    Private Sub frmObedyPDetail_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        PripojComboImage(cmbTrasa2, CreateTrasyDictionary(myContext, False), bsData, NameOf(OBEDYP.TRASA), CreateTrasyImageList(myContext, False), True)
        cmbTrasa2.Properties.NullText = "(bez trasy)"
        PripojCombo(cmbCisObeda, VsechnaCislaObedu, "ID", "NAZEVAZKRATKA", bsData, NameOf(OBEDYP.CISOBEDA))
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
        lblUkon.Text = "Obědy - " & tatoEntita.PRACOVNIKPRACOVNIK.PRAJM
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate and EndEdit push pending control edits into tatoEntita before it is saved.
        Me.Validate()
        Me.bsData.EndEdit()
        Return True
    End Function

    Protected Overrides Function SaveData(Optional AndClose As Boolean = True) As Boolean
        prepareToSave()
        Try
            ' An ID still at 0 marks a record never saved, so it is queued for insert.
            If Me.ID = 0 Then myContext.OBEDYPs.InsertOnSubmit(tatoEntita)
        Catch ex As Exception
            ZobrazChybuVBalonu(ex.ToString, Me.TabControl1)
            Me.eprError.UpdateBinding()
            Return False
        End Try
        ' On failure the form stays open and shows the entity's Error text. On success the result
        ' is True either way; AndClose only decides whether to close.
        If SaveToDB(myContext, True, False) Then
            If AndClose Then
                Me.Close()
                Return True
            Else
                Return True
            End If
        Else
            Me.ClosedByButton = False
            ZobrazChybuVBalonu(tatoEntita.Error, Me.TabControl1)
            Me.eprError.UpdateBinding()
            Return False
        End If
    End Function

    Private Sub llblKalendar_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblKalendar.LinkClicked
        ' An empty DATUM opens the calendar on today's month.
        Dim kalen As New frmKalendarP With {.MdiParent = frmStart, .Mesic = Me.tatoEntita.DATUM.GetValueOrDefault(Date.Today), .TentoPracovnik = tatoEntita.PRACOVNIKPRACOVNIK}
        kalen.Show()
    End Sub

    Private Sub frmHelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("")
    End Sub
End Class
