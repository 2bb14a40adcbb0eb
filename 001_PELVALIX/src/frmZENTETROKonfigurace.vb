''' <summary>
''' Edits the single stored ZENTETRO record in a bound form and saves it through one shared data
''' context. Load takes the record from the context or creates a new one, picks a map starting
''' point, binds the service combo and address control to bsZENTETRO, then gives bsZENTETRO the
''' record. Both the OK button and btnKraje queue a new record for insert, push pending edits and
''' save. OK then closes the form; btnKraje opens frmKraje modally and leaves this form open.
''' </summary>
Public Class frmZENTETROKonfigurace
    Private _myZENTETRO As ZENTETRO
    Public Property MyZENTETRO() As ZENTETRO
        Get
            Return _myZENTETRO
        End Get
        Set(value As ZENTETRO)
            _myZENTETRO = value
        End Set
    End Property

    Private myContext As DDataContext

    Private Sub frmZENTETROKonfigurace_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Kept in a field because both save paths submit through this same context.
        myContext = GetContext(False)

        PripojCombo(cmbSluzba, VsechnySocialniSluzby, "ID", "NAZEV", bsZENTETRO, "OKPSLUZBA")

        ' Only zero or one stored record is handled; with more, MyZENTETRO keeps whatever was assigned
        ' before Load.
        If myContext.OKPs.Count = 1 Then
            MyZENTETRO = myContext.OKPs.First
        ElseIf myContext.OKPs.Count = 0 Then
            MyZENTETRO = New ZENTETRO
        End If

        Dim mojeGPS As GPS
        ' Stored coordinates are used only when ADRESA_VALID is true and LAT and LNG are both set
        ' and nonzero. For example, a validated address with LAT 0 falls back to a point from
        ' VratVychoziBod based on city, street and postcode.
        If MyZENTETRO.ADRESA_VALID.HasValue AndAlso
            MyZENTETRO.LAT IsNot Nothing AndAlso MyZENTETRO.LNG IsNot Nothing AndAlso
            MyZENTETRO.ADRESA_VALID.Value AndAlso
            MyZENTETRO.LAT.Value <> 0 AndAlso MyZENTETRO.LNG.Value <> 0 Then
            mojeGPS = New GPS With {.LAT = MyZENTETRO.LAT.Value, .LNG = MyZENTETRO.LNG.Value}
        Else
            mojeGPS = clsAdresyValidaceBase.VratVychoziBod(myContext, MyZENTETRO.MESTO, MyZENTETRO.ULICE, MyZENTETRO.PSC)
        End If
        adrAdresa.BindAll(bsZENTETRO, "MESTO", "ULICE", "PSC", "ADRESA_VALID", "LAT", "LNG", mojeGPS)
        ' The record is assigned only after the combo and address bindings have been attached to
        ' bsZENTETRO.
        bsZENTETRO.DataSource = MyZENTETRO

        NastavMaxLength(Me)
        panCudliky.SetVisibleHistorieZaznamy(False)
    End Sub

#Region "cudliky"
    Private Sub panCudliky_okClicked() Handles panCudliky.okClicked
        ' An ID of 0 marks a record that is not yet stored, so it is queued for insert before
        ' saving.
        If MyZENTETRO.ID = 0 Then myContext.OKPs.InsertOnSubmit(MyZENTETRO)

        ' Pushes pending control edits into MyZENTETRO before saving.
        Me.Validate()
        bsZENTETRO.EndEdit()

        SaveToDB(myContext, True, False)
        Me.Close()
    End Sub

    Private Sub panCudliky_cancelClicked() Handles panCudliky.cancelClicked
        Me.Close()
    End Sub

    Private Sub panCudliky_helpClicked() Handles panCudliky.helpClicked
        ' Raises HelpRequested so that HelpRequest shows the help.
        OnHelpRequested(New HelpEventArgs(New Point(0, 0)))
    End Sub

    Protected Overridable Sub HelpRequest(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("")
    End Sub
#End Region

    Private Sub btnKraje_Click(sender As System.Object, e As System.EventArgs) Handles btnKraje.Click
        ' Saving here means frmKraje is opened after the current edits have been submitted.
        If MyZENTETRO.ID = 0 Then myContext.OKPs.InsertOnSubmit(MyZENTETRO)

        Me.Validate()
        bsZENTETRO.EndEdit()

        SaveToDB(myContext, True, False)

        Dim formKraje As New frmKraje
        formKraje.ShowDialog()

    End Sub
End Class
