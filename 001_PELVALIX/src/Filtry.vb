''' <summary>
''' Serializable filter classes that each implement ObecnyFiltr and hold the criteria for one kind
''' of list: clients, workers, monthly work, weekly client plans, the DPS book, complaints,
''' contracts and tasks. Each class keeps a display name in Nazev and starts from defaults set by
''' its constructor or field initializers. clear() puts criteria back to defaults. ToString() builds
''' a Czech one-line summary from only the criteria that are set. Several Status properties share
''' one code set: 0 means clients with a valid contract, 1 without one, and 2 all clients, which is
''' also the default.
''' </summary>
<Serializable()>
Public Class KlientFiltr
    Implements ObecnyFiltr
    ''' <summary>
    ''' Skupina1 and Skupina2 are not set in the constructor, so they start as Nothing. VB string
    ''' comparison treats Nothing like "", so ToString skips them until they are assigned.
    ''' </summary>
    Public Property Skupina1 As String
    Public Property Skupina2 As String
    Public Property Donator As String

    Public Property DPS As String
    Public Property Klic As String
    Public Property Klicovy As String
    Public Property Lekar As String
    Public Property Mesto As String
    Public Property Nazev As String Implements ObecnyFiltr.Nazev
    Public Property Okrsek As String
    Public Property Pecovatelka As String
    Public Property Pouzeukon As String
    Public Property PSC As String
    ''' <summary>
    ''' 0 means with a valid contract, 1 without one, 2 all clients. ToString writes no status text
    ''' for any other value.
    ''' </summary>
    Public Property Status As Integer

    Public Property Trasavs As String
    Public Property Ukon As String
    Public Property Ulice As String

    ''' <summary>
    ''' Every text criterion starts as "" because ToString treats "" as "not filtered". Status 2
    ''' means no contract restriction.
    ''' </summary>
    Sub New()
        Status = 2
        Klicovy = ""
        Pecovatelka = ""
        Trasavs = ""
        DPS = ""
        Ulice = ""
        PSC = ""
        Mesto = ""
        Lekar = ""
        Klic = ""
        Ukon = ""
        Pouzeukon = ""
        Nazev = "<nezadaný název>"
        Okrsek = ""
        Donator = ""
    End Sub


    ''' <summary>
    ''' The status text comes first, then each non-empty criterion in a fixed order, each with its
    ''' own ", " prefix. For example, Status 0, Okrsek "3" and Mesto "X" give "S platnou smlouvou ,
    ''' Okrsek: 3, Město: X". The extra space comes from the Case 0 text.
    ''' </summary>
    Public Overrides Function ToString() As String
        If Me Is Nothing Then
            Return "filtr není nastaven"
        End If
        Dim Vystup As String = ""
        ' If Status is outside 0–2, nothing is added here, so the result starts with the ", " of
        ' the first set criterion or is empty.
        Select Case Status
            Case 0
                Vystup &= "S platnou smlouvou "
            Case 1
                Vystup &= "Bez platné smlouvy"
            Case 2
                Vystup &= "Všichni klienti"
        End Select

        If Okrsek <> "" Then Vystup &= ", Okrsek: " & Okrsek
        If Klicovy <> "" Then Vystup &= ", Klíčový pracovník: " & Klicovy
        If Pecovatelka <> "" Then Vystup &= ", Pečovatelka: " & Pecovatelka
        If Trasavs <> "" Then Vystup &= ", Trasa: " & Trasavs
        If DPS <> "" Then Vystup &= ", DPS: " & DPS
        If Ulice <> "" Then Vystup &= ", Ulice: " & Ulice
        If PSC <> "" Then Vystup &= ", PSČ: " & PSC
        If Mesto <> "" Then Vystup &= ", Město: " & Mesto
        If Lekar <> "" Then Vystup &= ", Lékař: " & Lekar
        If Klic <> "" Then Vystup &= ", Klíč: " & Klic
        If Ukon <> "" Then Vystup &= ", Poskytovaný úkon: " & Ukon
        If Pouzeukon <> "" Then Vystup &= ", Má pouze úkon: " & Pouzeukon
        If Donator <> "" Then Vystup &= ", Obecní úřad: " & Donator
        If Skupina1 <> "" Then Vystup &= ", Skupina1 - " & Skupina1
        If Skupina2 <> "" Then Vystup &= ", Skupina2 - " & Skupina2
        Return Vystup
    End Function

    ''' <summary>
    ''' Also sets Nazev to "Prázdný filtr", so a cleared filter has a different name from a new one
    ''' ("&lt;nezadaný název&gt;").
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear

        DPS = ""
        Klic = ""
        Klicovy = ""
        Lekar = ""
        Mesto = ""
        Nazev = "Prázdný filtr"
        Okrsek = ""
        Pecovatelka = ""
        Pouzeukon = ""
        PSC = ""
        Status = 2
        Trasavs = ""
        Ukon = ""
        Ulice = ""
        Donator = ""
        Skupina1 = ""
        Skupina2 = ""
    End Sub

End Class

''' <summary>
''' Worker filter. It holds only a status code and two group names.
''' </summary>
<Serializable()>
Public Class PracovnikFiltr
    Implements ObecnyFiltr

    Public Property Nazev As String Implements ObecnyFiltr.Nazev
    Public Property Status As Integer
    Public Property Skupina1 As String
    Public Property Skupina2 As String

    Public Sub New()
        Nazev = "<nezadaný název>"
        Status = 2
    End Sub

    Public Overrides Function ToString() As String
        If Me Is Nothing Then Return "filtr není nastaven"
        Dim Vystup = ""
        ' The dictionary is built again on every ToString call, so the status labels come from
        ' CreatePracovnikStatusDictionary each time.
        Dim PracStatus As Dictionary(Of Integer, String) = CreatePracovnikStatusDictionary()
        ' Status must be a key of that dictionary. A missing key makes the indexer throw instead
        ' of returning text.
        Vystup &= "Status: " & PracStatus(Status)
        If Skupina1 <> "" Then Vystup &= ", Skupina1 - " & Skupina1
        If Skupina2 <> "" Then Vystup &= ", Skupina2 - " & Skupina2
        Return Vystup
    End Function

    ''' <summary>
    ''' Sets Status back to 2 and empties both groups. Nazev keeps its current value.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear

        Status = 2
        Skupina1 = ""
        Skupina2 = ""
    End Sub

