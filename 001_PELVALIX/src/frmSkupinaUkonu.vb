''' <summary>
''' Edits one Skupinaukonu record: the ID setter takes a context from GetContext and loads the
''' entity with FindByID, or creates a new one for 0. The Load handler then binds the entity to
''' bsData, and prepareToSave commits pending edits. ID must be set before the form loads.
''' </summary>
Public Class frmSkupinaUkonu : Implements IEditForm

    Private tatoEntita As Skupinaukonu = Nothing
    Private myConfig As clsKonfiguraceUser

#Region "Implementace IEditForm"
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            End If
            Return (tatoEntita.ID)
        End Get
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New Skupinaukonu
            Else
                tatoEntita = FindByID(Of Skupinaukonu)(value, myContext)
            End If

        End Set
    End Property
#End Region


    Private Sub frmSkupinaUkonu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.bsData.DataSource = Me.tatoEntita
        NastavMaxLength(Me)
    End Sub

    ''' <summary>
    ''' Parse handler for a combobox binding: a selected value of 0 is written back as Nothing, so 0
    ''' means no selection, while any other Integer, such as 5, passes unchanged.
    ''' </summary>
    Private Sub comboboxParse(sender As System.Object, e As System.Windows.Forms.ConvertEventArgs)
        If DirectCast(e.Value, Integer) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        Me.bsData.EndEdit()
        Return True
    End Function

    Private Sub frmSkupinaUkonu_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Skupiny_ukonu")
    End Sub

End Class
