' Edits one UKONYR record through the bsData binding source. Setting ID opens a fresh context and
' either creates a new entity or loads an existing one, which Load then binds to the controls.
' Each "převzít" link copies one group of fields from the matching UKONYR of the same client's
' latest earlier Revize, found by PrechoziUkonR. prepareToSave pushes pending control edits into
' the entity and always returns True.
Option Strict Off
Option Explicit On

Imports System.Data.Linq.SqlClient

Partial Friend Class frmUkonyR
    Inherits PELVALIX.frmBasicEdit
    Implements PELVALIX.IEditForm


    Dim tatoEntita As PELVALIX.UKONYR

    Public Overrides Property ID() As Integer Implements PELVALIX.IEditForm.ID
        Get
            ' Before ID is set there is no entity, so the form reports 0.
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal Value As Integer)
            ' A new context is taken on every set, so the loaded entity is tracked by that context
            ' rather than an earlier one.
            myContext = GetAnotherContext()
            ' Zero means a new, unsaved record.
            If Value = 0 Then
                tatoEntita = New PELVALIX.UKONYR
            Else
                tatoEntita = FindByID(Of UKONYR)(Value, myContext)
            End If
        End Set
    End Property
    Private Sub frmSetreni_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        PripojSearchLookUpEditImageRIP(cmbPracovnik, CreatePracovniciCombo(), Me.bsData, "PRACOVNIK", True, False, False, False)
        If tatoEntita.ID = 0 Then
            Me.Text = "Nový popis"
        Else
            Me.Text = "popis provedení - " & tatoEntita.UKONUKON.NAZEV
        End If

        ' Set after the combo is attached, so the combo's "PRACOVNIK" binding applies to this
        ' entity.
        bsData.DataSource = tatoEntita

        NastavMaxLength(Me)

    End Sub
    Protected Overrides Function prepareToSave() As Boolean
        ' Validate first, so the focused control commits its value, then EndEdit writes pending
        ' binding edits into tatoEntita.
        Me.Validate()
        Me.bsData.EndEdit()
        Return True
    End Function


    Private Function PrechoziUkonR() As UKONYR
        With myContext.Revizes
            ' Takes the same client's revision with a strictly earlier DATUM, newest first: with
            ' earlier revisions on days 5 and 20 and the current one on day 25, day 20 wins.
            Dim p As Revize = (From x In .Where(Function(y) y.KLIENT = tatoEntita.REVIZERevize.KLIENT And y.DATUM < tatoEntita.REVIZERevize.DATUM).OrderByDescending(Function(y) y.DATUM).Select(Function(x) x)).FirstOrDefault
            If Not p Is Nothing Then
                ' Nothing when that revision has no record for the same UKON.
                Return p.UKONYRs.Where(Function(u) u.UKON = tatoEntita.UKON).Select(Function(u) u).FirstOrDefault
            End If
            Return Nothing
        End With
    End Function


    Private Sub lnkPrevzitZaklUdaje_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPrevzitZaklUdaje.LinkClicked
        Dim p As UKONYR = PrechoziUkonR()
        ' With no earlier match the fields stay unchanged.
        If Not p Is Nothing Then
            tatoEntita.CETNOST = p.CETNOST
            tatoEntita.PRACOVNIK = p.PRACOVNIK
        End If
    End Sub

    Private Sub lnkPrevzit_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPrevzit.LinkClicked
        Dim p As UKONYR = PrechoziUkonR()
        If Not p Is Nothing Then
            tatoEntita.POPIS = p.POPIS
        End If
    End Sub

    Private Sub lnkPrevzitPodpora_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPrevzitPodpora.LinkClicked
        Dim p As UKONYR = PrechoziUkonR()
        If Not p Is Nothing Then
            tatoEntita.ZPUSOBPODPORY = p.ZPUSOBPODPORY
        End If
    End Sub


    Private Sub lnkPrevzitPomucky_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPrevzitPomucky.LinkClicked
        Dim p As UKONYR = PrechoziUkonR()
        If Not p Is Nothing Then
            tatoEntita.POMUCKY_UPRAVA_PROSTREDI = p.POMUCKY_UPRAVA_PROSTREDI
        End If
    End Sub

    Private Sub lnkPrevzitRizika_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPrevzitRizika.LinkClicked
        Dim p As UKONYR = PrechoziUkonR()
        If Not p Is Nothing Then
            tatoEntita.RIZIKA = p.RIZIKA
        End If
    End Sub

    Private Sub frmHelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub
End Class
