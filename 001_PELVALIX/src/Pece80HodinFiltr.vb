''' <summary>
''' Holds one date and derives a range from it, notifying bound listeners when the date changes.
''' DatumOd and DatumDo are recomputed from Datum on each read, and no event is raised for them.
''' </summary>
Class Pece80HodinFiltr
    Implements System.ComponentModel.INotifyPropertyChanged
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Private Sub NotifyPropertyChanged(ByVal info As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(info))
    End Sub

#Region "Datum"

    ''' <summary>
    ''' Starts at today's date with no time of day.
    ''' </summary>
    Private _datum As Date = Today
    Public Property Datum() As Date
        Get
            Return _datum
        End Get
        Set(ByVal value As Date)
            ' Assigning the same date again raises no event.
            If value <> _datum Then
                _datum = value
                NotifyPropertyChanged("Datum")
            End If
        End Set
    End Property

#End Region

    Public ReadOnly Property DatumOd() As Date
        Get
            Return Prvniho(Datum)
        End Get
    End Property

    Public ReadOnly Property DatumDo() As Date
        Get
            ' Only the month and year of Datum are passed, so its day does not affect this value.
            Return PosledniSekunda(Datum.Month, Datum.Year)
        End Get
    End Property

End Class
