Imports System.ComponentModel

''' <summary>
''' Bindings that name no property attach to Datum.
''' </summary>
<DefaultBindingProperty("Datum")> _
Public Class ctlDatum

    Implements INotifyPropertyChanged


    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Private _datum As DateTime = Today

    Public Property Datum() As DateTime
        Get
            Return _datum
        End Get
        Set(ByVal value As DateTime)
            ' Raising only on a real change spares bsDatum and the editor a needless refresh.
            If value <> _datum Then
                _datum = value
                OnPropertyChanged("Datum")
            End If
        End Set
    End Property


    ''' <summary>
    ''' bsDatum points at this instance, so deDatumOd edits Datum directly.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.bsDatum.DataSource = Me

    End Sub

    Sub OnPropertyChanged(ByVal name As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(name))
        ' Mono shows a changed item's value in its bound box only when the list is reset.
        Me.bsDatum.ResetBindings(False)
    End Sub


    Private Sub btnObdobiOdDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObdobiOdDown.Click

        Datum = DateAdd(DateInterval.Day, -1, Datum)

    End Sub

    Private Sub btnObdobiOdUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObdobiOdUp.Click

        Datum = DateAdd(DateInterval.Day, 1, Datum)

    End Sub
End Class
