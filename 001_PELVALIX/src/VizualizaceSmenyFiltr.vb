' Holds four filter values for a schedule view and raises PropertyChanged, named after the changed
' property, whenever a setter receives a value different from the stored one, so bound controls
' refresh only on real changes.
Imports System.ComponentModel

Public Class VizualizaceSmenyFiltr
    Implements INotifyPropertyChanged

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Sub OnPropertyChanged(ByVal name As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(name))
    End Sub

    ''' <summary>
    ''' Initial values are view type 1, today at midnight as start date, a day count of 1 and
    ''' Pracovnik 0.
    ''' </summary>
    Private _SchedulerViewType As Integer = 1
    Public Property SchedulerViewType() As Integer
        Get
            Return _SchedulerViewType
        End Get
        Set(ByVal value As Integer)
            ' An equal value raises no event, so writing back the current value from a bound
            ' control triggers no refresh.
            If value <> _SchedulerViewType Then
                _SchedulerViewType = value
                OnPropertyChanged("SchedulerViewType")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Now.Date is read once when the instance is created, so the default stays that day's midnight
    ''' even if the object outlives the day.
    ''' </summary>
    Private _SchedulerStartDate As Date = Now.Date
    Public Property SchedulerStartDate() As Date
        Get
            Return _SchedulerStartDate
        End Get
        Set(ByVal value As Date)
            ' Date comparison includes the time part, so the same day with another time still
            ' counts as a change and raises the event.
            If value <> _SchedulerStartDate Then
                _SchedulerStartDate = value
                OnPropertyChanged("SchedulerStartDate")
            End If
        End Set
    End Property

    Private _SchedulerDayCount As Integer = 1
    Public Property SchedulerDayCount() As Integer
        Get
            Return _SchedulerDayCount
        End Get
        Set(ByVal value As Integer)
            If value <> _SchedulerDayCount Then
                _SchedulerDayCount = value
                OnPropertyChanged("SchedulerDayCount")
            End If
        End Set
    End Property

    Private _Pracovnik As Integer = 0
    Public Property Pracovnik() As Integer
        Get
            Return _Pracovnik
        End Get
        Set(ByVal value As Integer)
            If value <> _Pracovnik Then
                _Pracovnik = value
                OnPropertyChanged("Pracovnik")
            End If
        End Set
    End Property

End Class
