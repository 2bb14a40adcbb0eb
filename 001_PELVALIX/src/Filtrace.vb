''' <summary>
''' Holds filter settings as plain objects: two change-notifying filters for scheduler views, and
''' several serializable filters that implement ObecnyFiltr. Each ObecnyFiltr filter carries a
''' Nazev, a clear method that resets its filter fields, and a ToString that builds a readable
''' summary of its current settings. The scheduler filters raise PropertyChanged from each setter
''' only when the stored value actually changes, so bound views refresh once per real change. The
''' ObecnyFiltr filters set their defaults in a constructor or in field initializers, and clear
''' resets fields without touching Nazev. Some ToString methods reach outside the filter: two read
''' the NAZEV of a SKLADY record through FindByID, and IPPFiltr reads a text from
''' modul.CreateIPPStatusDictionary.
''' </summary>
Public Class VizualizaceFiltr
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
    Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises PropertyChanged with the given name, which must match the property's name exactly or
    ''' bindings on that property will not refresh; with no handler attached, RaiseEvent does
    ''' nothing.
    ''' </summary>
    Protected Sub OnPropertyChanged(ByVal name As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(name))
    End Sub

    ''' <summary>
    ''' Starts at 1, and the setter stores any integer without checking its range.
    ''' </summary>
    Private _SchedulerViewType As Integer = 1
    Public Property SchedulerViewType As Integer
        Get
            Return _SchedulerViewType
        End Get
        Set(value As Integer)
            ' Comparing before assigning suppresses the event when the same value is written
            ' again, so a binding that writes back an unchanged value triggers no further
            ' notifications.
            If value <> Me._SchedulerViewType Then
                Me._SchedulerViewType = value
                OnPropertyChanged("SchedulerViewType")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Instance field initializers run at construction, so each filter starts on the day it was
    ''' created, with the time at midnight.
    ''' </summary>
    Private _SchedulerStartDate As Date = Date.Now.Date
    Public Property SchedulerStartDate As Date
        Get
            Return _SchedulerStartDate
        End Get
        Set(value As Date)
            ' Date comparison includes the time of day, so assigning the same day with a
            ' non-midnight time counts as a change and raises the event.
            If value <> Me._SchedulerStartDate Then
                Me._SchedulerStartDate = value
                OnPropertyChanged("SchedulerStartDate")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other properties, changing it raises PropertyChanged, so bound views see a new day
    ''' count at once.
    ''' </summary>
    Private _SchedulerDayCount As Integer = 1
    Property SchedulerDayCount As Integer
        Get
            Return _SchedulerDayCount
        End Get
        Set(value As Integer)
            If value <> Me._SchedulerDayCount Then
                Me._SchedulerDayCount = value
                OnPropertyChanged("SchedulerDayCount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The backing field's name differs from the property's, and the event below uses the property
    ''' name "Pecovatelka", which is the name bindings listen for.
    ''' </summary>
    Private _CteckyVizualPecovatelka As Integer = 0
    Property Pecovatelka As Integer
        Get
            Return _CteckyVizualPecovatelka
        End Get
        Set(value As Integer)
            If value <> Me._CteckyVizualPecovatelka Then
                Me._CteckyVizualPecovatelka = value
                OnPropertyChanged("Pecovatelka")
            End If
        End Set
    End Property

    Private _CteckyVizualS1 As String = ""
    Property S1 As String
        Get
            Return _CteckyVizualS1
        End Get
        Set(value As String)
            ' VB string comparison treats Nothing as equal to "", so assigning Nothing while the
            ' field holds "" raises no event and leaves "" stored.
            If value <> Me._CteckyVizualS1 Then
                Me._CteckyVizualS1 = value
                OnPropertyChanged("S1")
            End If
        End Set
    End Property

    Private _CteckyVizualS2 As String = ""
    Property S2 As String
        Get
            Return _CteckyVizualS2
        End Get
        Set(value As String)
            If value <> Me._CteckyVizualS2 Then
                Me._CteckyVizualS2 = value
                OnPropertyChanged("S2")
            End If
        End Set
    End Property

End Class

''' <summary>
''' Follows the same change-notifying pattern and defaults as VizualizaceFiltr, with a single Klient
''' value in place of Pecovatelka, S1 and S2. The two classes share no base type, so a change to
''' their common properties has to be made in both.
''' </summary>
Public Class VizualizaceKlientFiltr
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
    Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub OnPropertyChanged(ByVal name As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(name))
    End Sub

    Private _SchedulerViewType As Integer = 1
    Public Property SchedulerViewType As Integer
        Get
            Return _SchedulerViewType
        End Get
        Set(value As Integer)
            If value <> Me._SchedulerViewType Then
                Me._SchedulerViewType = value
                OnPropertyChanged("SchedulerViewType")
            End If
        End Set
    End Property

    Private _SchedulerStartDate As Date = Date.Now.Date
    Public Property SchedulerStartDate As Date
        Get
            Return _SchedulerStartDate
        End Get
        Set(value As Date)
            If value <> Me._SchedulerStartDate Then
                Me._SchedulerStartDate = value
                OnPropertyChanged("SchedulerStartDate")
            End If
        End Set
    End Property

    Private _SchedulerDayCount As Integer = 1
    Property SchedulerDayCount As Integer
        Get
            Return _SchedulerDayCount
        End Get
        Set(value As Integer)
            If value <> Me._SchedulerDayCount Then
                Me._SchedulerDayCount = value
                OnPropertyChanged("SchedulerDayCount")
            End If
        End Set
    End Property

    Private _CteckyVizualKlient As Integer = 0
    Property Klient As Integer
        Get
            Return _CteckyVizualKlient
        End Get
        Set(value As Integer)
            If value <> Me._CteckyVizualKlient Then
                Me._CteckyVizualKlient = value
                OnPropertyChanged("Klient")
            End If
        End Set
    End Property
