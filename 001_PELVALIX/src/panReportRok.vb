''' <summary>
''' Represents a report period as one whole year held in a single up-down control: DatumOd reads as
''' January 1 and DatumDo as December 31, and both setters store only the year.
''' </summary>
Public Class panReportRok

    Public Property DatumOd() As DateTime
        Get
            Return DateSerial(Convert.ToInt32(Me.upDownRok1.Value), 1, 1)
        End Get
        Set(ByVal value As DateTime)
            ' A year below the control's minimum falls back to the current year.
            If value.Year < Me.upDownRok1.Minimum Then
                Me.upDownRok1.Value = Today.Year
            Else
                Me.upDownRok1.Value = value.Year
            End If
        End Set
    End Property
    Public Property DatumDo() As DateTime
        Get
            Return DateSerial(Convert.ToInt32(Me.upDownRok1.Value), 12, 31)
        End Get
        Set(ByVal value As DateTime)
            If value.Year < Me.upDownRok1.Minimum Then
                Me.upDownRok1.Value = Today.Year
            Else
                Me.upDownRok1.Value = value.Year
            End If
        End Set
    End Property


End Class
