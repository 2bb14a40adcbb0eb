''' <summary>
''' Edit form for a school record. ID 0 creates a new SKOLA, and any other ID loads that record
''' through a context from GetContext(True). Load then binds the record to bsData. A caller may set
''' Pracovnik before showing the form, so that a record with no linked worker gets one on Shown.
''' </summary>
Public Class frmSkola
    Implements IEditForm

    Private tatoEntita As SKOLA = Nothing

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New SKOLA
            Else
                tatoEntita = FindByID(Of SKOLA)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmSkola_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Public Pracovnik As Integer

    Private Sub frmSkola_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown

        ' The link is made only when no worker is set and Pracovnik is positive, so a value of 0
        ' leaves the record unlinked.
        If tatoEntita.PRACOVNIKPRACOVNIK Is Nothing And Pracovnik > 0 Then
            tatoEntita.PRACOVNIKPRACOVNIK = FindByID(Of PRACOVNIK)(Pracovnik, myContext)
        End If

    End Sub


    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmSkola_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        mod9.Napoveda("")


    End Sub
End Class
