''' <summary>
''' Lets the user pick a month and year, which are kept in a nested helper, and reports the first
''' and last day of that month. The combo and spinner change handlers copy each selection into the
''' helper. Assigning Datum pushes a date's month and year into both controls and the helper. All
''' three date properties are computed from the helper's current month and year each time they are
''' read.
''' </summary>
Public Class mesicRok
    Dim dat As New DateHelper


#Region "Properties"

    Public Property Datum() As System.DateTime
        Get

            ' Always the first day of the chosen month, which is the same date prvniho gives.
            Return DateSerial(dat.Rok, dat.Mesic, 1)

        End Get

        Set(ByVal value As System.DateTime)
            ' Comparing with Nothing tests for DateTime.MinValue, so assigning that value changes
            ' nothing.
            If Not value = Nothing Then
                ' A year outside the spinner's 1980–2030 range throws on the next line, before
                ' anything is stored.
                upDownRok.Value = Year(value)
                dat.Mesic = Month(value)
                dat.Rok = Year(value)
                ' Combo index equals the month number because index 0 holds the placeholder.
                cmbMesic.SelectedIndex = dat.Mesic

            End If

        End Set
    End Property


    Public ReadOnly Property posledniho() As DateTime
        Get
            Return dat.posledniho
        End Get
    End Property


    Public ReadOnly Property prvniho() As DateTime
        Get
            Return dat.prvniho
        End Get
    End Property

#End Region

#Region "eventhanlers"

    Private Sub cmbMesic_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMesic.SelectedIndexChanged
        ' Choosing the placeholder keeps the previously chosen month.
        If cmbMesic.SelectedIndex > 0 Then
            dat.Mesic = cmbMesic.SelectedIndex
        End If
    End Sub

    Private Sub upDownRok_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles upDownRok.ValueChanged
        dat.Rok = CInt(upDownRok.Value)
    End Sub

    Private Class DateHelper
        ''' <summary>
        ''' These defaults make an untouched control report January 2000, so prvniho gives
        ''' 2000-01-01 and posledniho gives 2000-01-31.
        ''' </summary>
        Private _mesic As Int32 = 1
        Private _rok As Int32 = 2000

        Public Sub New()

        End Sub

        Public Property Mesic() As Int32
            Get
                Return _mesic
            End Get
            Set(ByVal value As Int32)
                _mesic = value
            End Set
        End Property

        Public ReadOnly Property posledniho() As DateTime
            Get
                ' The day is the month's length, so February 2000 gives 29 and the result is
                ' 2000-02-29.
                Return DateSerial(Rok, Mesic, DateTime.DaysInMonth(Rok, Mesic))
            End Get
        End Property

        Public ReadOnly Property prvniho() As DateTime
            Get
                Return DateSerial(Rok, Mesic, 1)
            End Get
        End Property

        Public Property Rok() As Int32
            Get
                Return _rok
            End Get
            Set(ByVal value As Int32)
                _rok = value
            End Set
        End Property


    End Class


#End Region


End Class