End Class
''' <summary>
''' Filter for one month. Mesic is a full date, but only its month and year are used in the summary.
''' </summary>
<Serializable()>
Public Class OdpracFiltr
    Implements ObecnyFiltr


    Public Property Nazev As String Implements ObecnyFiltr.Nazev
    Public Property Mesic As Date

    Sub New()
        Nazev = "<nezadaný název>"
        Mesic = Today
    End Sub

    Public Overrides Function ToString() As String
        If Me Is Nothing Then Return "filtr není nastaven"
        Dim Vystup = ""

        ' The "MMMM yyyy" format gives the full month name (in the current culture) and the
        ' four-digit year. The day and time in Mesic are ignored.
        Vystup &= Mesic.ToString("MMMM yyyy")
        Return Vystup
    End Function

    ''' <summary>
    ''' Resets Mesic to the current date, so the filter again points at the current month.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear

        Mesic = Today
    End Sub

End Class

''' <summary>
''' Weekly client-plan filter. It pairs a start date with the same client criteria that KlientFiltr
''' uses.
''' </summary>
<Serializable()>
Public Class PlanKlientiFiltr
    Implements ObecnyFiltr


    Public Property Nazev As String Implements ObecnyFiltr.Nazev
    Public Property DatumOd As Date
    ''' <summary>
    ''' Computed from DatumOd, never stored: DatumOd plus 6 days. The range covers seven calendar
    ''' days, so a filter starting on a Monday ends on the following Sunday.
    ''' </summary>
    Public ReadOnly Property DatumDo As Date
        Get
            Return DateAdd(DateInterval.Day, 6, DatumOd)
        End Get
    End Property
    Public Property Status As Integer
    Public Property Okrsek As String
    Public Property Klicovy As String
    Public Property Pecovatelka As String
    Public Property Trasavs As String
    Public Property Donator As String

    Sub New()
        Nazev = "<nezadaný název>"
        DatumOd = Today
        Status = 2
        Okrsek = ""
        Klicovy = ""
        Pecovatelka = ""
        Trasavs = ""
        Donator = ""
    End Sub

    Public Overrides Function ToString() As String
        If Me Is Nothing Then Return "filtr není nastaven"
        Dim Vystup = ""

        ' The range is printed first in the short date format ("d"). The status text then follows
        ' with a leading ", ", unlike in KlientFiltr.
        Vystup &= DatumOd.ToString("d") & "-" & DatumDo.ToString("d")
        Select Case Status
            Case 0
                Vystup &= ", S platnou smlouvou "
            Case 1
                Vystup &= ", Bez platné smlouvy"
            Case 2
                Vystup &= ", Všichni klienti"
        End Select

        If Okrsek <> "" Then Vystup &= ", Okrsek: " & Okrsek
        If Klicovy <> "" Then Vystup &= ", Klíčový pracovník: " & Klicovy
        If Pecovatelka <> "" Then Vystup &= ", Pečovatelka: " & Pecovatelka
        If Trasavs <> "" Then Vystup &= ", Trasa: " & Trasavs
        If Donator <> "" Then Vystup &= ", Obecní úřad: " & Donator
        Return Vystup
    End Function

    ''' <summary>
    ''' Also renames the filter to "Prázdný filtr" and moves the week to start today.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear

        DatumOd = Today
        Klicovy = ""
        Nazev = "Prázdný filtr"
        Okrsek = ""
        Pecovatelka = ""
        Status = 2
        Trasavs = ""
        Donator = ""
    End Sub

End Class

''' <summary>
''' DPS book filter. It has a DPS name and an optional date range for residence.
''' </summary>
<Serializable()>
Public Class KnihaDPSFiltr
    Implements ObecnyFiltr

    Private _Nazev As String = "<nezadaný název>"
    Public Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(value As String)
            _Nazev = value
        End Set
    End Property

    Private _DPS As String = ""
    Public Property DPS As String
        Get
            Return _DPS
        End Get
        Set(value As String)
            _DPS = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable: a missing value means no bound on that side. ToString prints a bound only when
    ''' HasValue is true.
    ''' </summary>
    Private _bydliOd As Date?
    Public Property BydliOd As Date?
        Get
            Return _bydliOd
        End Get
        Set(value As Date?)
            _bydliOd = value
        End Set
    End Property

    Private _bydliDo As Date?
    Public Property BydliDo As Date?
        Get
            Return _bydliDo
        End Get
        Set(value As Date?)
            _bydliDo = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        If Me Is Nothing Then Return "filtr není nastaven"
        Dim Vystup As String = ""
        If DPS <> "" Then Vystup &= "DPS: " & DPS
        ' Each bound is added with a leading space and no comma. With no DPS but both dates set,
        ' the result is " od:… do:…".
        If BydliOd.HasValue Then Vystup &= " od:" & BydliOd.Value.ToShortDateString()
        If BydliDo.HasValue Then Vystup &= " do:" & BydliDo.Value.ToShortDateString()
        Return Vystup
    End Function

    ''' <summary>
    ''' Only DPS is reset. BydliOd, BydliDo and Nazev keep their values.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        DPS = ""
    End Sub

