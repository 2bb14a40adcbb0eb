Imports System.ComponentModel

''' <summary>
''' Pomocná třída pro filtrování - zde se nastavují přetížené vlastnosti
''' o supportTrigger zajišťující, že při změně vlastností okamžité zavolá metodu 
''' obnovení filtru na FaceBase stránce
''' </summary>
''' <remarks></remarks>
Class VykazPracovnikaFiltr : Implements INotifyPropertyChanged

    ''' <summary>
    ''' Starts at 0, so a first assignment of 0 raises no change event.
    ''' </summary>
    Dim _pracovnik As Integer = 0


    ''' <summary>
    ''' Kontextové datum
    ''' </summary>
    ''' <remarks></remarks>
    Dim _datum As Date = Today

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Private Sub NotifyPropertyChanged(ByVal info As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(info))
    End Sub

    Property Pracovnik As Integer
        Get
            Return _pracovnik
        End Get
        Set(value As Integer)
            If value <> _pracovnik Then
                _pracovnik = value
                ' Only a real change raises the event. Setting the same worker again does not
                ' trigger another filter refresh.
                NotifyPropertyChanged("Pracovnik")
            End If
        End Set
    End Property

    Public Property Datum As Date
        Get
            Return _datum
        End Get
        Set(value As Date)
            ' Raises the event only when the date differs, so assigning the same date again leaves
            ' the filter untouched.
            If value <> _datum Then
                _datum = value
                NotifyPropertyChanged("Datum")
            End If
        End Set
    End Property


End Class
