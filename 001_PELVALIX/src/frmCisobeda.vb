
''' <summary>
''' Edits one CISOBEDA record: setting ID loads it through a fresh context (or creates a new one for
''' 0), Load binds it to bsData, and prepareToSave pushes the bound control values back into it. ID
''' must be set before the form loads, since Load binds whatever entity exists then.
''' </summary>
Public Class frmCisobeda
    Implements IEditForm


#Region "Properties"

    ''' <summary>
    ''' Toto je property ID, ktere musi byt implementovano u kazdeho okna.
    ''' </summary>
    Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If

        End Get
        Set(ByVal Value As Integer)

            myContext = GetAnotherContext()
            If Value = 0 Then
                tatoEntita = New CISOBEDA
            Else
                ' FirstOrDefault gives Nothing when no row has this ID, so the getter then returns
                ' 0 and Load binds Nothing.
                tatoEntita = (From c In myContext.CISOBEDAs Where c.ID = Value Select c).FirstOrDefault
            End If

        End Set

    End Property

#End Region ' Properties


    Private myKonfiguraceUzivatel As clsKonfiguraceUser = Nothing
    Private tatoEntita As CISOBEDA

    Private Sub frmCivilista_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        myKonfiguraceUzivatel = clsKonfiguraceUser.GetSingleton()

        bsData.DataSource = tatoEntita

        '--nastavení TextBoxů podle typu sloupce v tabulce
        NastavMaxLength(Me)

    End Sub

    Protected Overrides Function prepareToSave() As Boolean

        ' Validate then EndEdit commits pending edits into tatoEntita; returning True never blocks
        ' the save.
        Me.Validate()
        bsData.EndEdit()

        Return True
    End Function

#Region "Funkce napovedy"

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("")
    End Sub

#End Region


End Class