End Class

''' <summary>
''' Defaults come from field and property initializers rather than a constructor, so Skupina1 and
''' Skupina2 start as Nothing.
''' </summary>
<Serializable>
Public Class UdalostiFiltr
    Implements ObecnyFiltr

    ''' <summary>
    ''' This placeholder stays until a caller sets Nazev, and clear does not reset it.
    ''' </summary>
    Private _Nazev As String = "<nezadaný název>"
    Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return Me._Nazev
        End Get
        Set(value As String)
            Me._Nazev = value
        End Set
    End Property

    ''' <summary>
    ''' ToString describes Status values 0, 1 and 2, and clear restores the default of 1.
    ''' </summary>
    Property Status As Integer = 1

    ''' <summary>
    ''' ToString matches Involve against "", "KLIENT" and "PRACOVNIK"; any other text adds nothing
    ''' to the summary.
    ''' </summary>
    Property Involve As String = ""

    Property Skupina1 As String
    Property Skupina2 As String

    ''' <summary>
    ''' Builds the summary from Status, then Involve, then the two groups. For example, Status = 1,
    ''' Involve = "KLIENT", Skupina1 = "A" and Skupina2 = Nothing give "Jen aktuální události,
    ''' týkající se klientů, Skupina1 - A".
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim str As String = ""
        Dim db As DDataContext = GetContext(True)   ' aby se nenavazoval dotaz dle zadání na hlavní kontext

        If Me Is Nothing Then
            Return "filtr není nastaven"
        End If

        ' A Status outside 0 to 2 leaves str empty, so the result then begins with the comma of
        ' the Involve part.
        Select Case Me.Status
            Case 0
                str = "Všechny události"
            Case 1
                str = "Jen aktuální události"
            Case 2
                str = "Pouze neaktuální události"
        End Select

        ' Case "" also matches an Involve of Nothing, because VB string comparison treats the two
        ' as equal.
        Select Case Me.Involve
            Case ""
                str += ", týkající se všech"
            Case "KLIENT"
                str += ", týkající se klientů"
            Case "PRACOVNIK"
                str += ", týkající se pracovníků"
        End Select

        ' Nothing compares equal to "" here, so an unset group, which is the default, is left out
        ' of the summary.
        If Me.Skupina1 <> "" Then str += ", Skupina1 - " & Me.Skupina1
        If Me.Skupina2 <> "" Then str += ", Skupina2 - " & Me.Skupina2

        Return str

    End Function

    ''' <summary>
    ''' Resets only Status and Involve; Nazev, Skupina1 and Skupina2 keep their values.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        Me.Status = 1
        Me.Involve = ""
    End Sub

