' Edits a KONTROLA_ZAMEK lock record. Setting ID opens a new context and creates a new entity for
' 0 or loads the existing one, which Load binds to bsData. Before saving, prepareToSave rejects
' the date when FnKontrolaZamek reports an existing lock. SaveData then saves without closing,
' runs UzavriAgendu on the same context and closes only if asked.
Imports DevExpress.Utils
Imports System.ComponentModel.DataAnnotations
Public Class frmZamekKontrola
    Inherits frmBasicEdit
    Implements IEditForm


    Private tatoEntita As KONTROLA_ZAMEK

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal Value As Integer)
            ' ID must be set before the form loads, or Load binds Nothing and myContext stays
            ' unset.
            myContext = GetAnotherContext()
            If Value = 0 Then
                tatoEntita = New KONTROLA_ZAMEK

            Else
                tatoEntita = FindByID(Of KONTROLA_ZAMEK)(Value, myContext)
            End If
        End Set
    End Property

    Private Sub frmKnihaDPS_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub
    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' The records up to the lock date are closed once the new lock has its ID.
        If Not MyBase.SaveData(False) Then Return False
        tatoEntita.UzavriAgendu(myContext)
        If AndClose Then Me.Close()
        Return True
    End Function

    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        bsData.EndEdit()

        ' A zero result means no lock exists yet at the chosen date; any other value blocks the
        ' save.
        If myContext.FnKontrolaZamek(CDate(deDatum.EditValue)) = 0 Then
            Return True
        Else
            ChyboveHlaseni("Nelze uzamknout agendu záznamů. Agenda je již k tomuto datu uzavřena.")
            Return False
        End If

    End Function

    Private Sub frmHelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("Evidence_zaznamu")
    End Sub

End Class
