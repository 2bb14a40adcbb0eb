Imports System.ComponentModel
<DefaultBindingProperty("Obdobi")> _
Public Class ctlMesic
    Implements INotifyPropertyChanged


    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    Private _mesic As Integer = 1
    Private _rok As Integer = 2013
    Public Property Mesic() As Integer
        Get
            Return _mesic
        End Get
        Set(ByVal value As Integer)
            If Not value = _mesic Then
                _mesic = value
                ' Obdobi is the name raised, since that date derives from both Mesic and Rok.
                OnPropertyChanged("Obdobi")
            End If
        End Set
    End Property
    Public Property Rok() As Integer
        Get
            Return _rok
        End Get
        Set(ByVal value As Integer)
            If Not value = _rok Then
                _rok = value
                OnPropertyChanged("Obdobi")
            End If
        End Set
    End Property
    Public Property Obdobi() As Date
        Get
            ' Always the first of the month, e.g. Rok 2013, Mesic 1 gives 1 January 2013.
            Return DateSerial(_rok, _mesic, 1)
        End Get
        Set(ByVal value As Date)
            ' Only month and year are kept, and one notification covers a change to both.
            Dim zmena As Boolean = False
            If Not value.Month = _mesic Then
                _mesic = value.Month
                zmena = True
            End If
            If Not value.Year = _rok Then
                _rok = value.Year
                zmena = True
            End If
            If zmena Then OnPropertyChanged("Obdobi")
        End Set
    End Property


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' Mono's year box runs its text under the spin buttons (right-aligned, the last digits hide)
        ' in a font wider than Segoe UI: the year is left-aligned and takes 20 pixels from the
        ' month list, so that its four digits show.
        Me.nudRokOd.TextAlign = HorizontalAlignment.Left
        Me.cmbMesicOd.Width -= 20
        Me.nudRokOd.SetBounds(Me.nudRokOd.Left - 20, Me.nudRokOd.Top, Me.nudRokOd.Width + 20, Me.nudRokOd.Height)
        PripojCombo(Me.cmbMesicOd, CreateMesiceDictionary(), "key", "value", Me.bsMesicARok, "mesic")
        ' Set after the combo receives its month list, so bound values reach a filled combo.
        Me.bsMesicARok.DataSource = Me

    End Sub

    Sub OnPropertyChanged(ByVal name As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(name))
        ' Mono shows a changed item's values in its bound boxes only when the list is reset.
        Me.bsMesicARok.ResetBindings(False)
    End Sub

    Private Sub btnObdobiOdDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObdobiOdDown.Click

        ' Obdobi is always day 1, so no month-end clamping: January 2013 steps back to December
        ' 2012.
        Obdobi = DateAdd(DateInterval.Month, -1, Obdobi)

    End Sub

    Private Sub btnObdobiOdUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObdobiOdUp.Click

        Obdobi = DateAdd(DateInterval.Month, 1, Obdobi)

    End Sub

End Class
