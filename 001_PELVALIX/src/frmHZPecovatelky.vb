' Lets the user pick an original and a new worker from two lookup lists, then runs
' spZmenPecovatelku with both IDs, logs the change and closes. Load opens a private data context
' and binds both lookups through bsDvePecovatelky to a fresh DvePecovatelky object. The OK handler
' reads the chosen IDs from that object, and Disposed releases the context.
Option Strict Off
Option Explicit On

Imports System.Data.Linq

Friend Class frmHZPecovatelky

    Private IsInitializing As Boolean = True

    ''' <summary>
    ''' Obtained in Load, used by the OK handler, and disposed with the form.
    ''' </summary>
    Private myContext As DDataContext = Nothing

    ''' <summary>
    ''' Holds the two lookup selections. Both IDs stay 0 until a lookup sets them, so pressing OK
    ''' without choosing sends 0.
    ''' </summary>
    Public Class DvePecovatelky

        Public Property PuvodniPecovatelka As Integer
        Public Property NovaPecovatelka As Integer

    End Class

    Private _tytoDvePecovatelky As frmHZPecovatelky.DvePecovatelky

    Public Property TytoDvePecovatelky As frmHZPecovatelky.DvePecovatelky
        Get
            Return _tytoDvePecovatelky
        End Get
        Set(value As frmHZPecovatelky.DvePecovatelky)
            _tytoDvePecovatelky = value
        End Set
    End Property

	Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click

        Try

            ' The integer IDs are concatenated into the command text, e.g. 5 and 9 give
            ' "spZmenPecovatelku 5, 9".
            modul.ExecuteActionCommand(myContext, "" & "spZmenPecovatelku " & CStr(TytoDvePecovatelky.PuvodniPecovatelka) & ", " & CStr(TytoDvePecovatelky.NovaPecovatelka), False)
            If Err.Number = 0 Then
                modul.InformacniHlaseni("Příkaz byl proveden.")
                modLog.VytvorLogManualne(myContext, "PECE", ChangeAction.Update, $"Hromadná změna pečovatelky - Původní={TytoDvePecovatelky.PuvodniPecovatelka}, Nová={TytoDvePecovatelky.NovaPecovatelka}", 0)
            Else
                modul.ChyboveHlaseni("Příkaz byl vrácen. " _
                    & "Došlo k chybě č. " & CStr(Err.Number) & ", " _
                    & "'" & Err.Description & "'.")
            End If

        Catch ex As Exception
            modul.ChyboveHlaseni("Příkaz byl vrácen. " & "'" & ex.Message & "'.")
        End Try

        ' Runs after success, error or exception alike.
        Close()

    End Sub



	Private Sub frmHZPecovatelky_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Call modul.Center(Me)
        myContext = mod9.GetAnotherContext()

        modDevExpress.PripojSearchLookUpEdit(cmbStara, modul.CreatePracovniciCombo(), bsDvePecovatelky, "PUVODNIPECOVATELKA", False, False, False, False)
        modDevExpress.PripojSearchLookUpEdit(cmbNova, modul.CreatePracovniciCombo(), bsDvePecovatelky, "NOVAPECOVATELKA", False, False, False, False)

        TytoDvePecovatelky = New DvePecovatelky
        ' Binding this instance makes the lookup edits write into the IDs the OK handler reads.
        bsDvePecovatelky.DataSource = TytoDvePecovatelky

    End Sub

    Private Sub frmHZPecovatelky_Disposed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Disposed
        If myContext IsNot Nothing Then
            myContext.Dispose()
            myContext = Nothing
        End If
    End Sub

End Class
