' Lets the user pick a date period, held in TytoDvaDatumy and bound to the controls through
' bsDvaDatumy. On load, any date still unset is filled first from the saved user settings and then
' from fixed defaults. Pressing OK runs VseOK, and on success writes the two text-box values back
' to the settings and saves them. Callers read the result through DatumOd and DatumDo, or their
' SQLDate-formatted forms. When RezimJedenMesic is on, DatumDo is computed from DatumOd by
' Posledniho instead of using the stored end date.
Option Strict Off
Option Explicit On

Friend Class frmObdobiLib
	Inherits System.Windows.Forms.Form

	Private IsInitializing As Boolean

	Dim myuserSettings As clsKonfiguraceUser = Nothing

    Private Sub frmObdobiLib_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        myuserSettings = clsKonfiguraceUser.GetSingleton()

        Dim argForm1 As System.Windows.Forms.Form = Me
        Call Center(argForm1)

        '------- Údaje ze startu programu --------
        If TytoDvaDatumy.DatumOd = Nothing Then
            TytoDvaDatumy.DatumOd = myuserSettings.frmObdobiLibDatumOd
        End If
        If TytoDvaDatumy.DatumDo = Nothing Then
            TytoDvaDatumy.DatumDo = myuserSettings.frmObdobiLibDatumDo
        End If

        '------- Defaultní datumy, pokud ani otevření programu není --------
        If TytoDvaDatumy.DatumOd = Nothing Then TytoDvaDatumy.DatumOd = #01/01/2009#
        If TytoDvaDatumy.DatumDo = Nothing Then TytoDvaDatumy.DatumDo = #01/31/2009#

        ' Binding happens only after both dates are final, so the controls show the resolved
        ' values.
        bsDvaDatumy.DataSource = TytoDvaDatumy
    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        If VseOK() Then
            ' The text-box strings are stored, not the bound Date values, so whatever VseOK wrote
            ' into them in one-month mode is what gets saved.
            myuserSettings.frmObdobiLibDatumOd = txtDatumOd.Text
            myuserSettings.frmObdobiLibDatumDo = txtDatumDo.Text

            myuserSettings.Save()
        Else
            ' Setting DialogResult to None on failed validation keeps the dialog from closing.
            Me.DialogResult = System.Windows.Forms.DialogResult.None
        End If
    End Sub


    Class DvaDatumy
        Property DatumOd As Date
        Property DatumDo As Date
    End Class


    Public Property TytoDvaDatumy As New DvaDatumy

    Private _rezimJedenMesic As Boolean

    Public Property RezimJedenMesic As Boolean
        Get
            Return _rezimJedenMesic
        End Get

        Set(value As Boolean)
            _rezimJedenMesic = value

            ' The setter only swaps which controls are visible: mrOdDo alone, or the two labelled
            ' text boxes.
            If value = True Then
                mrOdDo.Visible = True

                lblOd.Visible = False
                lblDo.Visible = False
                txtDatumOd.Visible = False
                txtDatumDo.Visible = False

            Else
                mrOdDo.Visible = False

                lblOd.Visible = True
                lblDo.Visible = True
                txtDatumOd.Visible = True
                txtDatumDo.Visible = True

            End If
        End Set
    End Property

    Public Property DatumOd As Date
        Get
            Return TytoDvaDatumy.DatumOd
        End Get
        Set(value As Date)
            TytoDvaDatumy.DatumOd = value
        End Set
    End Property

    Public Property DatumDo As Date


        Get
            If RezimJedenMesic Then
                Return Posledniho(TytoDvaDatumy.DatumOd)
            Else
                Return TytoDvaDatumy.DatumDo
            End If
        End Get

        Set(value As Date)
            TytoDvaDatumy.DatumDo = value
        End Set
    End Property


    Public ReadOnly Property DatumOdSQL As String
        Get
            Return SQLDate(DatumOd)
        End Get
    End Property


    Public ReadOnly Property DatumDoSQL As String
        Get
            Return SQLDate(DatumDo)
        End Get
    End Property

    Public Function VseOK() As Boolean
        If RezimJedenMesic Then
            'I v režimu 'jeden měsíc' se vyplní datumy Od a Do
            txtDatumOd.Text = TytoDvaDatumy.DatumOd.ToShortDateString
            txtDatumDo.Text = Posledniho(TytoDvaDatumy.DatumOd).ToShortDateString
        End If

        ' This checks only for empty text and does not parse the dates, and Or evaluates both
        ' comparisons.
        If txtDatumOd.Text = "" Or txtDatumDo.Text = "" Then
            ChyboveHlaseni("Oba datumy musejí být zadány!")
            VseOK = False
            Exit Function
        End If

        VseOK = True
    End Function

    Private Sub cmdZrusit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZrusit.Click
    End Sub


End Class
