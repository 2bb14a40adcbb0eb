' Edit form for one KONTROLATEXT record: the ID setter must run before the form loads, since Load
' binds whatever entity the setter chose, and prepareToSave later pushes control edits back into
' it.
Option Explicit On
Option Strict On

Public Class frmKontrolaText : Implements IEditForm

    Dim tatoEntita As KONTROLATEXT = Nothing

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal Value As Integer)
            myContext = GetContext(False)
            ' Zero creates a new record; any other value is looked up in the freshly obtained
            ' context.
            If Value = 0 Then
                tatoEntita = New KONTROLATEXT
            Else                                                'edit existujícího záznamu
                tatoEntita = FindByID(Of KONTROLATEXT)(Value, myContext)
            End If
        End Set
    End Property

    Private Sub frmKontrolaText_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub    'Load

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate then EndEdit commits pending control values into the entity; the method always
        ' reports True.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function    'prepareToSave

    Protected Overrides Sub HelpRequest(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs)
        Napoveda("")
    End Sub        'HelpRequest
End Class
