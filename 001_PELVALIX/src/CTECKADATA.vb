' Maps one scan row from a reader (dbo.CTECKADATA) as a LINQ to SQL entity and works out what that
' scan means. The raw text in BC_BARDATA and BC_STRID is parsed into a client, a task and a
' worker, and each lookup goes through the shared clsCteckaCache. Druh then sorts the scan into a
' code kind by comparing it with the scans just before and after it on the same reader. Parsed
' results and the computed kind are stored in private fields until Reset clears them. The mapped
' columns and associations raise the change events LINQ to SQL uses to track edits.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Linq
<Global.System.Data.Linq.Mapping.Table(Name:="dbo.CTECKADATA")>
Public Class CTECKADATA
    Inherits BaseBusinessWithContext
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' All instances share the one cache returned by GetSingleton, so neighbour scans, clients,
    ''' tasks and workers come from the same in-memory lists.
    ''' </summary>
    Private myCache As clsCteckaCache = clsCteckaCache.GetSingleton
    Public Property locked As Boolean = False
    ''' <summary>
    ''' Asks the data context, not the cache, for the nearest earlier scan on the same reader that
    ''' is still unprocessed, by taking the highest ID below this one; it returns Nothing when there
    ''' is none.
    ''' </summary>
    Public ReadOnly Property PredchazejiciNezpracovany As CTECKADATA
        Get
            Dim cdList = From cd In MyContext.CTECKADATAs Where cd.CTECKA = CTECKA AndAlso cd.ID < ID AndAlso cd.ZPRACOVANO = False Order By cd.ID Descending Select cd
            Return cdList.FirstOrDefault
        End Get
    End Property
    ''' <summary>
    ''' Mirrors PredchazejiciNezpracovany: the lowest ID above this one on the same reader with
    ''' ZPRACOVANO False, or Nothing.
    ''' </summary>
    Public ReadOnly Property NasledujiciNezpracovany As CTECKADATA
        Get
            Dim cdList = From cd In MyContext.CTECKADATAs Where cd.CTECKA = CTECKA AndAlso cd.ID > ID AndAlso cd.ZPRACOVANO = False Order By cd.ID Ascending Select cd
            Return cdList.FirstOrDefault
        End Get
    End Property
    ''' <summary>
    ''' Czech display text for Druh, used only by ToString; reading it runs the full classification
    ''' if Druh is not yet known.
    ''' </summary>
    Private ReadOnly Property DruhKoduSlovy As String
        Get
            Select Case Druh
                Case DruhKoduEnum.Klientsky_Zolik
                    Return "Klientský žolík"
                Case DruhKoduEnum.Nezjisteny
                    Return "Nezjištěný"
                Case DruhKoduEnum.Neznamy
                    Return "Neznámý"
                Case DruhKoduEnum.Parovaci
                    Return "Párování"
                Case DruhKoduEnum.Ukon_Sirotek
                    Return "Úkon - sirotek"
                Case DruhKoduEnum.Ukon_Ukonceni
                    Return "Úkon - ukončení"
                Case DruhKoduEnum.Ukon_Zahajeni
                    Return "Úkon - zahájení"
                Case DruhKoduEnum.Univerzalni_Zolik
                    Return "Univerzální žolík"
                ' Reached only by an enum value not listed above.
                Case Else
                    Return "What the hell??"
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Clears the stored kind, client, task and task id so the next reads parse BC_BARDATA again
    ''' and classify again, for example after BC_BARDATA or neighbouring rows have changed.
    ''' </summary>
    Public Sub Reset()
        _druh = DruhKoduEnum.Nezjisteny
        _klient = Nothing
        _ukon = Nothing
        _ukonHash = Nothing
    End Sub
    ''' <summary>
    ''' Nezjisteny marks a kind that has not been worked out yet; Druh keeps recomputing until some
    ''' branch stores another value.
    ''' </summary>
    Private _druh As DruhKoduEnum = DruhKoduEnum.Nezjisteny
    ''' <summary>
    ''' Classifies lazily and stores the result in _druh. Reading it on a neighbour
    ''' (predchudce.Druh) can classify that neighbour first, so one call may walk back through
    ''' several earlier scans on the reader.
    ''' </summary>
    Public ReadOnly Property Druh As DruhKoduEnum
        Get
            If Me._druh <> DruhKoduEnum.Nezjisteny Then Return Me._druh

            If Me._druh = DruhKoduEnum.Nezjisteny Then

                ' The order of the tests matters: a code containing both UNIVERZAL and |P| counts
                ' as universal, and both marker checks come before any client or task parsing.
                If Me.BC_BARDATA.Contains("UNIVERZAL") Then
                    _druh = DruhKoduEnum.Univerzalni_Zolik

                ElseIf Me.BC_BARDATA.Contains("|P|") Then
                    _druh = DruhKoduEnum.Parovaci

                ElseIf Me.myUkonHash Is Nothing And Me.myKlient IsNot Nothing Then

                    ' Neighbours are taken from the cached scan list, ordered by ID on the same
                    ' reader, and unlike the two *Nezpracovany properties this does not filter on
                    ' ZPRACOVANO.
                    Dim predchudce = (From d In myCache.CteckaDataCache Where d.ID < Me.ID And d.CTECKA = Me.CTECKA Order By d.ID Descending Select d).FirstOrDefault
                    Dim nasledovnik = (From d In myCache.CteckaDataCache Where d.ID > Me.ID And d.CTECKA = Me.CTECKA Order By d.ID Ascending Select d).FirstOrDefault

                    ' When a client is present and no task is, each branch of this block stores
                    ' Klientsky_Zolik, whatever the neighbours hold.
                    If predchudce Is Nothing Then 'prvni radek ze čtečky
                        If nasledovnik Is Nothing Then
                            _druh = DruhKoduEnum.Klientsky_Zolik

                        ElseIf nasledovnik.myUkonHash IsNot Nothing Then
                            _druh = DruhKoduEnum.Klientsky_Zolik

                        Else
                            If nasledovnik.myKlient IsNot Nothing AndAlso nasledovnik.myKlient.Equals(Me.myKlient) Then
                                _druh = DruhKoduEnum.Klientsky_Zolik

                            Else
                                _druh = DruhKoduEnum.Klientsky_Zolik

                            End If
                        End If


                    ElseIf nasledovnik Is Nothing Then 'posledni radek

                        If myPracovnik Is Nothing OrElse (predchudce.myPracovnik IsNot Nothing AndAlso predchudce.myPracovnik.Equals(myPracovnik)) Then
                            If predchudce.myUkonHash IsNot Nothing Then
                                _druh = DruhKoduEnum.Klientsky_Zolik

                            Else
                                If predchudce.myKlient IsNot Nothing AndAlso predchudce.myKlient.Equals(Me.myKlient) Then
                                    _druh = DruhKoduEnum.Klientsky_Zolik

                                Else
                                    _druh = DruhKoduEnum.Klientsky_Zolik

                                End If
                            End If

                        Else
                            _druh = DruhKoduEnum.Klientsky_Zolik

                        End If


                    Else
                        ' jsou obě reference nenulové

                        If nasledovnik.myKlientID.Equals(Me.myKlientID) Then
                            _druh = DruhKoduEnum.Klientsky_Zolik

                        ElseIf predchudce.myKlientID.Equals(Me.myKlientID) Then
                            _druh = DruhKoduEnum.Klientsky_Zolik

                        Else
                            _druh = DruhKoduEnum.Klientsky_Zolik

                        End If
                    End If

                ElseIf myUkonHash IsNot Nothing And myKlient IsNot Nothing Then


                    ' Task scan with a client: neighbours are found as above, and the kind depends
                    ' on whether this scan pairs with the one before or after it.
                    Dim predchudce = (From d In myCache.CteckaDataCache Where d.ID < Me.ID And d.CTECKA = Me.CTECKA Order By d.ID Descending Select d).FirstOrDefault
                    Dim nasledovnik = (From d In myCache.CteckaDataCache Where d.ID > Me.ID And d.CTECKA = Me.CTECKA Order By d.ID Ascending Select d).FirstOrDefault

                    ' A first row starts a task only if the next scan has the same client, task
                    ' name and BC_TIMESTAMP.Date. Otherwise it is an orphan.
                    If predchudce Is Nothing Then 'prvni radek ze čtečky
                        ' A lone scan on the reader has nothing to pair with, so it is an orphan.
                        If nasledovnik Is Nothing Then
                            _druh = DruhKoduEnum.Ukon_Sirotek

                        ElseIf nasledovnik.myKlientID.Equals(Me.myKlientID) And
                               nasledovnik.myUkonNazev.Equals(Me.myUkonNazev) And
                               nasledovnik.BC_TIMESTAMP.Date = Me.BC_TIMESTAMP.Date Then
                            ' následující je toto samé
                            _druh = DruhKoduEnum.Ukon_Zahajeni

                        Else
                            _druh = DruhKoduEnum.Ukon_Sirotek

                        End If


                    ElseIf nasledovnik Is Nothing Then 'posledni radek

                        ' Last scan on the reader: it ends a task only when the previous scan has
                        ' the same client and task and was not already an orphan or an end. This
                        ' branch does not compare dates.
                        If predchudce.myKlientID.Equals(myKlientID) And
                           predchudce.myUkonNazev.Equals(myUkonNazev) Then

                            ' Example: scans A, B and C on one reader with client 5, task X and
                            ' one date. A has no predecessor and B matches, so A is Ukon_Zahajeni;
                            ' B's next scan matches and A is a start, so B is Ukon_Ukonceni; C is
                            ' last, and since B is an end, C is Ukon_Sirotek.
                            If predchudce.Druh = DruhKoduEnum.Ukon_Sirotek Then
                                _druh = DruhKoduEnum.Ukon_Sirotek

                            ElseIf predchudce.Druh = DruhKoduEnum.Ukon_Ukonceni Then
                                _druh = DruhKoduEnum.Ukon_Sirotek

                            Else
                                _druh = DruhKoduEnum.Ukon_Ukonceni

                            End If
                        Else
                            _druh = DruhKoduEnum.Ukon_Sirotek

                        End If

                    Else
                        ' jsou obě reference nenulové

                        If nasledovnik.myKlientID.Equals(myKlientID) And
                           nasledovnik.myUkonNazev.Equals(myUkonNazev) And
                           nasledovnik.BC_TIMESTAMP.Date = BC_TIMESTAMP.Date Then

                            ' The next scan matches. If the previous scan already started a task,
                            ' this one closes it; if not, this one starts a new pair with the next
                            ' scan.
                            If predchudce.Druh = DruhKoduEnum.Ukon_Zahajeni Then
                                _druh = DruhKoduEnum.Ukon_Ukonceni
                            Else
                                _druh = DruhKoduEnum.Ukon_Zahajeni

                            End If

                        ElseIf predchudce.myKlientID.Equals(Me.myKlientID) And
                              predchudce.myUkonNazev.Equals(Me.myUkonNazev) And
                              predchudce.BC_TIMESTAMP.Date = Me.BC_TIMESTAMP.Date And
                              predchudce.Druh = DruhKoduEnum.Ukon_Zahajeni Then

                            ' The next scan does not match, but the previous one is an open start
                            ' with the same client, task and date, so this scan ends it.
                            _druh = DruhKoduEnum.Ukon_Ukonceni

                        Else
                            _druh = DruhKoduEnum.Ukon_Sirotek

                        End If
                    End If
                End If
            End If

            ' Returns Nezjisteny when no branch applied, for example when BC_BARDATA has no
            ' client; the check then runs again on every read.
            Return Me._druh
        End Get
    End Property


    Private _klient As BC_Klient = Nothing
    ''' <summary>
    ''' Parsed from the second |-separated field of BC_BARDATA. Only a found client is stored, so a
    ''' failed lookup is retried on every read; the setter replaces the stored client directly.
    ''' </summary>
    Public Property myKlient As BC_Klient
        Get
            If Not _klient Is Nothing Then Return _klient

            ' The whole text is searched for |K, but the id is always read from field index 1.
            If Me.BC_BARDATA.Contains("|K") Then
                Dim kID As Integer = 0
                ' Example: "X|K42|U7" splits into "X", "K42" and "U7"; Substring(1) drops the K,
                ' leaving "42", so kID is 42. Text that does not parse leaves kID at 0, and then
                ' no lookup is made.
                Integer.TryParse(Me.BC_BARDATA.Split("|"c)(1).Substring(1), kID)

                If Not kID = 0 Then
                    ' Builds a new BC_Klient from the cached row, copying only ID, name, address
                    ' (as ULICE) and ROZHODNUTI.
                    _klient = (From k In myCache.KlientiCache2 Where k.ID = kID Select New BC_Klient With {.ID = k.ID.Value, .PRAJM = k.PRAJM, .ULICE = k.ADRESA, .ROZHODNUTI = k.ROZHODNUTI}).FirstOrDefault
                End If

            End If

            Return _klient
        End Get
        Set(ByVal value As BC_Klient)
            _klient = value
        End Set
    End Property
    Public ReadOnly Property myKlientPRAJM As String
        Get
            If myKlient Is Nothing Then
                Return ""
            Else
                Return myKlient.PRAJM
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 when there is no client. Druh compares neighbours by this value, so two scans
    ''' without a client count as the same client.
    ''' </summary>
    Public ReadOnly Property myKlientID As Integer
        Get
            If Me.myKlient Is Nothing Then Return 0
            Return myKlient.ID
        End Get
    End Property

    ''' <summary>
    ''' True only when a client is found and its ROZHODNUTI has a value other than 0.
    ''' </summary>
    Public ReadOnly Property myKlientJePrerusen As Boolean
        Get
            If Me.myKlient Is Nothing Then Return False
            If Me.myKlient.ROZHODNUTI Is Nothing Then Return False
            If Not Me.myKlient.ROZHODNUTI = 0 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    Private _ukon As UKON = Nothing
    ''' <summary>
    ''' Parsed from field index 2 of BC_BARDATA and looked up in the cached task list. As with
    ''' myKlient, only a found task is stored.
    ''' </summary>
    Public Property myUkon As UKON
        Get
            If Not _ukon Is Nothing Then Return _ukon

            If Me.BC_BARDATA.Contains("|U") Then
                Dim uID As Integer = 0
                ' The Try catches the error thrown when there are fewer than three fields or the
                ' field is empty and Substring(1) fails; uID then stays 0.
                Try
                    Integer.TryParse(Me.BC_BARDATA.Split("|"c)(2).Substring(1), uID)
                Catch ex As Exception
                End Try

                ' Both -1 and 0 mean no task.
                If uID = -1 Then
                    _ukon = Nothing
                Else
                    If Not uID = 0 Then
                        _ukon = (From u In myCache.UkonyCache Where u.ID = uID Select u).FirstOrDefault
                    Else
                        _ukon = Nothing
                    End If
                End If
            End If

            Return _ukon
        End Get
        Set(ByVal value As UKON)
            _ukon = value
        End Set
    End Property

    Private _ukonHash As String = Nothing
    ''' <summary>
    ''' Parses the same field as myUkon but needs no cache lookup. Druh uses it to tell task scans
    ''' from client scans, so a task id that is not in the cache still counts as a task scan.
    ''' </summary>
    Public ReadOnly Property myUkonHash As String
        Get
            If Not _ukonHash Is Nothing Then Return _ukonHash

            If Me.BC_BARDATA.Contains("|U") Then
                Dim uID As Integer = 0
                Try
                    Integer.TryParse(Me.BC_BARDATA.Split("|"c)(2).Substring(1), uID)
                Catch ex As Exception
                End Try

                If uID = -1 Then
                    _ukonHash = Nothing
                Else
                    If Not uID = 0 Then
                        ' The decimal text of the parsed id, such as "7" for "U7".
                        _ukonHash = uID.ToString
                    Else
                        _ukonHash = Nothing
                    End If
                End If
            End If

            Return _ukonHash
        End Get
    End Property

    ''' <summary>
    ''' An empty string when there is no task, so Druh can compare names with Equals without a null
    ''' check.
    ''' </summary>
    Public ReadOnly Property myUkonNazev As String
        Get
            If Me.myUkon Is Nothing Then Return ""
            Return Me.myUkon.NAZEV
        End Get
    End Property
    Public ReadOnly Property JEDNOTKAUKONU As String
        Get
            If Me.myUkon Is Nothing Then Return ""
            Return Me.myUkon.JEDNOTKA
        End Get
    End Property

    Private _PRACOVNIK As BC_Pracovnik = Nothing
    ''' <summary>
    ''' The worker id comes from BC_STRID, not from BC_BARDATA. Only a found worker is stored, so a
    ''' missing one is looked up again on each read.
    ''' </summary>
    Public ReadOnly Property myPracovnik As BC_Pracovnik
        Get
            If Not _PRACOVNIK Is Nothing Then Return _PRACOVNIK

            Dim pID As Integer = 0
            ' Text that does not parse leaves pID at 0, which is treated like -1: no worker.
            Integer.TryParse(Me.BC_STRID, pID)

            If pID = -1 Then
                _PRACOVNIK = Nothing
            Else
                If Not pID = 0 Then
                    ' Builds a BC_Pracovnik from the cached row, taking its name and colour.
                    _PRACOVNIK = (From p In myCache.PracovnikCache2 Where p.ID = pID Select New BC_Pracovnik With {.ID = p.ID.Value, .PRAJM = p.PracovníK, .BARVA = p.BARVA}).FirstOrDefault
                Else
                    _PRACOVNIK = Nothing
                End If
            End If

            Return _PRACOVNIK
        End Get
    End Property

    Public ReadOnly Property myPracovnikID As Integer
        Get
            If myPracovnik Is Nothing Then Return 0
            Return myPracovnik.ID
        End Get
    End Property

    Public ReadOnly Property myPracovnikPrajm As String
        Get
            If myPracovnik Is Nothing Then Return ""
            Return myPracovnik.PRAJM
        End Get
    End Property

    Public ReadOnly Property myPracovnikBarva As Integer?
        Get
            ' Nothing means no worker. Otherwise the worker's BARVA is passed through, which may
            ' itself be Nothing.
            If myPracovnik Is Nothing Then Return Nothing
            Return myPracovnik.BARVA
        End Get
    End Property

    Public ReadOnly Property POZICE As GPS
        Get
            ' A position is returned only when both coordinates are present. Uses Or, so both
            ' HasValue checks are always evaluated.
            If Not Me.LAT.HasValue Or Not Me.LNG.HasValue Then Return Nothing
            Return New GPS With {.LAT = LAT.Value, .LNG = LNG.Value}
        End Get
    End Property
    Public ReadOnly Property Popis As String
        Get
            Return ToString()
        End Get
    End Property

    ''' <summary>
    ''' Reading DruhKoduSlovy here runs the classification, so formatting a row can query the cache
    ''' and classify neighbouring rows.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return String.Format("{0}, {1}, {2}, {3} - {5}", myPracovnikPrajm, BC_TIMESTAMP, myKlientPRAJM, myUkonNazev, BC_BARDATA, DruhKoduSlovy)
    End Function


