''' <summary>
''' Creates a new attendance lock for a date range and, once it is saved, marks the shifts and
''' absences that start in that range as locked. Setting ID to 0 must come before Load, because Load
''' binds the new entity; any other ID throws, so existing locks cannot be edited. prepareToSave
''' rejects a month that already has a lock. SaveData then stores the lock and runs the two UPDATE
''' commands.
''' </summary>
Public Class frmOdpracZamek
    Implements IEditForm
    Private tatoEntita As ODPRAC_ZAMEK
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            ' The context is replaced before the check, so even a rejected nonzero ID leaves a
            ' fresh context behind.
            myContext = GetAnotherContext()
            If value = 0 Then
                tatoEntita = New ODPRAC_ZAMEK
            Else
                Throw New Exception("Nejde upravovat zámky docházky!")
            End If
        End Set
    End Property

    Private Sub frmOdpracZamek_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        panCudliky.SetVisibleHistorieZaznamy(False)
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
    End Sub

    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' The shifts and absences of the closed month are locked once the lock is saved (frmOdprac and frmNeodprac
        ' refuse a locked record; spZrusUzavirkuOdprac opens them again).
        If Not MyBase.SaveData(False) Then Return False
        ' Rows are matched only by start date, within inclusive bounds. A record that starts
        ' before DATUMOD is not locked, even if it runs into the range.
        myContext.ExecuteCommand("UPDATE ODPRAC SET ZAMEK = 1 WHERE DATUMOD >= {0} AND DATUMOD <= {1}", tatoEntita.DATUMOD, tatoEntita.DATUMDO)
        myContext.ExecuteCommand("UPDATE NEODPRAC SET ZAMEK = 1 WHERE DATUMOD >= {0} AND DATUMOD <= {1}", tatoEntita.DATUMOD, tatoEntita.DATUMDO)
        If AndClose Then Me.Close()
        Return True
    End Function

    Protected Overrides Function prepareToSave() As Boolean

        ' The lookup uses Prvniho(MESIC). If a lock already exists for that month, the save stops
        ' here.
        If myContext.FnOdpracZamekExists(Prvniho(tatoEntita.MESIC)) Then
            ChyboveHlaseni("Docházka za měsíc {0:MMMM yyyy} je již uzavřena", tatoEntita.MESIC)
            Return False
        End If


        Me.Validate()
        bsData.EndEdit()

        Return True

    End Function



    Private Sub frmOdpracZamek__Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown

    End Sub
End Class