End Class

<Serializable()>
Public Class StiznostFiltr
    Implements ObecnyFiltr

    Private _Nazev As String = "<nezadaný název>"
    Public Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(value As String)
            _Nazev = value
        End Set
    End Property

    ''' <summary>
    ''' The defaults come from Prvniho and Posledniho applied to Now, and clear() applies them
    ''' again. A value of Nothing removes that bound from the summary.
    ''' </summary>
    Public Property DatumOd As Date? = Prvniho(Now)
    Public Property DatumDo As Date? = Posledniho(Now)
    Public Property Okrsek As Integer = 0
    Public Property Typ As Integer = 0

    Public Overrides Function ToString() As String
        If Me Is Nothing Then Return "filtr není nastaven"
        Dim Vystup = ""
        If DatumOd.HasValue Then
            Dim Datum As Date
            ' The date is turned into a string and parsed back into Datum. If parsing fails, Datum
            ' keeps its default value and that value is printed.
            Date.TryParse(CStr(DatumOd.Value), Datum)
            Vystup &= " Datum od: " & Datum.ToShortDateString()
        End If

        If DatumDo.HasValue Then
            Dim Datum As Date
            Date.TryParse(CStr(DatumDo.Value), Datum)
            ' Only the end date adds a trailing ", ". Without DatumDo, the district text follows
            ' the start date directly.
            Vystup &= " Datum do: " & Datum.ToShortDateString() & ", "
        End If
        ' 0 means all districts. Any other value is looked up by ID in VsechnyOkrsky.
        If Okrsek = 0 Then
            Vystup &= "(všechny okrsky)"
        Else
            Try
                ' If no district has this ID, FirstOrDefault gives Nothing and reading NAZEV
                ' throws. The catch below then leaves the summary without district text.
                Vystup &= "Okrsek: " & VsechnyOkrsky.ToList.Where(Function(f) f.ID = Me.Okrsek).FirstOrDefault.NAZEV
            Catch ex As Exception
                'neexistuje žádaný okrsek
            End Try
        End If

        ' The context from GetContext is needed only to resolve the complaint type name in the
        ' query below.
        Dim db = GetContext(True)
        If Typ = 0 Then
            Vystup &= ", (všechny typy)"
        Else
            Try
                ' A type ID with no match gives Nothing from FirstOrDefault. Concatenating it adds
                ' only ", Typ: ". Database exceptions are swallowed by the catch.
                Vystup &= ", Typ: " & (From f In db.VwStiznostiTyps Where f.ID = Me.Typ Select f.NAZEV).FirstOrDefault
            Catch ex As Exception
                'neexistuje žádaný Typ stížnosti
            End Try

        End If

        Return Vystup
    End Function

    ''' <summary>
    ''' Restores the same defaults as the property initializers. Nazev is not changed.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        DatumOd = Prvniho(Now)
        DatumDo = Posledniho(Now)
        Okrsek = 0
        Typ = 0
    End Sub

