Imports System.Text

''' <summary>
''' Builds a multiline text of the clients planned for the ODPRAC value given as ID, grouped under
''' three headings in the fixed order R, P, V, for the Smeny agenda.
''' </summary>
Public Class InfoPanelSmenyPlan
    Inherits PELVALIX.clsInfoPanel

    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Smeny
    End Function

    Public Overrides Function GetNazev() As String
        Return "Naplánovaní klienti"
    End Function

    Public Overrides Function GetFormat() As EnumInfoPanelFormat
        Return EnumInfoPanelFormat.TextMultiline
    End Function

    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        ' The inner join drops plan rows whose KLIENT has no KLIENTs row. Each label is PORADI, a
        ' dash and PRAJM, so PORADI 3 with PRAJM "Abc" gives "3 - Abc". ToArray runs the query
        ' once, and the sections below filter that array in memory.
        Dim SQL = (From o In DB.ODPRAC_KLIENTs
                   Join k In DB.KLIENTs On o.KLIENT Equals k.ID
                   Where o.ODPRAC = ID
                   Order By o.PORADI
                   Select KLIENT = o.PORADI & " - " & k.PRAJM,
                    o.PORADI,
                    o.CAST_DNE,
                    CAST_DNE_INT = If(o.CAST_DNE = "R", "1", If(o.CAST_DNE = "O", "2", "3"))).ToArray
        ' An empty array means there are no plan rows for this ID at all, so a fixed message is
        ' returned instead of three empty headings.
        If SQL.Count > 0 Then
            Dim sb As New StringBuilder
            sb.AppendLine("Ráno:")
            ' Rows whose CAST_DNE is not R, P or V count toward the non-empty check but appear in
            ' no section, so the text can be only headings.
            Dim arr = (From f In SQL
                       Where f.CAST_DNE = "R"
                       Order By f.PORADI
                       Select f.KLIENT).ToArray
            ' An empty section gives an empty Join, so its heading still shows with nothing under
            ' it.
            sb.AppendLine(Join(arr, vbNewLine))
            ' AppendLine of vbNewLine writes two line breaks, leaving a blank line before the next
            ' heading.
            sb.AppendLine(vbNewLine)

            sb.AppendLine("V poledne:")
            arr = (From f In SQL
                   Where f.CAST_DNE = "P"
                   Order By f.PORADI
                   Select f.KLIENT).ToArray
            sb.AppendLine(Join(arr, vbNewLine))
            sb.AppendLine(vbNewLine)

            sb.AppendLine("Večer:")
            arr = (From f In SQL
                   Where f.CAST_DNE = "V"
                   Order By f.PORADI
                   Select f.KLIENT).ToArray
            ' The last section gets no blank separator, but AppendLine still leaves one trailing
            ' line break on the result.
            sb.AppendLine(Join(arr, vbNewLine))


            Return sb.ToString
        Else
            Return "Na této směně nejsou zaplánováni klienti."
        End If
    End Function

End Class

''' <summary>
''' Works like InfoPanelSmenyPlan but covers only CAST_DNE "R", which is filtered in the query
''' itself, and it writes no headings.
''' </summary>
Public Class InfoPanelSmenyPlanRano
    Inherits PELVALIX.clsInfoPanel

    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Smeny
    End Function

    Public Overrides Function GetNazev() As String
        Return "Naplánovaní ráno"
    End Function

    Public Overrides Function GetFormat() As EnumInfoPanelFormat
        Return EnumInfoPanelFormat.TextMultiline
    End Function

    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        Dim SQL = (From o In DB.ODPRAC_KLIENTs
                   Join k In DB.KLIENTs On o.KLIENT Equals k.ID
                   Where o.ODPRAC = ID And o.CAST_DNE = "R"
                   Order By o.PORADI
                   Select KLIENT = o.PORADI & " - " & k.PRAJM).ToArray

        ' Items are joined one per line with no trailing break. An empty result gives a short
        ' placeholder text rather than an empty string.
        If SQL.Count > 0 Then
            Return Join(SQL, vbNewLine)
        Else
            Return "(žádní klienti)"
        End If
    End Function

End Class
