''' <summary>
''' Code list item of the social service card: a risk (name and wording).
''' </summary>
Public Class frmKSSRiziko
    Implements IEditForm

    Dim tatoEntita As KSSRIZIKO = Nothing

    ''' <summary>
    ''' Set this before the form loads, because Load binds tatoEntita. Zero starts a new unsaved
    ''' KSSRIZIKO.
    ''' </summary>
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New KSSRIZIKO
            Else
                tatoEntita = FindByID(Of KSSRIZIKO)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return 0
            End If
            Return tatoEntita.ID
        End Get
    End Property

    Private Sub frmKSSRiziko_Load(sender As Object, e As EventArgs) Handles Me.Load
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
            myContext.KSSRIZIKOs.InsertOnSubmit(Me.tatoEntita)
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
        Napoveda("kss")
    End Sub
End Class
