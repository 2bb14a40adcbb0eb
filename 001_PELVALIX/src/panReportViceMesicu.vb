Public Class panReportViceMesicu

#Region "Gets/Sets"
    ''' <summary>
    ''' První den měsíce "od".
    ''' </summary>
    Public Property DatumOd() As DateTime
        Get
            ' With no month selected, SelectedIndex is -1 and DateSerial rolls back to December of
            ' the previous year, as in panReportMesic.
            Return DateSerial(CInt(Me.upDownRokOd.Value), Me.cmbMesicOd.SelectedIndex + 1, 1)
        End Get
        Set(value As DateTime)
            NastavMesic(Me.cmbMesicOd, Me.upDownRokOd, value)
        End Set
    End Property

    ''' <summary>
    ''' Poslední den měsíce "do".
    ''' </summary>
    Public Property DatumDo() As DateTime
        Get
            ' Day 0 of the next month is the last day of the chosen month.
            Return DateSerial(CInt(Me.upDownRokDo.Value), Me.cmbMesicDo.SelectedIndex + 2, 0)
        End Get
        Set(value As DateTime)
            NastavMesic(Me.cmbMesicDo, Me.upDownRokDo, value)
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Any day selects its whole month. Years below Minimum, such as MinValue's year 1, become
    ''' the current year.
    ''' </summary>
    Private Sub NastavMesic(cmbMesic As ComboBox, upDownRok As NumericUpDown, value As DateTime)
        If value.Year < upDownRok.Minimum Then
            upDownRok.Value = Today.Year
        Else
            upDownRok.Value = value.Year
        End If
        cmbMesic.SelectedIndex = value.Month - 1
    End Sub

End Class
