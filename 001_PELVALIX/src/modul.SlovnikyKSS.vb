' Builds the key-to-text lookup tables for selection lists. Districts come from VsechnyOkrsky
' sorted by name, education forms come from the data context sorted by KOD, and the remaining
' tables are fixed in code. Each call returns a new collection.
Partial Public Module modul
    Public Function CreateOkrskyDictionary(Optional ByVal PridatVolbuVsechny As Boolean = False) As Dictionary(Of Integer, String)
        ' Sorting by NAZEV sets the insertion order. ToDictionary throws if two districts share an
        ' ID.
        Dim fdictionary = VsechnyOkrsky.OrderBy(Function(o) o.NAZEV).ToDictionary(Function(p) p.ID, Function(p) p.NAZEV)

        If Not PridatVolbuVsechny Then
            Return fdictionary
        End If

        Dim dictionary As New Dictionary(Of Integer, String)
        ' Key 0 holds the all-districts entry and is added before any district.
        dictionary.Add(0, "---všechny okrsky---")

        AddRange(dictionary, fdictionary)

        Return dictionary

    End Function

    Public Function CreateVzdelavaciAktivityDictionary(ByVal DB As DDataContext) As Dictionary(Of Integer, String)

        ' Rows are keyed by ID but ordered by KOD, and a duplicate ID makes ToDictionary throw.
        Return DB.VwVzdelavaciAktivityFormies.OrderBy(Function(f) f.KOD).ToDictionary(Function(f) f.ID, Function(f) f.FORMA)

    End Function

    Public Function CreateVzdelavaciAktivityStavDictionary() As Dictionary(Of Int16, String)

        Dim dictionary As New Dictionary(Of Int16, String)
        ' Keys are Int16 codes 1 to 3, so callers must look them up as Int16 rather than Integer.
        dictionary.Add(1, "Plánovaná")
        dictionary.Add(2, "Uskutečněná")
        dictionary.Add(3, "Zrušená")

        Return dictionary

    End Function


    Public Function CreateKSSPodporaDictionary() As Dictionary(Of String, String)

        Dim dictionary As New Dictionary(Of String, String)
        ' Key and value are the same text, so the selected key is itself the value to store.
        dictionary.Add("služba", "služba")
        dictionary.Add("rodina nebo blízcí", "rodina nebo blízcí")
        dictionary.Add("sousedé", "sousedé")
        dictionary.Add("dobrovolníci", "dobrovolníci")
        dictionary.Add("jiný subjekt", "jiný subjekt")

        Return dictionary

    End Function

    Public Function CreateKSSIntenzitaPeceDictionary() As Dictionary(Of String, String)

        Dim dictionary As New Dictionary(Of String, String)
        ' The leading digit in each text gives the intensity level, from 0 to 4.
        dictionary.Add("0 - bez podpory", "0 - bez podpory")
        dictionary.Add("1 - připomenutí", "1 - připomenutí")
        dictionary.Add("2 - dohled", "2 - dohled")
        dictionary.Add("3 - částečná dopomoc", "3 - částečná dopomoc")
        dictionary.Add("4 - úplná dopomoc", "4 - úplná dopomoc")


        Return dictionary

    End Function


    Public Function CreateKSSPomuckyZajisteniDictionary() As List(Of PELVALIX.PomuckaZajisteni)

        Dim list As New List(Of PomuckaZajisteni)
        ' Only VALUE is set on each item, and the numeric prefix in the text is the only code it
        ' carries.
        list.Add(New PomuckaZajisteni With {.VALUE = "1 - má"})
        list.Add(New PomuckaZajisteni With {.VALUE = "2 - výpůjčka od poskytovatele"})
        list.Add(New PomuckaZajisteni With {.VALUE = "3 - bude zajištěno službou"})
        list.Add(New PomuckaZajisteni With {.VALUE = "4 - zajistí sám"})
        list.Add(New PomuckaZajisteni With {.VALUE = "5 - vhodné - nechce"})


        Return list

    End Function

End Module
