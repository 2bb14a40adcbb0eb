' Edits one NEODPRAC record bound through bsData. Setting ID takes a fresh context and either
' creates a new entity for 0 or loads the existing one. It must happen before Load, which binds
' and reads the entity. Shown then fills defaults from the public fields, and the GPS icons show
' the recorded positions on a map created on first use.
Option Strict On
Option Explicit On 

Imports DevExpress.XtraGrid.Columns

Public Class frmNeodprac
    Implements IEditForm

    Private tatoEntita As NEODPRAC

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then Return 0
            Return tatoEntita.ID
        End Get
        Set(ByVal value As Integer)
            Me.myContext = GetAnotherContext()

            If value = 0 Then
                Me.tatoEntita = New NEODPRAC()
            Else
                Me.tatoEntita = FindByID(Of NEODPRAC)(value, Me.myContext)
            End If
        End Set
    End Property

    Public Pracovnik As Integer
    Public DatumOd As Date
    Public DatumDo As Date

    Private mapa As clsMapa

    Private Sub frmNeodprac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PripojCombo(cmbDuvod, modul.CreateNeodpracDuvody, "value", "value", bsData, "DUVOD")

        Me.bsData.DataSource = Me.tatoEntita

        NastavMaxLength(Me)
        Me.panCudliky.cmdOK.Enabled = Not Me.tatoEntita.ZAMEK

    End Sub

    Private Sub frmNeodprac_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' Defaults fill only gaps: the worker only when it is not yet set, and the dates only for
        ' a new record and only when both DatumOd and DatumDo were assigned, since Nothing is the
        ' default Date.
        If Not tatoEntita.PRACOVNIK.HasValue And Pracovnik > 0 Then
            tatoEntita.PRACOVNIK = Pracovnik
        End If

        If tatoEntita.ID = 0 And Me.DatumOd <> Nothing And Me.DatumDo <> Nothing Then
            tatoEntita.DATUMOD = DatumOd
            tatoEntita.DATUMDO = DatumDo
        End If

        picOdGPS.Visible = tatoEntita.POZICE_OD IsNot Nothing
        picDoGPS.Visible = tatoEntita.POZICE_DO IsNot Nothing

    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate commits pending editor input, and EndEdit then pushes the bound values into the
        ' entity before the save proceeds.
        Me.Validate()
        Me.bsData.EndEdit()

        Return True
    End Function

    Private Sub ClonujEntitu()
        Dim clone As New NEODPRAC
        ' Only the worker, dates and reason are copied, with ID 0 as for a new record; the GPS
        ' positions and the lock flag are not carried over.
        clone.ID = 0
        clone.PRACOVNIK = tatoEntita.PRACOVNIK
        clone.DATUMOD = tatoEntita.DATUMOD
        clone.DATUMDO = tatoEntita.DATUMDO
        clone.DUVOD = tatoEntita.DUVOD
        tatoEntita = clone
        bsData.DataSource = tatoEntita

    End Sub

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Smeny")
    End Sub

    Private Sub picOdGPS_Click(sender As Object, e As EventArgs) Handles picOdGPS.Click
        If mapa Is Nothing Then
            mapa = New clsMapa
        End If

        mapa.ZobrazAdresu(tatoEntita.POZICE_OD)

    End Sub

    Private Sub picDoGPS_Click(sender As Object, e As EventArgs) Handles picDoGPS.Click
        If mapa Is Nothing Then
            mapa = New clsMapa
        End If

        mapa.ZobrazAdresu(tatoEntita.POZICE_DO)


    End Sub
End Class
