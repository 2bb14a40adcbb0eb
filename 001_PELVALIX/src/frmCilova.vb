Option Explicit On
Public Class frmCilova
    Implements IEditForm

#Region "Property"
    Private tatoEntita As OKPCILOVA    ' konkrétní instance zobrazené entity 
    ''' <summary>
    ''' ID právě zobrazené entity
    ''' </summary>
    Public Shadows Property ID() As Integer Implements IEditForm.ID
        Get
            ' The ID setter must run before this is read; until then tatoEntita is Nothing.
            Return Me.tatoEntita.ID
        End Get
        Set(ByVal Value As Integer)
            'context uz musi existovat
            If Me.myContext Is Nothing Then
                ' The entity must come from the context that later saves it, or its changes are
                ' not submitted.
                Me.myContext = GetAnotherContext()
            End If

            If Value = 0 Then
                Me.tatoEntita = New OKPCILOVA
            Else
                Me.tatoEntita = FindByID(Of OKPCILOVA)(Value, Me.myContext)
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Inicializace okna
    ''' </summary>
    Private Sub frmUkon_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' naplnění komponenty daty                                            
        bsData.DataSource = Me.tatoEntita
        NastavMaxLength(Me)
    End Sub

    ''' <summary>
    ''' Připraví entitu na uložení do databáze
    ''' </summary>
    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        ' Commits pending checkbox edits to the entity before VYCHOZI is read, so a box ticked
        ' just before saving is seen here.
        bsData.EndEdit()
        If Me.tatoEntita.VYCHOZI Then
            'pri vychozi cilove musi vsechny ostatni na "nevychozi"
            For Each jednaCilova As OKPCILOVA In myContext.OKPCILOVAs
                ' Only other groups are cleared; they are tracked by myContext, so the same
                ' SaveToDB call writes them with this one.
                If jednaCilova.ID <> Me.tatoEntita.ID Then
                    jednaCilova.VYCHOZI = False
                End If
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Uloží data do databáze
    ''' </summary>
    ''' <param name="AndClose">pokud je true, zavře okno při úspěšném uložení</param>
    Protected Overrides Function SaveData(Optional AndClose As Boolean = True) As Boolean
        prepareToSave()
        Try
            ' ID 0 means the setter made a new entity that myContext does not track yet, so it
            ' must be queued for insert.
            If Me.ID = 0 Then
                myContext.OKPCILOVAs.InsertOnSubmit(Me.tatoEntita)
            End If
        Catch ex As Exception
            ZobrazChybuVBalonu(ex.ToString, Me.tabUkon)
            eprError.UpdateBinding()
            Return False
        End Try

        If SaveToDB(Me.myContext, True, False) Then
            If AndClose Then
                Me.Close()
                Return True
            Else
                Return True
            End If
        Else
            'uložení do db selhalo
            ClosedByButton = False
            ZobrazChybuVBalonu(tatoEntita.Error, Me.tabUkon)
            eprError.UpdateBinding()
            Return False
        End If
    End Function
    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub


End Class
