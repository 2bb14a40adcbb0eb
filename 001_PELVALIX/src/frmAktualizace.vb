''' <summary>
''' Edits the one AKTUALIZACE record. Load takes the existing row from a fresh context, or a new
''' instance when the table is empty, and binds it to bsAktualizace. OK then writes the bound edits
''' back to the database.
''' </summary>
Public Class frmAktualizace
    Private _myAktualizace As AKTUALIZACE

    Public Property MyAktualizace() As AKTUALIZACE
        Get
            Return _myAktualizace
        End Get
        Set(ByVal Value As AKTUALIZACE)
            _myAktualizace = Value
        End Set
    End Property

    Private myContext As DDataContext
    Private Sub frmZENTETROKonfigurace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        If myContext.AKTUALIZACEs.Count = 1 Then
            MyAktualizace = myContext.AKTUALIZACEs.First
        ElseIf myContext.AKTUALIZACEs.Count = 0 Then
            MyAktualizace = New AKTUALIZACE
        End If
        bsAktualizace.DataSource = MyAktualizace
        NastavMaxLength(Me)
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' An ID of 0 marks an instance not yet stored, so it is queued for insert before saving.
        If MyAktualizace.ID = 0 Then
            myContext.AKTUALIZACEs.InsertOnSubmit(MyAktualizace)
        End If
        ' Ending the edit first pushes pending control values into MyAktualizace before SaveToDB
        ' runs.
        Me.Validate()
        bsAktualizace.EndEdit()

        SaveToDB(myContext, True, False)
        Me.Close()
    End Sub
End Class