End Class

''' <summary>
''' Combines a SkladID with a date range; PrijemkaFiltr below has the same fields, defaults and
''' summary text.
''' </summary>
<Serializable>
Public Class VydejkaFiltr
    Implements ObecnyFiltr

    Public Sub New()

        Me.Nazev = "<nezadaný název>"
        ' ToString reports -100 as "všechny sklady", and clear restores this exact value.
        Me.SkladID = -100
        ' Prvniho and Posledniho receive the current moment, and clear passes them the same input,
        ' so a reset matches a freshly constructed filter.
        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
    End Sub


    Private _Nazev As String
    Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return Me._Nazev
        End Get
        Set(value As String)
            Me._Nazev = value
        End Set
    End Property


    Private _SkladID As Integer
    Property SkladID As Integer
        Get
            Return Me._SkladID
        End Get
        Set(value As Integer)
            Me._SkladID = value
        End Set
    End Property

    Private _DatumOd As Date
    Public Property DatumOd As Date
        Get
            Return Me._DatumOd
        End Get
        Set(value As Date)
            Me._DatumOd = value
        End Set
    End Property

    Private _DatumDo As Date
    Public Property DatumDo As Date
        Get
            Return Me._DatumDo
        End Get
        Set(value As Date)
            Me._DatumDo = value
        End Set
    End Property

    ''' <summary>
    ''' With SkladID = -100, the text starts "všechny sklady, Datum od: " and the dates follow in
    ''' the current culture's short date format.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim str As String = ""
        If Me Is Nothing Then Return "filtr není nastaven"

        ' -100 is tested first because it is also negative; any other negative value prints
        ' "(nepřístupné)" without a lookup, while zero and positive values go to the lookup.
        If Me.SkladID = -100 Then
            str += "všechny sklady"
        ElseIf Me.SkladID < 0 Then
            str += "(nepřístupné)"
        Else
            ' The lookup runs on the context returned by GetAnotherContext, and the text is the
            ' NAZEV of the SKLADY record that FindByID returns for SkladID.
            Dim db As DDataContext = GetAnotherContext()
            ' The format adds a trailing space, so the text reads "<NAZEV> , Datum od: ...".
            str += String.Format("{0} ", FindByID(Of SKLADY)(Me.SkladID, db).NAZEV)
        End If

        str += ", Datum od: " & Me.DatumOd.ToShortDateString
        str += ", Datum do: " & Me.DatumDo.ToShortDateString
        Return str
    End Function

    ''' <summary>
    ''' Restores SkladID and the date range to the constructor's values and keeps Nazev.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        Me.SkladID = -100
        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
    End Sub

End Class

''' <summary>
''' Holds only a date range; ZapujckaFiltr below has the same fields, defaults and summary text.
''' </summary>
<Serializable>
Public Class TankovaniFiltr
    Implements ObecnyFiltr

    Public Sub New()

        Me.Nazev = "<nezadaný název>"
        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
    End Sub


    Private _Nazev As String
    Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return Me._Nazev
        End Get
        Set(value As String)
            Me._Nazev = value
        End Set
    End Property


    Private _DatumOd As Date
    Public Property DatumOd As Date
        Get
            Return Me._DatumOd
        End Get
        Set(value As Date)
            Me._DatumOd = value
        End Set
    End Property

    Private _DatumDo As Date
    Public Property DatumDo As Date
        Get
            Return Me._DatumDo
        End Get
        Set(value As Date)
            Me._DatumDo = value
        End Set
    End Property

    ''' <summary>
    ''' The output contains only the two bounds, as "Datum od: &lt;DatumOd&gt;, Datum do:
    ''' &lt;DatumDo&gt;" in the current culture's short date format.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim str As String = ""

        If Me Is Nothing Then Return "filtr není nastaven"

        str += "Datum od: " & Me.DatumOd.ToShortDateString
        str += ", Datum do: " & Me.DatumDo.ToShortDateString
        Return str
    End Function

    ''' <summary>
    ''' Resets only the range; Nazev keeps whatever value was set.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear

        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
    End Sub

End Class

<Serializable>
Public Class ZapujckaFiltr
    Implements ObecnyFiltr

    Public Sub New()

        Me.Nazev = "<nezadaný název>"
        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
    End Sub


    Private _Nazev As String
    Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return Me._Nazev
        End Get
        Set(value As String)
            Me._Nazev = value
        End Set
    End Property


    Private _DatumOd As Date
    Public Property DatumOd As Date
        Get
            Return Me._DatumOd
        End Get
        Set(value As Date)
            Me._DatumOd = value
        End Set
    End Property

    Private _DatumDo As Date
    Public Property DatumDo As Date
        Get
            Return Me._DatumDo
        End Get
        Set(value As Date)
            Me._DatumDo = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Dim str As String = ""

        If Me Is Nothing Then Return "filtr není nastaven"

        str += "Datum od: " & Me.DatumOd.ToShortDateString
        str += ", Datum do: " & Me.DatumDo.ToShortDateString
        Return str
    End Function

    Public Sub clear() Implements ObecnyFiltr.clear

        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
    End Sub

End Class


''' <summary>
''' Has the same fields, -100 SkladID value and summary as VydejkaFiltr, but the two are separate
''' types, so edits to their shared logic must be made in each.
''' </summary>
<Serializable>
Public Class PrijemkaFiltr
    Implements ObecnyFiltr

    Public Sub New()

        Me.Nazev = "<nezadaný název>"
        Me.SkladID = -100
        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
    End Sub


    Private _Nazev As String
    Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return Me._Nazev
        End Get
        Set(value As String)
            Me._Nazev = value
        End Set
    End Property


    Private _SkladID As Integer
    Property SkladID As Integer
        Get
            Return Me._SkladID
        End Get
        Set(value As Integer)
            Me._SkladID = value
        End Set
    End Property

    Private _DatumOd As Date
    Public Property DatumOd As Date
        Get
            Return Me._DatumOd
        End Get
        Set(value As Date)
            Me._DatumOd = value
        End Set
    End Property

    Private _DatumDo As Date
    Public Property DatumDo As Date
        Get
            Return Me._DatumDo
        End Get
        Set(value As Date)
            Me._DatumDo = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Dim str As String = ""
        If Me Is Nothing Then Return "filtr není nastaven"

        ' -100 must be tested before the general negative check, or it would fall into that
        ' branch.
        If Me.SkladID = -100 Then
            str += "všechny sklady"
        ElseIf Me.SkladID < 0 Then
            str += "(nepřístupné)"
        Else
            Dim db As DDataContext = GetAnotherContext()
            str += String.Format("{0} ", FindByID(Of SKLADY)(Me.SkladID, db).NAZEV)
        End If

        str += ", Datum od: " & Me.DatumOd.ToShortDateString
        str += ", Datum do: " & Me.DatumDo.ToShortDateString
        Return str
    End Function

    Public Sub clear() Implements ObecnyFiltr.clear

        Me.SkladID = -100
        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
    End Sub

End Class

''' <summary>
''' Combines a validity range with Status, Okrsek, StatusIPP and an optional revision range. The
''' revision bounds are nullable, so "no bound" stays distinct from every date.
''' </summary>
<Serializable>
Public Class IPPFiltr
    Implements ObecnyFiltr

    Public Sub New()

        Me.Nazev = "<nezadaný název>"
        ' The bounds are built from 1 January and 31 December of the current year and then passed
        ' through Prvniho and Posledniho.
        Me.DatumOd = Prvniho(New Date(Today.Year, 1, 1))
        Me.DatumDo = Posledniho(New Date(Today.Year, 12, 31))

        ' ToString labels Status 2 as "Všichni klienti".
        Me.Status = 2
        Me.Okrsek = ""
        ' ToString uses StatusIPP as a key into the collection returned by
        ' modul.CreateIPPStatusDictionary(), so its value has to be one of that collection's keys.
        Me.StatusIPP = 0
        ' Nothing means the revision bound is absent, and ToString then leaves it out.
        Me.DatumOdRevize = Nothing
        Me.DatumDoRevize = Nothing
    End Sub


    Private _Nazev As String
    Property Nazev As String Implements ObecnyFiltr.Nazev
        Get
            Return Me._Nazev
        End Get
        Set(value As String)
            Me._Nazev = value
        End Set
    End Property


    Private _DatumOd As Date
    Public Property DatumOd As Date
        Get
            Return Me._DatumOd
        End Get
        Set(value As Date)
            Me._DatumOd = value
        End Set
    End Property

    Private _DatumDo As Date
    Public Property DatumDo As Date
        Get
            Return Me._DatumDo
        End Get
        Set(value As Date)
            Me._DatumDo = value
        End Set
    End Property

    Private _Status As Integer
    Public Property Status As Integer
        Get
            Return Me._Status
        End Get
        Set(value As Integer)
            Me._Status = value
        End Set
    End Property

    Private _Okrsek As String
    Public Property Okrsek As String
        Get
            Return Me._Okrsek
        End Get
        Set(value As String)
            Me._Okrsek = value
        End Set
    End Property

    Private _StatusIPP As Integer
    Public Property StatusIPP As Integer
        Get
            Return Me._StatusIPP
        End Get
        Set(value As Integer)
            Me._StatusIPP = value
        End Set
    End Property

    Private _DatumOdRevize As Date?
    Public Property DatumOdRevize As Date?
        Get
            Return Me._DatumOdRevize
        End Get
        Set(ByVal value As Date?)
            Me._DatumOdRevize = value
        End Set
    End Property

    Private _DatumDoRevize As Date?
    Public Property DatumDoRevize As Date?
        Get
            Return Me._DatumDoRevize
        End Get
        Set(ByVal value As Date?)
            Me._DatumDoRevize = value
        End Set
    End Property

    ''' <summary>
    ''' Builds the text in a fixed order: validity range, Status, Okrsek, the StatusIPP text, then
    ''' the revision bounds. With the defaults, the result is "Platnost od: &lt;DatumOd&gt;,
    ''' Platnost do: &lt;DatumDo&gt;, Všichni klienti, &lt;text for key 0&gt;".
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim hlaska As String = ""

        hlaska += "Platnost od: " & Me.DatumOd.ToShortDateString
        hlaska += ", Platnost do: " & Me.DatumDo.ToShortDateString

        ' A Status outside 0 to 2 adds nothing, but the ", " and the StatusIPP text are still
        ' appended after it.
        Select Case Me.Status
            Case 0
                hlaska += ", S platnou smlouvou "
            Case 1
                hlaska += ", Bez platné smlouvy"
            Case 2 'VSICHNI KLIENTI
                hlaska += ", Všichni klienti"
        End Select
        ' An Okrsek of "" or Nothing is left out, because VB compares Nothing as equal to "".
        If Me.Okrsek <> "" Then hlaska += ", Okrsek: " & Me.Okrsek

        hlaska += ", "
        ' The collection is created again on each ToString call and indexed directly by StatusIPP.
        hlaska += modul.CreateIPPStatusDictionary()(Me.StatusIPP)

        ' Value is read only after the IsNot Nothing test confirms that the nullable date holds a
        ' value.
        If Me.DatumOdRevize IsNot Nothing Then hlaska += ", Revize od: " & Me.DatumOdRevize.Value.ToShortDateString
        If Me.DatumDoRevize IsNot Nothing Then hlaska += ", Revize do: " & Me.DatumDoRevize.Value.ToShortDateString

        Return hlaska
    End Function

    ''' <summary>
    ''' Resets every field except Nazev and StatusIPP, which keep their current values.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        Me.DatumOd = Prvniho(New Date(Today.Year, 1, 1))
        Me.DatumDo = Posledniho(New Date(Today.Year, 12, 31))
        Me.Status = 2
        Me.Okrsek = ""
        Me.DatumOdRevize = Nothing
        Me.DatumDoRevize = Nothing
    End Sub

End Class
