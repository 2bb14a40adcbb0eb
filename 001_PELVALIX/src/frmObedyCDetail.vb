''' <summary>
''' Edit form for one OBEDYC record. Setting ID picks the record, or makes a new one for 0, so it
''' must be set before Load. Load binds the combos and bsData to that record, SaveData writes the
''' edits to the database, and the link opens a calendar for the record's CIVILISTACIVILISTA.
''' </summary>
Public Class frmObedyCDetail
    Implements IEditForm

    Public Shadows Property ID As Integer Implements IEditForm.ID
        Get
            Return tatoEntita.ID
        End Get
        Set(value As Integer)
            ' An existing context is kept, so the lookup and the later save use the same context.
            If myContext Is Nothing Then myContext = GetAnotherContext()
            ' A new record is not added to the context until SaveData queues its insert.
            If value = 0 Then
                tatoEntita = New OBEDYC
            Else
                tatoEntita = FindByID(Of OBEDYC)(value, myContext)
            End If
        End Set
    End Property
    Dim tatoEntita As OBEDYC

    Private Sub frmObedyCDetail_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' připojíme comba
        PripojComboImage(cmbTrasa2, CreateTrasyDictionary(myContext, False), bsData, "TRASA", CreateTrasyImageList(myContext, False), True)
        cmbTrasa2.Properties.NullText = "(bez trasy)"
        PripojCombo(cmbCisObeda, VsechnaCislaObedu, "ID", "NAZEVAZKRATKA", bsData, "CISOBEDA")

        ' Set after the combos are bound to bsData, so they read their values from this record.
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
        lblUkon.Text = "Obědy - " & tatoEntita.CIVILISTACIVILISTA.PRAJM
        Me.MdiParent = frmStart
    End Sub
    Protected Overrides Function prepareToSave() As Boolean
        ' Validate and EndEdit push the controls' pending values into tatoEntita before it is
        ' saved.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function
    Protected Overrides Function SaveData(Optional AndClose As Boolean = True) As Boolean
        prepareToSave()
        Try
            ' ID reads tatoEntita.ID, so only a record that was never saved (ID 0) is queued for
            ' insert.
            If ID = 0 Then
                myContext.OBEDYCs.InsertOnSubmit(tatoEntita)
            End If
        Catch ex As Exception
            ZobrazChybuVBalonu(ex.ToString, TabControl1)
            Me.eprError.UpdateBinding()
            Return False

        End Try
        ' If the save fails, tatoEntita.Error is shown on TabControl1, the form stays open and
        ' False is returned.
        If SaveToDB(myContext, True, False) Then
            If AndClose Then
                Me.Close()
                Return True
            Else
                Return True
            End If
        Else
            Me.ClosedByButton = False 'zrušíme těsně před koncem, do té doby by to totiž mohlo použít jiný kód
            ZobrazChybuVBalonu(tatoEntita.Error, TabControl1)
            Me.eprError.UpdateBinding()
            Return False
        End If
    End Function

    Private Sub frmHelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub

    Private Sub llblKalendar_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblKalendar.LinkClicked
        Dim frmKal As New frmKalendarC With {.MdiParent = frmStart}
        ' An empty DATUM opens the calendar on today's month.
        frmKal.Mesic = tatoEntita.DATUM.GetValueOrDefault(Date.Today)
        frmKal.TentoCivilista = tatoEntita.CIVILISTACIVILISTA
        frmKal.Show()
    End Sub


End Class