#Region " Override Methods "

    ''' <summary>
    ''' The underlying numbers are set by hand, and Nezjisteny is the default held in _druh until
    ''' the kind is computed.
    ''' </summary>
    Public Enum DruhKoduEnum
        Nezjisteny = 3
        Neznamy = 0
        Parovaci = -1
        Ukon_Zahajeni = -2
        Ukon_Ukonceni = -3
        Ukon_Sirotek = -4
        Klientsky_Zolik = -5
        Univerzalni_Zolik = -6
    End Enum

    ''' <summary>
    ''' The entity sets receive attach and detach callbacks, so adding or removing a
    ''' CTECKAZPRACOVANI also sets or clears that child's reference back to this row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._CTECKACTECKA = CType(Nothing, EntityRef(Of CTECKA))
        Me._CTECKAZPRACOVANIs = New EntitySet(Of CTECKAZPRACOVANI)(AddressOf Me.attach_CTECKAZPRACOVANIs, AddressOf Me.detach_CTECKAZPRACOVANIs)
        Me._CTECKAZPRACOVANI_CTECKADATAODs = New EntitySet(Of CTECKAZPRACOVANI)(AddressOf Me.attach_CTECKAZPRACOVANI_CTECKADATAODs, AddressOf Me.detach_CTECKAZPRACOVANI_CTECKADATAODs)
    End Sub

#End Region

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' because the event does not say which property changes.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer
    Private _CTECKA As Integer
    Private _BC_TIMESTAMP As Date
    Private _BC_IID As Integer
    Private _BC_STRID As String
    Private _BC_BARDATA As String
    Private _ZPRACOVANO As Boolean
    Private _LAT As Double?
    Private _LNG As Double?
    Private _CTECKACTECKA As EntityRef(Of CTECKA)
    Private _CTECKAZPRACOVANIs As EntitySet(Of CTECKAZPRACOVANI)
    Private _CTECKAZPRACOVANI_CTECKADATAODs As EntitySet(Of CTECKAZPRACOVANI)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The identity value is generated by the database and copied back into _ID after an insert.
    ''' Until then ID is 0, and the neighbour queries compare against that value.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_CTECKA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property CTECKA As Integer
        Get
            Return Me._CTECKA
        End Get
        Set(ByVal value As Integer)
            If Me._CTECKA <> value Then
                ' Once the CTECKACTECKA reference has been loaded or assigned, the reader id
                ' cannot be changed through this column. It has to be changed through
                ' CTECKACTECKA, which keeps both in step.
                If Me._CTECKACTECKA.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CTECKA = value
                Me.SendPropertyChanged("CTECKA")
            End If
        End Set
    End Property

    <Column(Storage:="_BC_TIMESTAMP", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property BC_TIMESTAMP As Date
        Get
            Return Me._BC_TIMESTAMP
        End Get
        Set(ByVal value As Date)
            If Me._BC_TIMESTAMP <> value Then
                Me.SendPropertyChanging()
                Me._BC_TIMESTAMP = value
                Me.SendPropertyChanged("BC_TIMESTAMP")
            End If
        End Set
    End Property

    <Column(Storage:="_BC_IID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property BC_IID As Integer
        Get
            Return Me._BC_IID
        End Get
        Set(ByVal value As Integer)
            If Me._BC_IID <> value Then
                Me.SendPropertyChanging()
                Me._BC_IID = value
                Me.SendPropertyChanged("BC_IID")
            End If
        End Set
    End Property

    <Column(Storage:="_BC_STRID", DbType:="VarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property BC_STRID As String
        Get
            Return Me._BC_STRID
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._BC_STRID, value) Then
                Me.SendPropertyChanging()
                Me._BC_STRID = value
                Me.SendPropertyChanged("BC_STRID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Every parser and the classification call Contains or Split on this value, so it must be set
    ''' before any of them is read.
    ''' </summary>
    <Column(Storage:="_BC_BARDATA", DbType:="VarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property BC_BARDATA As String
        Get
            Return Me._BC_BARDATA
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._BC_BARDATA, value) Then
                Me.SendPropertyChanging()
                Me._BC_BARDATA = value
                Me.SendPropertyChanged("BC_BARDATA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only the two *Nezpracovany properties filter on this flag; Druh ignores it.
    ''' </summary>
    <Column(Storage:="_ZPRACOVANO", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZPRACOVANO As Boolean
        Get
            Return Me._ZPRACOVANO
        End Get
        Set(ByVal value As Boolean)
            If Me._ZPRACOVANO <> value Then
                Me.SendPropertyChanging()
                Me._ZPRACOVANO = value
                Me.SendPropertyChanged("ZPRACOVANO")
            End If
        End Set
    End Property

    <Column(Storage:="_LAT", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>
    Public Property LAT As Double?
        Get
            Return Me._LAT
        End Get
        Set(ByVal value As Double?)
            If Not Me._LAT.Equals(value) Then
                Me.SendPropertyChanging()
                Me._LAT = value
                Me.SendPropertyChanged("LAT")
            End If
        End Set
    End Property

    <Column(Storage:="_LNG", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>
    Public Property LNG As Double?
        Get
            Return Me._LNG
        End Get
        Set(ByVal value As Double?)
            If Not Me._LNG.Equals(value) Then
                Me.SendPropertyChanging()
                Me._LNG = value
                Me.SendPropertyChanged("LNG")
            End If
        End Set
    End Property

    <Association(Name:="FK_CTECKADATA_CTECKA", Storage:="_CTECKACTECKA", ThisKey:="CTECKA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property CTECKACTECKA As CTECKA
        Get
            Return Me._CTECKACTECKA.Entity
        End Get
        Set(ByVal value As CTECKA)
            Dim previousValue As CTECKA = Me._CTECKACTECKA.Entity
            ' The update also runs when the value is equal but the reference was never loaded, so
            ' that assigning Nothing to an unloaded reference still marks it as assigned.
            If Not Object.Equals(previousValue, value) OrElse Not Me._CTECKACTECKA.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                ' Removes this row from the old reader's collection before attaching it to the new
                ' one, so the row is never listed under two readers.
                If previousValue IsNot Nothing Then
                    Me._CTECKACTECKA.Entity = Nothing
                    previousValue.CTECKADATAs.Remove(Me)
                End If
                Me._CTECKACTECKA.Entity = value
                If value IsNot Nothing Then
                    value.CTECKADATAs.Add(Me)
                    ' Writes the key straight into the field, skipping the CTECKA setter, which
                    ' would throw now that the reference holds a value; Nothing sets the key to 0.
                    Me._CTECKA = value.ID
                Else
                    Me._CTECKA = 0
                End If
                Me.SendPropertyChanged("CTECKACTECKA")
            End If
        End Set
    End Property

    <Association(Name:="FK_CTECKAZPRACOVANI_CTECKADATADO", Storage:="_CTECKAZPRACOVANIs", ThisKey:="ID", OtherKey:="CTECKADATADO", DeleteRule:="NO ACTION")>
    Public Property CTECKAZPRACOVANIs As EntitySet(Of CTECKAZPRACOVANI)
        Get
            Return Me._CTECKAZPRACOVANIs
        End Get
        Set(ByVal value As EntitySet(Of CTECKAZPRACOVANI))
            ' Assign fills the existing tracked set from the given one instead of replacing it, so
            ' the attach and detach callbacks still run.
            Me._CTECKAZPRACOVANIs.Assign(value)
        End Set
    End Property

    <Association(Name:="FK_CTECKAZPRACOVANI_CTECKADATAOD", Storage:="_CTECKAZPRACOVANI_CTECKADATAODs", ThisKey:="ID", OtherKey:="CTECKADATAOD", DeleteRule:="NO ACTION")>
    Public Property CTECKAZPRACOVANI_CTECKADATAODs As EntitySet(Of CTECKAZPRACOVANI)
        Get
            Return Me._CTECKAZPRACOVANI_CTECKADATAODs
        End Get
        Set(ByVal value As EntitySet(Of CTECKAZPRACOVANI))
            Me._CTECKAZPRACOVANI_CTECKADATAODs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Raised before every field change, so change tracking can record the original values first.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Runs when a record is added to CTECKAZPRACOVANIs and points its CTECKADATA reference at this
    ''' row; the detach callback below clears it.
    ''' </summary>
    Private Sub attach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.CTECKADATA = Me
    End Sub

    Private Sub detach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.CTECKADATA = Nothing
    End Sub

    ''' <summary>
    ''' Same as the callbacks above, for the second set: sets or clears the child's
    ''' CTECKADATAODCTECKADATA reference.
    ''' </summary>
    Private Sub attach_CTECKAZPRACOVANI_CTECKADATAODs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.CTECKADATAODCTECKADATA = Me
    End Sub

    Private Sub detach_CTECKAZPRACOVANI_CTECKADATAODs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.CTECKADATAODCTECKADATA = Nothing
    End Sub

End Class
