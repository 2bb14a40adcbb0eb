''' <summary>
''' One entry of the social investigation book (Kniha šetření): who applied and when, who
''' investigated and when, the person's details and the result. A new client can later be created
''' from it (frmNovyKlient2).
''' </summary>
Public Class frmSetreni2
    Implements IEditForm

    Dim tatoEntita As SETRENI = Nothing

    ''' <summary>
    ''' Set this before the form loads, because Load binds tatoEntita. Zero starts a new unsaved
    ''' SETRENI.
    ''' </summary>
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New SETRENI
            Else
                tatoEntita = FindByID(Of SETRENI)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return 0
            End If
            Return tatoEntita.ID
        End Get
    End Property

    Private Sub frmSetreni2_Load(sender As Object, e As EventArgs) Handles Me.Load
        PripojCombo(cmbPracovnik, VsechnyPecovatelky, "key", "value", bsData, "PRACOVNIK")
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate and EndEdit push the focused control's pending edit into tatoEntita.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Protected Overrides Function SaveData(Optional AndClose As Boolean = True) As Boolean
        prepareToSave()
        ' ID 0 means the setter made a new entity that myContext does not track yet.
        If Me.ID = 0 Then
            myContext.SETRENIs.InsertOnSubmit(Me.tatoEntita)
        End If

        If SaveToDB(Me.myContext, True, False) Then
            If AndClose Then Me.Close()
            Return True
        Else
            ClosedByButton = False
            ZobrazChybuVBalonu(tatoEntita.Error, Me.tabUdaje)
            eprError.UpdateBinding()
            Return False
        End If
    End Function

    Protected Overrides Sub HelpRequest(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs)
        Napoveda("setreni")
    End Sub
End Class
