''' <summary>
''' Builds statistical reports. Each public routine first asks for a date range through frmObdobiLib
''' and stops if that dialog is cancelled. It then gives a report object an SQL command and hands it
''' to ZobrazReport. StatExplain chooses both the report class and the stored procedure from one
''' code string. Statistika_Verze3 calls a fixed procedure. VekoveRozpetiKlientu builds its own
''' query from age ranges the user types in.
''' </summary>
Module modStatistika
    Public Sub StatExplain(ByRef What As String)

        Dim Rep As clsWelberioSeasonReport
        Dim DataString As String
        Dim D As New frmObdobiLib
        DataString = What

        D.ShowDialog()

        If D.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            D = Nothing
            Exit Sub
        End If

        Dim d1 As Date = D.DatumOd
        Dim d2 As Date = D.DatumDo

        Select Case What
            Case "POCSTAV"
                Rep = New rptStatPOCSTAV
            Case "NARUST"
                Rep = New rptStatNARUST
            Case "UBYTEK"
                Rep = New rptStatUBYTEK
            Case "CELKSTAV"
                Rep = New rptStatCELKSTAV
            Case "CELKSTAV_OKRSEK"
                Rep = New rptStatCELKSTAV_OKRSEK
            Case "CELKSTAV_DONATOR"
                Rep = New rptStatCELKSTAV_DONATOR
            Case "KEKONCI"
                Rep = New rptStatKEKONCI
            Case "ROZHODNUTI"
                Rep = New rptStatROZHODNUTI
        End Select

        ' Placeholder {2} receives the same code used to pick the layout, so "NARUST" calls
        ' spStatExplainNARUST with the two dates.
        Rep.SetDataSourceSQL("spStatExplain{2} {0}, {1}", SQLDate(D.DatumOd), SQLDate(D.DatumDo), DataString)
        ZobrazReport(Rep, True)
        D = Nothing
    End Sub

    Public Sub Statistika_Verze3()
        Dim d As frmObdobiLib
        d = New frmObdobiLib
        d.ShowDialog()

        If d.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            d = Nothing
            Exit Sub
        End If

        Dim Rep As New rptStatistika
        Rep.SetDataSourceSQL("spStatPoctyKlientu {0}, {1}", d.DatumOdSQL, d.DatumDoSQL)
        ZobrazReport(Rep, True)
        d = Nothing

    End Sub

    Private Class VekoveRozpetiKlientuHelper
        Public Property Dolni As Integer
        Public Property Horni As Integer
        Public Property Pocet As Integer
    End Class

    Public Sub VekoveRozpetiKlientu()

        Dim SQL As String

        GetContext(False)

        Dim tt As String = InputBox("Zadejte věková rozpětí klientů (např. 0-60,61-65,66-70,70-100)", "Věkové rozpětí pečovaných", "0-59,60-65,66-70,71-75,76-80,81-85,86-100")
        ' An empty answer, which is also what InputBox returns on Cancel, ends the routine before
        ' the date dialog opens.
        If tt = "" Then Exit Sub

        Dim tm() As String, i As Int16, dv As Int16, hv As Int16
        Dim f As New frmObdobiLib
        f.ShowDialog()

        If f.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            f = Nothing
            Exit Sub
        End If

        ' Any parsing error from here on, such as a range without "-" or with a non-numeric bound,
        ' jumps to 1111 and shows the format message.
        On Error GoTo 1111

        ' Spaces are removed so that an entry such as "60 - 65" still splits into two numbers.
        tt = Replace(tt, " ", "")
        tm = Split(tt, ",")

        For i = LBound(tm) To UBound(tm)
            dv = CShort(Split(tm(i), "-")(0))
            hv = CShort(Split(tm(i), "-")(1))

            ' Each range adds one SELECT that returns one row. Age is the end date's year minus
            ' the birth year, so birthdays within the year are ignored. With range 60-65 and an
            ' end date in 2023, the row counts clients born 1958 to 1963 who have care with POCET
            ' > 0 in the period.
            SQL = SQL & "select " & dv & " as dolni, " & hv & " as horni, " &
                        "sum(CASE WHEN " & f.DatumDo.Year.ToString & "-YEAR(NAROZENDNE) BETWEEN " & dv & " AND " & hv & " THEN 1 ELSE 0 END) as pocet " &
                        "from klient WHERE ID IN (SELECT KLIENT FROM rozhodnuti JOIN UKONY ON ROZHODNUTI.ID = UKONY.ROZHODNUTI JOIN PECE ON UKONY.ID = PECE.UKONY WHERE PECE.DATUM BETWEEN " +
                                        SQLDate(f.DatumOd) + " AND " + SQLDate(f.DatumDo) + " AND PECE.POCET > 0)"

            SQL = SQL & " union all "
        Next

        ' Drops the " union all " (11 characters) left after the last range.
        SQL = Left(SQL, Len(SQL) - 11)
        ZobrazReport(New rptVekoveRozpeti("pro klienty s péči v období od " & f.DatumOd.ToShortDateString & " do " & f.DatumDo.ToShortDateString), SQL)
        Exit Sub

1111:
        ChyboveHlaseni("Nepodařilo se sestavit dotaz. Věky musí být ve formátu 'dolníHranice-horníHranice,dolníHranice-horníHranice'")

    End Sub
End Module
