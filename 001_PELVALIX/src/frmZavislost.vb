' Edit form for one ZAVISLOST record, shown as a child of frmStart and bound to the entity through
' bsData. The ID setter must run before Load, because it opens the context and creates or loads
' the entity that Load then binds. Shown attaches the client from Klient.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler

Friend Class frmZavislost : Inherits frmBasicEdit : Implements IEditForm


    Dim tatoEntita As ZAVISLOST
    Public Klient As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        MdiParent = My.Forms.frmStart
        My.Forms.frmStart.Show()
    End Sub

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                ID = 0
            Else
                ID = tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            ' Every set opens a new context, and the entity is created or looked up in that
            ' context, so later lookups must use myContext too.
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New ZAVISLOST()
            Else
                tatoEntita = FindByID(Of ZAVISLOST)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmZavislost_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        PripojComboImage(cmbStupen2, modul.CreatePnpDictionary(), bsData, "STUPEN", modul.CreatePnpImageList(), True)
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Private Sub frmZavislost_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' A client is attached only when none is linked and Klient is positive, so Klient = 0
        ' leaves the link empty.
        If ((tatoEntita.KLIENTKLIENT Is Nothing And Klient > 0)) Then
            tatoEntita.KLIENTKLIENT = FindByID(Of KLIENT)(Klient, myContext)
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate followed by EndEdit writes the value still being edited into tatoEntita before
        ' the save goes on.
        Me.Validate()
        bsData.EndEdit()
        Return True


    End Function

    Private Sub frmZavislost_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub
End Class