End Class

''' <summary>
''' Contract filter. It holds a district, a template, a valid-only flag and a date range for the
''' contract start.
''' </summary>
<Serializable()>
Public Class SmlouvaFiltr
    Implements ObecnyFiltr

    Private _Nazev As String = "<nezadaný název>"
    Public Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(value As String)
            _Nazev = value
        End Set
    End Property

    Private _okrsek As String = ""
    Public Property Okrsek As String
        Get
            Return _okrsek
        End Get
        Set(value As String)
            _okrsek = value
        End Set
    End Property

    Private _rsablona As String = ""
    Public Property RSablona As String
        Get
            Return _rsablona
        End Get
        Set(value As String)
            _rsablona = value
        End Set
    End Property

    Private _jenplatne As Boolean = False
    Public Property JenPlatne As Boolean
        Get
            Return _jenplatne
        End Get
        Set(value As Boolean)
            _jenplatne = value
        End Set
    End Property

    ''' <summary>
    ''' The defaults are built from the first and last calendar day of the current year, passed
    ''' through Prvniho and Posledniho.
    ''' </summary>
    Private _DatumZahajeniOd As Date = Prvniho(DateSerial(Today.Year, 1, 1))
    Public Property DatumZahajeniOd As Date
        Get
            Return _DatumZahajeniOd
        End Get
        Set(value As Date)
            _DatumZahajeniOd = value
        End Set
    End Property

    Private _DatumZahajeniDo As Date = Posledniho(DateSerial(Today.Year, 12, 31))

    Public Property DatumZahajeniDo As Date
        Get
            Return _DatumZahajeniDo
        End Get
        Set(value As Date)
            _DatumZahajeniDo = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        If Me Is Nothing Then Return "filtr není nastaven"
        Dim Vystup = ""

        ' Each optional part carries its own separator. With Okrsek empty and RSablona set, the
        ' text begins with ", Šablona:".
        If Okrsek <> "" Then Vystup &= "Okrsek: " & Okrsek
        If RSablona <> "" Then Vystup &= ", Šablona: " & RSablona
        If JenPlatne Then Vystup &= " jen platné"
        Dim Datum As Date
        ' Both dates are printed every time. Each is turned into a string and parsed back before
        ' being shown in short date format.
        Date.TryParse(DatumZahajeniOd.ToString(), Datum)
        Vystup &= " Platnost od: " & Datum.ToShortDateString()
        Date.TryParse(DatumZahajeniDo.ToString(), Datum)
        Vystup &= " Platnost do: " & Datum.ToShortDateString()

        Return Vystup
    End Function

    ''' <summary>
    ''' Resets the template, the district and the date range to the current year. JenPlatne and
    ''' Nazev keep their values.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        RSablona = ""
        Okrsek = ""
        DatumZahajeniOd = Prvniho(DateSerial(Today.Year, 1, 1))
        DatumZahajeniDo = Posledniho(DateSerial(Today.Year, 12, 31))
    End Sub

End Class

''' <summary>
''' Task filter. It has the same fields as SmlouvaFiltr plus a task name and a municipal office
''' (Urad).
''' </summary>
<Serializable()>
Public Class UkonyFiltr
    Implements ObecnyFiltr

    Private _Nazev As String = "<nezadaný název>"
    Public Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(value As String)
            _Nazev = value
        End Set
    End Property

    Private _ukon As String = ""
    Public Property Ukon As String
        Get
            Return _ukon
        End Get
        Set(value As String)
            _ukon = value
        End Set
    End Property

    Private _okrsek As String = ""
    Public Property Okrsek As String
        Get
            Return _okrsek
        End Get
        Set(value As String)
            _okrsek = value
        End Set
    End Property

    Private _urad As String = ""
    Public Property Urad As String
        Get
            Return _urad
        End Get
        Set(value As String)
            _urad = value
        End Set
    End Property

    Private _rsablona As String = ""
    Public Property RSablona As String
        Get
            Return _rsablona
        End Get
        Set(value As String)
            _rsablona = value
        End Set
    End Property

    Private _jenplatne As Boolean = False
    Public Property JenPlatne As Boolean
        Get
            Return _jenplatne
        End Get
        Set(value As Boolean)
            _jenplatne = value
        End Set
    End Property

    Private _DatumZahajeniOd As Date = Prvniho(DateSerial(Today.Year, 1, 1))
    Public Property DatumZahajeniOd As Date
        Get
            Return _DatumZahajeniOd
        End Get
        Set(value As Date)
            _DatumZahajeniOd = value
        End Set
    End Property

    Private _DatumZahajeniDo As Date = Posledniho(DateSerial(Today.Year, 12, 31))
    Public Property DatumZahajeniDo As Date
        Get
            Return _DatumZahajeniDo
        End Get
        Set(value As Date)
            _DatumZahajeniDo = value
        End Set
    End Property


    Public Overrides Function ToString() As String
        If Me Is Nothing Then Return "filtr není nastaven"
        Dim Vystup = ""
        ' The task name is the first part and has no separator. The later parts each start with ",
        ' ", in the order task, district, office, template.
        If Ukon <> "" Then Vystup &= "Úkon: " & Ukon
        If Okrsek <> "" Then Vystup &= ", Okrsek: " & Okrsek
        If Urad <> "" Then Vystup &= ", Obecní úřad: " & Urad
        If RSablona <> "" Then Vystup &= ", Šablona: " & RSablona
        If JenPlatne Then Vystup &= " jen platné"
        Dim Datum As Date
        ' Both start-date bounds are always printed, as in SmlouvaFiltr, after being turned into a
        ' string and parsed back.
        Date.TryParse(DatumZahajeniOd.ToString(), Datum)
        Vystup &= " Platnost od: " & Datum.ToShortDateString()
        Date.TryParse(DatumZahajeniDo.ToString(), Datum)
        Vystup &= " Platnost do: " & Datum.ToShortDateString()
        Return Vystup
    End Function

    ''' <summary>
    ''' Empties the task, office, template and district, and resets the date range to the current
    ''' year. JenPlatne and Nazev are left as they are.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        Ukon = ""
        Urad = ""
        RSablona = ""
        Okrsek = ""
        DatumZahajeniOd = Prvniho(DateSerial(Today.Year, 1, 1))
        DatumZahajeniDo = Posledniho(DateSerial(Today.Year, 12, 31))
    End Sub

End Class
