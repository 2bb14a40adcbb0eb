' Dialog that moves one worker's assignments to another in a single command. Load gets its own
' data context and binds two search lookups, cmbStara and cmbNova, through bsDvePecovatelky to the
' PuvodniPecovatelka and NovaPecovatelka properties of a new DvePecovatelky. OK then runs
' spZmenKlicoveho with those two IDs, logs the change and closes the form.
Imports DevExpress.XtraEditors
Imports System.Data.Linq

Friend Class frmHZKlicoveho

    Private IsInitializing As Boolean
    ''' <summary>
    ''' Set only in Load; the OK handler runs the command and writes the log through it.
    ''' </summary>
    Private myContext As DDataContext = Nothing
    Private _tytoDvePecovatelky As DvePecovatelky

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub

    Public Class DvePecovatelky

        Public Property PuvodniPecovatelka As Integer
        Public Property NovaPecovatelka As Integer

    End Class

    Public Property TytoDvePecovatelky As DvePecovatelky
        Get
            Return _tytoDvePecovatelky
        End Get
        Set(value As DvePecovatelky)
            _tytoDvePecovatelky = value
        End Set
    End Property

    Private Sub cmdOk_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdOk.Click

        Try
            ' Both integer IDs are concatenated into the command text, so 12 and 34 give
            ' "spZmenKlicoveho 12, 34". This needs Load to have created TytoDvePecovatelky.
            ExecuteActionCommand(myContext, "spZmenKlicoveho " & TytoDvePecovatelky.PuvodniPecovatelka & ", " & TytoDvePecovatelky.NovaPecovatelka, False)
            ' Success is judged by Err.Number being 0, and exceptions thrown by the call go to the
            ' Catch block instead.
            If Err.Number = 0 Then
                InformacniHlaseni("Příkaz byl proveden.")
                VytvorLogManualne(myContext, "PECE", ChangeAction.Update, $"Hromadná změna klíč. pracovníka - Původní={TytoDvePecovatelky.PuvodniPecovatelka}, Nová={TytoDvePecovatelky.NovaPecovatelka}", 0)
            Else
                ChyboveHlaseni("Příkaz byl vrácen. Došlo k chybě č. " & Err.Number & ", '" & Err.Description & "'.")
            End If
        Catch ex As Exception
            ChyboveHlaseni("Příkaz byl vrácen. Došlo k chybě: '" & ex.Message & "'.")
        End Try
        ' The form closes whether the command succeeded or failed.
        Me.Close()

    End Sub

    Private Sub frmHZPecovatelky_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        Center(Me)
        myContext = GetAnotherContext()

        PripojSearchLookUpEdit(cmbStara, CreatePracovniciCombo, bsDvePecovatelky, "PUVODNIPECOVATELKA", False, False, False, False)
        PripojSearchLookUpEdit(cmbNova, CreatePracovniciCombo, bsDvePecovatelky, "NOVAPECOVATELKA", False, False, False, False)

        ' Created after the lookups are attached. Both IDs stay 0 until the user picks workers.
        TytoDvePecovatelky = New DvePecovatelky
        bsDvePecovatelky.DataSource = TytoDvePecovatelky

    End Sub

End Class
