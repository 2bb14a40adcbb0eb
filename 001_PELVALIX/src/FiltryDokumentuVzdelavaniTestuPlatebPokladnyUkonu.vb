''' <summary>
''' Holds the filter settings for several agendas, each in a serializable class that implements
''' ObecnyFiltr through Nazev and clear. Each class keeps its criteria in private fields behind
''' properties. ToString builds a one-line Czech summary of the active criteria, and clear returns
''' criteria to default values. Date-based filters take their defaults from Now when the object is
''' created, so a filter that is kept or serialized keeps the month it was created in.
''' PokladnaFiltrJedenKlient and TestSobestacnostFiltr read from a data context to resolve a client
''' or a district.
''' </summary>
<Serializable> Public Class DokumentyFiltr : Implements ObecnyFiltr
    Private _Nazev As String = "<nezadaný název>"
    ''' <summary>
    ''' Defaults come from Prvniho and Posledniho applied to Now at construction. Both bounds are
    ''' nullable, and ToString leaves out a bound that is null.
    ''' </summary>
    Private _DatumOd As System.Nullable(Of System.DateTime) = Prvniho(Now)
    Private _DatumDo As System.Nullable(Of System.DateTime) = Posledniho(Now)
    ''' <summary>
    ''' clear puts this back to 0. ToString renders any value through
    ''' CreateDokumentyAgendaDictionary.
    ''' </summary>
    Private _Agenda As Integer = 0
    Property DatumOd() As System.Nullable(Of System.DateTime)
        Get
            Return _DatumOd
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            _DatumOd = value
        End Set
    End Property
    Property DatumDo() As System.Nullable(Of System.DateTime)
        Get
            Return _DatumDo
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            _DatumDo = value
        End Set
    End Property
    Property Agenda() As Integer
        Get
            Return _Agenda
        End Get
        Set(ByVal value As Integer)
            _Agenda = value
        End Set
    End Property

    Overrides Function ToString() As String
        Dim tstr As String
        tstr = ""
        If (Me Is Nothing) Then
            Return "filtr není nastaven"
        Else
            Dim d As Date
            ' Each bound is printed only when it has a value. With both bounds null, the summary
            ' is only the agenda part and starts with a comma.
            If (DatumOd.HasValue) Then
                ' The date is converted to text and parsed back into d, which is then printed in
                ' the current culture's short date form.
                Date.TryParse(DatumOd.Value, d)
                tstr = tstr & "Datum vytvoření od: " & d.ToShortDateString
            End If
            If (DatumDo.HasValue) Then
                Date.TryParse(DatumDo.Value, d)
                tstr &= " Datum vytvoření do: " & d.ToShortDateString
            End If
            tstr &= ", Agenda: " & CreateDokumentyAgendaDictionary(Agenda)
            ToString = tstr
        End If
    End Function
    Sub clear() Implements ObecnyFiltr.clear
        DatumOd = Prvniho(Now)
        DatumDo = Posledniho(Now)
        Agenda = 0
    End Sub
    Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
End Class
''' <summary>
''' The same date-range filter as DokumentyFiltr without the agenda. ToString uses the shorter
''' labels 'Datum od' and 'Datum do'.
''' </summary>
<Serializable> Public Class VzdelavaniFiltr : Implements ObecnyFiltr
    Private _Nazev As String = "<nezadaný název>"
    Private _DatumOd As System.Nullable(Of System.DateTime) = Prvniho(Now)
    Private _DatumDo As System.Nullable(Of System.DateTime) = Posledniho(Now)
    Property DatumOd() As System.Nullable(Of System.DateTime)
        Get
            Return _DatumOd
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            _DatumOd = value
        End Set
    End Property
    Property DatumDo() As System.Nullable(Of System.DateTime)
        Get
            Return _DatumDo
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            _DatumDo = value
        End Set
    End Property

    Overrides Function ToString() As String
        Dim tstr As String
        tstr = ""
        If (Me Is Nothing) Then
            Return "filtr není nastaven"
        Else
            Dim d As Date
            If (DatumOd.HasValue) Then
                Date.TryParse(DatumOd.Value, d)
                tstr = tstr & "Datum od: " & d.ToShortDateString
            End If
            If (DatumDo.HasValue) Then
                Date.TryParse(DatumDo.Value, d)
                tstr &= " Datum do: " & d.ToShortDateString
            End If

            ToString = tstr
        End If
    End Function
    Sub clear() Implements ObecnyFiltr.clear
        DatumOd = Prvniho(Now)
        DatumDo = Posledniho(Now)
    End Sub
    Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
End Class
''' <summary>
''' Uses non-nullable dates, so both bounds always appear in ToString. It also holds a district and
''' a choice between showing every test per person or only the latest one.
''' </summary>
<Serializable> Public Class TestSobestacnostFiltr : Implements ObecnyFiltr
    Private _Nazev As String = "<nezadaný název>"
    Private _DatumOd As Date = DateSerial(Now.Year, Now.Month, 1)
    ''' <summary>
    ''' Field initialisers run in declaration order, so _DatumOd already holds the first of the
    ''' month here. clear assigns the two fields in the same order for the same reason.
    ''' </summary>
    Private _DatumDo As Date = Posledniho(_DatumOd)
    ''' <summary>
    ''' 0 means no district restriction, and ToString then reports all districts.
    ''' </summary>
    Private _okrsek As Integer = 0
    Private _ZobrazitVseTest As Boolean = True
    Private _ZobrazitPosledniTest As Boolean = False
    Property DatumOd() As Date
        Get
            Return _DatumOd
        End Get
        Set(ByVal value As Date)
            _DatumOd = value
        End Set
    End Property
    Property DatumDo() As Date
        Get
            Return _DatumDo
        End Get
        Set(ByVal value As Date)
            _DatumDo = value
        End Set
    End Property
    Property okrsek() As Integer
        Get
            Return _okrsek
        End Get
        Set(ByVal value As Integer)
            _okrsek = value
        End Set
    End Property
    Property ZobrazitVseTest() As Boolean
        Get
            Return _ZobrazitVseTest
        End Get
        Set(ByVal value As Boolean)
            _ZobrazitVseTest = value
        End Set
    End Property
    Property ZobrazitPosledniTest() As Boolean
        Get
            Return _ZobrazitPosledniTest
        End Get
        Set(ByVal value As Boolean)
            _ZobrazitPosledniTest = value
        End Set
    End Property
    Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
    Sub clear() Implements ObecnyFiltr.clear
        _DatumOd = DateSerial(Now.Year, Now.Month, 1)
        _DatumDo = Posledniho(_DatumOd)
        okrsek = 0
        ZobrazitVseTest = True
        ZobrazitPosledniTest = False
    End Sub

    Overrides Function ToString() As String
        Dim tstr As String
        Dim d As Date
        tstr = ""
        If (Me Is Nothing) Then
            Return "filtr není nastaven"
        Else
            Date.TryParse(DatumOd.ToString, d)
            tstr = tstr & "Datum od: " & d.ToShortDateString
            Date.TryParse(DatumDo.ToString, d)
            tstr = tstr & "  Datum do: " & d.ToShortDateString
            ' ZobrazitVseTest is checked first, so when both flags are true only the all-tests
            ' text appears. When both are false, neither text is added.
            If ZobrazitVseTest Then
                tstr &= ", zobrazit všechny testy u člověka"

            ElseIf ZobrazitPosledniTest Then
                tstr &= ", zobrazit vždy pouze poslední test u člověka"
            End If
            If okrsek = 0 Then
                tstr &= ", všechny okrsky"
            Else
                ' A non-zero district is resolved through FindOkrsek on a context from
                ' GetContext(True). If nothing is found, no district text is appended.
                Dim o = FindOkrsek(okrsek, GetContext(True))
                If Not o Is Nothing Then
                    tstr &= String.Format(", okrsek - {0}", o.NAZEV)
                Else
                    tstr &= ""
                End If

            End If
            ToString = tstr
        End If
    End Function

