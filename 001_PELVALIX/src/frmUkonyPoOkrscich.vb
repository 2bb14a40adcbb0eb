''' <summary>
''' Collects a date range and, after VseOK validates it, opens one of two reports over that range,
''' then closes itself. The caller sets Souhrnne before the form loads: Load uses it to show
''' chkDalsi and opens the data context. When Souhrnne is set, the rptUkonySouhrnne report runs.
''' Before it, a checked chkDalsi shows a frmBeginKlient2 dialog, and an unchecked one truncates
''' STAT_UKONY. Otherwise rptUkonyPoOkrscich runs. FormClosed resets Souhrnne to False, so the flag
''' must be set again before each showing.
''' </summary>
Friend Class frmUkonyPoOkrscich
  Inherits System.Windows.Forms.Form
  Dim IsInitializing As Boolean
  Public Souhrnne As Boolean
  Private myContext As DDataContext = Nothing

  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    MyBase.New()
    IsInitializing = True
    InitializeComponent()
    IsInitializing = False
  End Sub

  ''' <summary>
  ''' The empty check runs first, so only filled fields reach IsDate; this guarantees the CDate
  ''' calls in the click handler can convert both texts.
  ''' </summary>
  Function VseOK() As Boolean
    ' Checks that both fields are filled and hold valid dates.
    If txtOD.Text = "" Or txtDo.Text = "" Then
      ChyboveHlaseni("Oba datumy musejí být zadány!")
      VseOK = False
    ElseIf Not IsDate(txtOD.Text) Or Not IsDate(txtDo.Text) Then
      ChyboveHlaseni("Zadané datumy nejsou platné!")
      VseOK = False
    Else
      VseOK = True
    End If
  End Function
  Private Sub frmUkonyPoOkrscich_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    Center(Me)
    myContext = GetContext(False)
    chkDalsi.Visible = Souhrnne
  End Sub
  Private Sub frmUkonyPoOkrscich_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    Souhrnne = False
  End Sub

  Private Sub _cmdDvojice_0_Click(sender As Object, e As EventArgs) Handles _cmdDvojice_0.Click
    If VseOK() = True Then
      If Souhrnne Then
        If chkDalsi.CheckState = CheckState.Checked Then
          Dim frmNova As New frmBeginKlient2
          With frmNova
            .Agenda = TypAgendy.UkonyMimoEvid
            .Filtr = Nothing
            Dim MyOwner As Form = Nothing
            .MdiParent = MyOwner
            .ShowDialog()
            .Dispose()
          End With
        Else
          ' This uses the context opened in Load, so the truncate depends on Load having run
          ' before the button is clicked.
          ExecuteActionCommand(myContext, "TRUNCATE TABLE STAT_UKONY", False)
        End If


        Dim frmSouhrnne As New rptUkonySouhrnne
        ' The two converted dates fill placeholders {0} and {1} in the procedure call, in
        ' from-then-to order.
        frmSouhrnne.SetDataSourceSQL("spUkonyDleCetnostiStat {0}, {1}", {SQLDate(CDate(txtOD.Text)), SQLDate(CDate(txtDo.Text))})
        ZobrazReport(frmSouhrnne, True)
      Else
        Dim frmUkonyPoOkrscich As rptUkonyPoOkrscich
        frmUkonyPoOkrscich = New rptUkonyPoOkrscich
        frmUkonyPoOkrscich.SetDataSourceSQL("spUkonyPoOkrscichStat {0}, {1}", {SQLDate(CDate(txtOD.Text)), SQLDate(CDate(txtDo.Text))})
        ZobrazReport(frmUkonyPoOkrscich, True)
      End If
      Me.Close()
    End If
  End Sub

  Private Sub _cmdDvojice_1_Click(sender As Object, e As EventArgs) Handles _cmdDvojice_1.Click
    Me.Close()
  End Sub
End Class
