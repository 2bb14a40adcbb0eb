''' <summary>
''' Edits one LOCK_KLIENT record. Setting ID loads or creates it in a fresh context, and Klient can
''' preset a client ID for a new lock. Load binds the lock-type combo and the entity to bsData.
''' Shown runs later, attaching the preset client if none is set and naming the client in the
''' caption.
''' </summary>
Public Class frmZamekKlient
    Inherits frmBasicEdit
    Implements IEditForm
    Private tatoEntita As LOCK_KLIENT


    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal Value As Integer)
            ' Replacing myContext here keeps the loaded entity and the client looked up in Shown
            ' in the same context.
            myContext = GetAnotherContext()

            If Value = 0 Then 'neplatné ID >> přidání
                tatoEntita = New LOCK_KLIENT
            Else
                tatoEntita = FindByID(Of LOCK_KLIENT)(Value, myContext)
            End If
        End Set
    End Property

    Private _Klient As Integer = 0
    Public Property Klient() As Integer
        Get
            Return _Klient
        End Get
        Set(value As Integer)
            _Klient = value
        End Set
    End Property


    Private Sub frmZamekKlient_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The combo writes the chosen type into TYPZAMKU of whatever bsData holds, which becomes
        ' tatoEntita a few lines below.
        PripojCombo(cmbDPS, VsechnyTypyZamku, "ID", "NAZEV", bsData, "TYPZAMKU")

        If tatoEntita.ID = 0 Then
            Me.Text = "Nový zámek klienta"
        Else
            Me.Text = "Úprava zámku klienta"
        End If

        bsData.DataSource = tatoEntita

        NastavMaxLength(Me)


    End Sub

    Private Sub frmUhrada_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' A client is attached only when the entity has none and Klient is positive. For example,
        ' editing an existing lock keeps its own client even if Klient is 5.
        If tatoEntita.KLIENTKLIENT Is Nothing And Klient > 0 Then
            tatoEntita.KLIENTKLIENT = FindByID(Of KLIENT)(Klient, myContext)
        End If


        If Not tatoEntita.KLIENTKLIENT Is Nothing Then
            ' This caption replaces the new or edit caption set in Load whenever a client is
            ' known.
            Me.Text = String.Format("Zámek péče klienta - {0}", tatoEntita.KLIENTKLIENT.PRAJM)
        End If

    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        bsData.EndEdit()
        ' Only pending edits are committed here, and no further checks block the save.
        Return True
    End Function

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Zamky_klienta")
    End Sub

   
End Class
