''' <summary>
''' Edits one REVIZE_ZAMEK record, a lock date for the IPP agenda. Setting ID loads or creates the
''' entity in a fresh context, so ID must be assigned before the form loads and binds it to bsData.
''' On save, prepareToSave asks FnIPPZamek whether the chosen date is already closed. Only then does
''' the base save run, followed by UzavriAgendu on the same context.
''' </summary>
Public Class frmZamekIPP
    Inherits frmBasicEdit
    Implements IEditForm
    Private tatoEntita As REVIZE_ZAMEK


    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal Value As Integer)
            ' Each ID assignment replaces myContext, so the entity, its lookups and the later save
            ' all share this one context.
            myContext = GetAnotherContext()

            If Value = 0 Then 'neplatné ID >> přidání
                tatoEntita = New REVIZE_ZAMEK
            Else
                tatoEntita = FindByID(Of REVIZE_ZAMEK)(Value, myContext)
            End If
        End Set
    End Property

 
    Private Sub frmKnihaDPS_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        bsData.DataSource = tatoEntita
        
        NastavMaxLength(Me)


    End Sub


    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' The care plans up to the lock date are closed once the new lock has its ID.
        If Not MyBase.SaveData(False) Then Return False
        tatoEntita.UzavriAgendu(myContext)
        If AndClose Then Me.Close()
        Return True
    End Function

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate and EndEdit push pending control edits into tatoEntita before the date is
        ' checked.
        Me.Validate()
        bsData.EndEdit()

        Dim cyklusuzavren As Nullable(Of Long) = myContext.FnIPPZamek(CDate(deDatum.EditValue))

        ' A result of 0 passes. A Nothing result makes the comparison Nothing, which If treats as
        ' False, so it is rejected like any non-zero value.
        If cyklusuzavren = 0 Then
            Return True
        Else
            ChyboveHlaseni("Nelze uzamknout agendu IPP. Agenda je již k tomuto datu uzavřena.")
            Return False
        End If
    End Function

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("IPP")
    End Sub


End Class
