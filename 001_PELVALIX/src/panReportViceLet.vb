Public Class panReportViceLet

    ''' <summary>
    ''' První den roku "od". Rok pod Minimum (1980), např. u DateTime.MinValue, se nahradí
    ''' aktuálním rokem.
    ''' </summary>
    Public Property DatumOd() As DateTime
        Get
            Return DateSerial(Convert.ToInt32(Me.upDownRokOd.Value), 1, 1)
        End Get
        Set(ByVal value As DateTime)
            NastavRok(Me.upDownRokOd, value)
        End Set
    End Property

    ''' <summary>
    ''' Poslední den roku "do".
    ''' </summary>
    Public Property DatumDo() As DateTime
        Get
            Return DateSerial(Convert.ToInt32(Me.upDownRokDo.Value), 12, 31)
        End Get
        Set(ByVal value As DateTime)
            NastavRok(Me.upDownRokDo, value)
        End Set
    End Property

    Private Sub NastavRok(upDown As NumericUpDown, value As DateTime)
        If value.Year < upDown.Minimum Then
            upDown.Value = Today.Year
        Else
            upDown.Value = value.Year
        End If
    End Sub

End Class