End Class
''' <summary>
''' Payment filter for one calendar month, held in Mesic, with optional text criteria. An empty
''' string means that criterion adds nothing to the summary.
''' </summary>
<Serializable> Public Class PlatbaFiltr : Implements ObecnyFiltr
    Private _Nazev As String = "<nezadaný název>"
    Private _okrsek As String = ""
    Private _pecovatelka As String = ""
    Private _trasa As String = ""
    ''' <summary>
    ''' Any moment within a month selects that month. prvniho and posledniho derive the month's
    ''' bounds from it.
    ''' </summary>
    Private _mesic As Date = Now
    Private _donator As String = ""

    Property Mesic() As Date
        Get
            Return _mesic
        End Get
        Set(ByVal value As Date)
            If _mesic <> value Then
                _mesic = value
            End If
        End Set
    End Property
    ReadOnly Property prvniho() As Date
        Get
            ' Gives day 1 of Mesic's month whatever day Mesic holds, so a Mesic on the 17th gives
            ' the 1st of the same month and year.
            Return DateSerial(Year(_mesic), Month(_mesic), 1)
        End Get
    End Property
    ReadOnly Property posledniho() As Date
        Get
            ' Gives the last day of Mesic's month, using the day count that PocetDnu returns for
            ' that month and year.
            Return DateSerial(Year(_mesic), Month(_mesic), PocetDnu(Month(_mesic), Year(_mesic)))
        End Get
    End Property
    Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
    Property Trasa() As String
        Get
            Return _trasa
        End Get
        Set(ByVal value As String)
            _trasa = value
        End Set
    End Property
    Property Okrsek() As String
        Get
            Return _okrsek
        End Get
        Set(ByVal value As String)
            _okrsek = value
        End Set
    End Property
    Property Pecovatelka() As String
        Get
            Return _pecovatelka
        End Get
        Set(ByVal value As String)
            _pecovatelka = value
        End Set
    End Property
    Property Donator() As String
        Get
            Return _donator
        End Get
        Set(ByVal value As String)
            _donator = value
        End Set
    End Property

    Overrides Function ToString() As String

        Dim tstr As String

        tstr = ""
        If (Me Is Nothing) Then
            Return "filtr není nastaven"
        Else
            ' Writes the full month name and year in the current culture. Each non-empty criterion
            ' follows in the order district, carer, Donator (labelled as municipal office) and
            ' route.
            tstr = tstr & Mesic.ToString("MMMM yyyy")
            If Not Okrsek = "" Then
                tstr = tstr & ", Okrsek: " & Okrsek
            End If
            If Not Pecovatelka = "" Then
                tstr = tstr & ", Pečovatelka: " & Pecovatelka
            End If
            If Not Donator = "" Then
                tstr = tstr & ", Obecní úřad: " & Donator
            End If
            If Not Trasa = "" Then
                tstr = tstr & ", Trasa: " & Trasa
            End If

            ToString = tstr
        End If
    End Function

    ''' <summary>
    ''' Only the four text criteria are emptied; Mesic and Nazev keep their values.
    ''' </summary>
    Sub clear() Implements ObecnyFiltr.clear
        Trasa = ""
        Okrsek = ""
        Pecovatelka = ""
        Donator = ""
    End Sub
End Class
''' <summary>
''' Cash-register filter for a single client, stored as the loaded KLIENT entity plus an optional
''' register type.
''' </summary>
<Serializable> Public Class PokladnaFiltrJedenKlient : Implements ObecnyFiltr
    ''' <summary>
    ''' Set in the constructor from GetContext(False) and used by the klientid setter for every
    ''' lookup.
    ''' </summary>
    Dim myContext As DDataContext = Nothing
    Private _Nazev As String = "<nezadaný název>"
    Private _klient As KLIENT = Nothing
    Private _druhPokladny As String = ""
    ReadOnly Property klient() As KLIENT
        Get
            Return _klient
        End Get
    End Property
    ''' <summary>
    ''' Exposes the client as an ID. The getter returns Nothing when no client is set, and the
    ''' setter replaces the stored entity with whatever FindKlient returns for that ID.
    ''' </summary>
    Property klientid() As Integer?
        Get
            If _klient Is Nothing Then
                Return Nothing
            Else
                Return _klient.ID
            End If
        End Get
        Set(value As Integer?)
            _klient = FindKlient(value, myContext)
        End Set
    End Property
    Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
    Property DruhPokladny() As String
        Get
            Return _druhPokladny
        End Get
        Set(ByVal value As String)
            _druhPokladny = value
        End Set
    End Property
    Overrides Function ToString() As String
        Dim tstr As String
        tstr = ""
        If (Me Is Nothing) Then
            Return "filtr není nastaven"
        Else
            ' Without a client, the summary is the 'not set' text even if DruhPokladny is filled.
            ' Otherwise it is the client's PRAJM value, with the register type appended when it is
            ' not empty.
            If (_klient Is Nothing) Then
                ToString = "filtr není nastaven"
            Else
                tstr = tstr & _klient.PRAJM
                If Not DruhPokladny = "" Then
                    tstr = tstr & ", Pokladna: " & DruhPokladny
                End If
                ToString = tstr
            End If
        End If
    End Function
    Sub New()
        myContext = GetContext(False)
    End Sub
    ''' <summary>
    ''' Resets the name and the client; DruhPokladny keeps its value.
    ''' </summary>
    Sub clear() Implements ObecnyFiltr.clear
        _Nazev = "<nezadaný název>"
        _klient = Nothing
    End Sub
End Class
''' <summary>
''' Filter with one flag that limits the list to current acts. When the flag is off, ToString
''' returns an empty string.
''' </summary>
<Serializable> Public Class UkonFiltr : Implements ObecnyFiltr
    Private _Nazev As String = "<nezadaný název>"
    Private _Aktualni As Boolean = False
    Property Aktualni() As Boolean
        Get
            Return _Aktualni
        End Get
        Set(ByVal value As Boolean)
            _Aktualni = value
        End Set
    End Property
    Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
    Overrides Function ToString() As String
        Dim tstr As String
        tstr = ""
        If (Me Is Nothing) Then
            Return "filtr není nastaven"
        Else
            If Aktualni Then
                tstr = tstr & "pouze aktuální úkony"
            End If
            ToString = tstr
        End If
    End Function
    Sub clear() Implements ObecnyFiltr.clear
        Aktualni = False
    End Sub
End Class
