' Maps one row of dbo.UKONY for LINQ to SQL. Each row links a contract (ROZHODNUTI) to an action
' (UKON) and carries prices, a default count, a default worker and a visit frequency, plus child
' sets of CTECKAZPRACOVANI, PECE and PLANPRACE rows. Every column setter skips equal values and
' raises PropertyChanging before the write and PropertyChanged after it. The frequency lives in
' ZAKOLIK (mode), KOLIKRAT (count) and seven day flags; their change handlers recount KOLIKRAT in
' weekly mode and copy the text built by CetnostSlovyOld into the stored CETNOSTSLOVY column.
' Association setters write the integer key fields directly, and the key setters throw once their
' association is loaded or assigned.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports PELVALIX.mod9
Imports PELVALIX.Metadata


<System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.UKONY))> _
<Table(Name:="dbo.UKONY")> _
Public Class UKONY
    Inherits PELVALIX.BaseBusinessWithContext
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Day flags _1 to _7, appended by CetnostSlovyOld in the order PO to NE; a Nothing flag counts
    ''' as not ticked wherever it is tested.
    ''' </summary>
    Private __1 As Nullable(Of Boolean)
    Private __2 As Nullable(Of Boolean)
    Private __3 As Nullable(Of Boolean)
    Private __4 As Nullable(Of Boolean)
    Private __5 As Nullable(Of Boolean)
    Private __6 As Nullable(Of Boolean)
    Private __7 As Nullable(Of Boolean)
    Private _CAS As Nullable(Of Short)
    Private _CENA As Nullable(Of Decimal)
    Private _CENAOBEDA As Nullable(Of Decimal)
    Private _CENAPEC As Nullable(Of Decimal)
    Private _ID As Integer
    Private _JENSOUCTYZAMESIC As Nullable(Of Boolean)
    ''' <summary>
    ''' Count shown in the frequency text; in weekly mode (ZAKOLIK = -1) PrepocitejPocet overwrites
    ''' it with the number of ticked days.
    ''' </summary>
    Private _KOLIKRAT As Nullable(Of Short)
    Private _ROZHODNUTI As Integer
    Private _TAKEVESVATEK As Nullable(Of Boolean)
    Private _UKON As Integer
    ''' <summary>
    ''' Frequency mode read by CetnostSlovyOld: 0, 1, 7, 28 and -1 each produce their own text, and
    ''' any other value leaves the text as it was.
    ''' </summary>
    Private _ZAKOLIK As Nullable(Of Short)
    Private _DOTACE As Nullable(Of Decimal)
    Private _CETNOSTSLOVY As String
    Private _VYCHOZIPOCET As Nullable(Of Decimal)
    Private _VYCHOZI_PECOVATELKA As Nullable(Of Integer)
    ''' <summary>
    ''' Child collections; the attach and detach callbacks wired in the constructor keep each
    ''' child's UKONYUKONY back-reference pointing at this row.
    ''' </summary>
    Private _CTECKAZPRACOVANIs As EntitySet(Of CTECKAZPRACOVANI)
    Private _PECEs As EntitySet(Of PECE)
    Private _PLANPRACEs As EntitySet(Of PLANPRACE)
    ''' <summary>
    ''' Parent references, each paired with the integer key it keeps in step: VYCHOZI_PECOVATELKA,
    ''' ROZHODNUTI and UKON.
    ''' </summary>
    Private _PRACOVNIK As EntityRef(Of PRACOVNIK)
    Private _ROZHODNUTIROZHODNUTI As EntityRef(Of ROZHODNUTI)
    Private _UKONUKON As EntityRef(Of UKON)

    ''' <summary>
    ''' One shared args instance with an empty property name is reused for every PropertyChanging
    ''' raise, so no object is allocated per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' With both parents loaded, the text shows client name, contract start as a short date,
    ''' contract number, action name, default count and price in currency format for the current
    ''' culture; otherwise only the raw key numbers appear.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            ' Both operands of And are evaluated; any exception while reading the parents, for
            ' example a contract whose KLIENTKLIENT is Nothing, ends in the Catch, which returns
            ' just the type name.
            If Not Me.ROZHODNUTIROZHODNUTI Is Nothing And Not Me.UKONUKON Is Nothing Then
                Return $"Smlouva úkon - Klient={ROZHODNUTIROZHODNUTI.KLIENTKLIENT.PRAJM}, Datum={ROZHODNUTIROZHODNUTI.DZAHAJENI:d}, Číslo smlouvy={ROZHODNUTIROZHODNUTI.CISLO}, Úkon={UKONUKON.NAZEV}, Četnost={VYCHOZIPOCET}, Cena={Me.CENA:c}"
            Else
                Return $"Smlouva úkon - Smlouva={Me.ROZHODNUTI}, Úkon={Me.UKON}, Četnost={VYCHOZIPOCET}, Cena={Me.CENA:c}"
            End If
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

  ''' <summary>
  ''' Returns an empty string rather than Nothing for key 0 or an unloaded action, so NazevUkonu70
  ''' can read its Length in those cases.
  ''' </summary>
  Public ReadOnly Property NazevUkonu() As String
    Get
      If Me.UKON = 0 Then
        Return String.Empty
      ElseIf Me.UKONUKON Is Nothing Then
        Return String.Empty
      Else
        Return Me.UKONUKON.NAZEV
      End If
    End Get
  End Property

  ''' <summary>
  ''' Names shorter than 70 characters pass through unchanged; otherwise the first 70 are kept and
  ''' "..." appended, so a name of exactly 70 characters comes back as 73.
  ''' </summary>
  Public ReadOnly Property NazevUkonu70() As String
    Get
      If Me.NazevUkonu.Length < 70 Then
        Return Me.NazevUkonu
      Else
        Return Microsoft.VisualBasic.Left(Me.NazevUkonu, 70) & "..."
      End If
    End Get
  End Property

  Public ReadOnly Property NazevKlienta() As String
    Get
      ' The text is empty when no contract is set or the related contract is not available;
      ' otherwise the client name is read through the related contract.
      If Me.ROZHODNUTI = 0 Then
        Return String.Empty
      ElseIf Me.ROZHODNUTIROZHODNUTI Is Nothing Then
        Return String.Empty
      Else
        Return Me.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.PRAJM
      End If
    End Get
  End Property

  ''' <summary>
  ''' Backing field for CetnostSlovyOld. It keeps the last text built, which is what the property
  ''' returns when ZAKOLIK matches no branch, including Nothing, since comparing Nothing never gives
  ''' True.
  ''' </summary>
  Dim _cetnostSlovyOld As String
  Public ReadOnly Property CetnostSlovyOld() As String
    Get
      ' Modes 0, 1 and 7 ignore KOLIKRAT; mode 28 reads it as times per month, and mode -1 as
      ' times per week.
      If Me.ZAKOLIK = 0 Then
        _cetnostSlovyOld = "podle potřeby"
      ElseIf Me.ZAKOLIK = 28 Then
        _cetnostSlovyOld = Me.KOLIKRAT & " x měsíčně"
      ElseIf Me.ZAKOLIK = 1 Then
        _cetnostSlovyOld = "denně"
      ElseIf Me.ZAKOLIK = 7 Then
        _cetnostSlovyOld = "ve všední dny"
      ElseIf Me.ZAKOLIK = -1 Then
        ' This is True when no day is ticked; a Nothing flag counts as not ticked. Any True flag
        ' sends it to the Else branch.
        If Not (Me._1.GetValueOrDefault() Or Me._2.GetValueOrDefault() Or Me._3.GetValueOrDefault() Or Me._4.GetValueOrDefault() Or Me._5.GetValueOrDefault() Or Me._6.GetValueOrDefault() Or Me._7.GetValueOrDefault()) Then
          _cetnostSlovyOld = "týdně"
        Else
          ' Example: KOLIKRAT = 2 with _1 and _3 True builds "2 x týdně (PO,ST,"; the next two
          ' steps cut the trailing comma and close the bracket, giving "2 x týdně (PO,ST)".
          _cetnostSlovyOld = Me.KOLIKRAT & " x týdně ("
          If Me._1 Then _cetnostSlovyOld &= "PO,"
          If Me._2 Then _cetnostSlovyOld &= "ÚT,"
          If Me._3 Then _cetnostSlovyOld &= "ST,"
          If Me._4 Then _cetnostSlovyOld &= "ČT,"
          If Me._5 Then _cetnostSlovyOld &= "PÁ,"
          If Me._6 Then _cetnostSlovyOld &= "SO,"
          If Me._7 Then _cetnostSlovyOld &= "NE,"
          ' At least one flag is True in this branch, so there is always a trailing comma to
          ' remove.
          _cetnostSlovyOld = _cetnostSlovyOld.Substring(0, _cetnostSlovyOld.Length - 1)
          _cetnostSlovyOld &= ")"
        End If
      End If
      Return _cetnostSlovyOld
    End Get
  End Property
  ''' <summary>
  ''' Counts the True day flags and writes the count to KOLIKRAT; that assignment raises
  ''' OnKOLIKRATChanged, which already refreshes CETNOSTSLOVY. Ticking only _2 and _5 gives KOLIKRAT
  ''' = 2.
  ''' </summary>
  Private Sub PrepocitejPocet()
    ' Callers test the mode too; the repeated check keeps the count from being overwritten in any
    ' other mode.
    If Me.ZAKOLIK = -1 Then
      Dim poc As Integer = 0
      If Me._1 Then poc += 1
      If Me._2 Then poc += 1
      If Me._3 Then poc += 1
      If Me._4 Then poc += 1
      If Me._5 Then poc += 1
      If Me._6 Then poc += 1
      If Me._7 Then poc += 1
      Me.KOLIKRAT = poc
    End If
  End Sub
  ''' <summary>
  ''' Only inserts and updates are normalised and checked; None and Delete pass straight through,
  ''' and nothing happens while validuj is False.
  ''' </summary>
  Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
    If Not ((action = ChangeAction.None) Or (action = ChangeAction.Delete)) Then
      If validuj Then
        ' Comparing Nothing with 0 gives Nothing, which If treats as False, so the next line is
        ' needed to turn an empty value into 1 as well.
        If Me.VYCHOZIPOCET = 0 Then Me.VYCHOZIPOCET = 1
        If Me.VYCHOZIPOCET Is Nothing Then Me.VYCHOZIPOCET = 1
        ' ValidujDleAnotaci runs after the default is filled in and before VyhodChyby.
        ValidujDleAnotaci()
        VyhodChyby()
      End If
    End If
  End Sub
  ''' <summary>
  ''' Runs at the end of the constructor. Defaults apply only when KOLIKRAT, ZAKOLIK and
  ''' JENSOUCTYZAMESIC are all Nothing. They go through the setters, so KOLIKRAT's handler first
  ''' finds no mode and leaves the text Nothing; setting ZAKOLIK to 0 then writes "podle potřeby"
  ''' into CETNOSTSLOVY.
  ''' </summary>
  Private Sub OnCreated()
    Me.VYCHOZIPOCET = 1
    If Me.KOLIKRAT Is Nothing And Me.ZAKOLIK Is Nothing And Me.JENSOUCTYZAMESIC Is Nothing Then
      Me.KOLIKRAT = 0
      Me.ZAKOLIK = 0
      Me.JENSOUCTYZAMESIC = True
      Me._1 = False
      Me._2 = False
      Me._3 = False
      Me._4 = False
      Me._5 = False
      Me._6 = False
      Me._7 = False
      Me.TAKEVESVATEK = False
    End If
  End Sub
  ''' <summary>
  ''' Each day-flag handler first recounts KOLIKRAT in weekly mode so the text built next uses the
  ''' new count; the same three steps repeat for _2 to _7.
  ''' </summary>
  Private Sub On_1Changed()
    If Me.ZAKOLIK = -1 Then PrepocitejPocet()
    ' CetnostSlovyOld is read-only, so listeners learn of its new value only through this explicit
    ' notification.
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub
  Private Sub On_2Changed()
    If Me.ZAKOLIK = -1 Then PrepocitejPocet()
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub
  Private Sub On_3Changed()
    If Me.ZAKOLIK = -1 Then PrepocitejPocet()
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub
  Private Sub On_4Changed()
    If Me.ZAKOLIK = -1 Then PrepocitejPocet()
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub
  Private Sub On_5Changed()
    If Me.ZAKOLIK = -1 Then PrepocitejPocet()
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub
  Private Sub On_6Changed()
    If Me.ZAKOLIK = -1 Then PrepocitejPocet()
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub
  Private Sub On_7Changed()
    If Me.ZAKOLIK = -1 Then PrepocitejPocet()
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub
  ''' <summary>
  ''' No recount here; in weekly mode KOLIKRAT is normally written by PrepocitejPocet, and that
  ''' write lands in this handler too.
  ''' </summary>
  Private Sub OnKOLIKRATChanged()
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub
  ''' <summary>
  ''' Runs only from the UKON key setter. Assigning UKONUKON writes _UKON directly and bypasses this
  ''' handler, so VYCHOZIPOCET is then left unchanged.
  ''' </summary>
  Private Sub OnUKONChanged()
    SendPropertyChanged("NazevUkonu")
    Dim nalezenyUkon = FindUkon(Me.UKON, MyContext) 'bylo by lepší použít data z navazující tabulky, ale kvůli připojení nově vkládaného Úkonu musí být přes funkci FindUkon
    If nalezenyUkon IsNot Nothing Then  'nenajde nově přidaný úkon, je nutné ponechat možnost manuální opravy
      ' The found action's default count is copied; an action without one gives 1.
      If nalezenyUkon.VYCHOZIPOCET.HasValue Then
        Me.VYCHOZIPOCET = nalezenyUkon.VYCHOZIPOCET
      Else
        Me.VYCHOZIPOCET = 1
      End If
    End If
    ' Raised even when the value did not change, so bound views re-read it after every action
    ' change.
    SendPropertyChanged("VYCHOZIPOCET")
  End Sub
  ''' <summary>
  ''' Switching ZAKOLIK to -1 recounts KOLIKRAT from the day flags.
  ''' </summary>
  Private Sub OnZAKOLIKChanged()
    ' Switching to any mode other than -1 keeps KOLIKRAT as it was; only the text is rebuilt.
    If Me.ZAKOLIK = -1 Then PrepocitejPocet()
    SendPropertyChanged("CetnostSlovyOld")
    Me.CETNOSTSLOVY = Me.CetnostSlovyOld
  End Sub

    ''' <summary>
    ''' Child sets get their attach and detach callbacks here, and the three parent references start
    ''' as empty EntityRef values; OnCreated runs last so its setter calls act on a fully built
    ''' object.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._CTECKAZPRACOVANIs = New EntitySet(Of CTECKAZPRACOVANI)(AddressOf Me.attach_CTECKAZPRACOVANIs, AddressOf Me.detach_CTECKAZPRACOVANIs)
        Me._PECEs = New EntitySet(Of PECE)(AddressOf Me.attach_PECEs, AddressOf Me.detach_PECEs)
        Me._PLANPRACEs = New EntitySet(Of PLANPRACE)(AddressOf Me.attach_PLANPRACEs, AddressOf Me.detach_PLANPRACEs)
        Me._PRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
        Me._ROZHODNUTIROZHODNUTI = CType(Nothing, EntityRef(Of ROZHODNUTI))
        Me._UKONUKON = CType(Nothing, EntityRef(Of UKON))
        OnCreated()
    End Sub

    <Column(Name:="1", Storage:="__1", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property _1() As Nullable(Of Boolean)
        Get
            Return Me.__1
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Nullable Equals treats two Nothing values as equal but Nothing and False as
            ' different, so going from Nothing to False still raises the events and runs the
            ' handler.
            If Not Me.__1.Equals(value) Then
                Me.SendPropertyChanging()
                Me.__1 = value
                Me.SendPropertyChanged("_1")
                ' The handler runs after PropertyChanged for _1, so listeners see the flag change
                ' before KOLIKRAT and CETNOSTSLOVY follow.
                Me.On_1Changed()
            End If
        End Set
    End Property

    <Column(Name:="2", Storage:="__2", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property _2() As Nullable(Of Boolean)
        Get
            Return Me.__2
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not Me.__2.Equals(value) Then
                Me.SendPropertyChanging()
                Me.__2 = value
                Me.SendPropertyChanged("_2")
                Me.On_2Changed()
            End If
        End Set
    End Property

    <Column(Name:="3", Storage:="__3", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property _3() As Nullable(Of Boolean)
        Get
            Return Me.__3
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not Me.__3.Equals(value) Then
                Me.SendPropertyChanging()
                Me.__3 = value
                Me.SendPropertyChanged("_3")
                Me.On_3Changed()
            End If
        End Set
    End Property

    <Column(Name:="4", Storage:="__4", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property _4() As Nullable(Of Boolean)
        Get
            Return Me.__4
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not Me.__4.Equals(value) Then
                Me.SendPropertyChanging()
                Me.__4 = value
                Me.SendPropertyChanged("_4")
                Me.On_4Changed()
            End If
        End Set
    End Property

    <Column(Name:="5", Storage:="__5", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property _5() As Nullable(Of Boolean)
        Get
            Return Me.__5
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not Me.__5.Equals(value) Then
                Me.SendPropertyChanging()
                Me.__5 = value
                Me.SendPropertyChanged("_5")
                Me.On_5Changed()
            End If
        End Set
    End Property

    <Column(Name:="6", Storage:="__6", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property _6() As Nullable(Of Boolean)
        Get
            Return Me.__6
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not Me.__6.Equals(value) Then
                Me.SendPropertyChanging()
                Me.__6 = value
                Me.SendPropertyChanged("_6")
                Me.On_6Changed()
            End If
        End Set
    End Property

    <Column(Name:="7", Storage:="__7", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property _7() As Nullable(Of Boolean)
        Get
            Return Me.__7
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not Me.__7.Equals(value) Then
                Me.SendPropertyChanging()
                Me.__7 = value
                Me.SendPropertyChanged("_7")
                Me.On_7Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_CAS", DbType:="SmallInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CAS() As Nullable(Of Short)
        Get
            Return Me._CAS
        End Get
        Set(ByVal value As Nullable(Of Short))
            If Not Me._CAS.Equals(value) Then
                Me.SendPropertyChanging()
                Me._CAS = value
                Me.SendPropertyChanged("CAS")
            End If
        End Set
    End Property

    <Column(Storage:="_CENA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CENA() As Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._CENA.Equals(value) Then
                Me.SendPropertyChanging()
                Me._CENA = value
                Me.SendPropertyChanged("CENA")
            End If
        End Set
    End Property

    <Column(Storage:="_CENAOBEDA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CENAOBEDA() As Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._CENAOBEDA.Equals(value) Then
                Me.SendPropertyChanging()
                Me._CENAOBEDA = value
                Me.SendPropertyChanged("CENAOBEDA")
            End If
        End Set
    End Property

    <Column(Storage:="_CENAPEC", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CENAPEC() As Nullable(Of Decimal)
        Get
            Return Me._CENAPEC
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._CENAPEC.Equals(value) Then
                Me.SendPropertyChanging()
                Me._CENAPEC = value
                Me.SendPropertyChanged("CENAPEC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Identity value generated by the database; it stays 0 until the row is inserted and AutoSync
    ''' copies the new value back.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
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

    <Column(Storage:="_JENSOUCTYZAMESIC", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property JENSOUCTYZAMESIC() As Nullable(Of Boolean)
        Get
            Return Me._JENSOUCTYZAMESIC
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not Me._JENSOUCTYZAMESIC.Equals(value) Then
                Me.SendPropertyChanging()
                Me._JENSOUCTYZAMESIC = value
                Me.SendPropertyChanged("JENSOUCTYZAMESIC")
            End If
        End Set
    End Property

    <Column(Storage:="_KOLIKRAT", DbType:="SmallInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property KOLIKRAT() As Nullable(Of Short)
        Get
            Return Me._KOLIKRAT
        End Get
        Set(ByVal value As Nullable(Of Short))
            If Not Me._KOLIKRAT.Equals(value) Then
                Me.SendPropertyChanging()
                Me._KOLIKRAT = value
                Me.SendPropertyChanged("KOLIKRAT")
                Me.OnKOLIKRATChanged()
            End If
        End Set
    End Property

    <Column(Storage:="_ROZHODNUTI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ROZHODNUTI() As Integer
        Get
            Return Me._ROZHODNUTI
        End Get
        Set(ByVal value As Integer)
            If Me._ROZHODNUTI <> value Then
                ' Once the contract reference is loaded or assigned, the key can change only
                ' through ROZHODNUTIROZHODNUTI, which writes _ROZHODNUTI itself; this setter
                ' throws instead.
                If Me._ROZHODNUTIROZHODNUTI.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ROZHODNUTI = value
                Me.SendPropertyChanged("ROZHODNUTI")
            End If
        End Set
    End Property

    <Column(Storage:="_TAKEVESVATEK", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TAKEVESVATEK() As Nullable(Of Boolean)
        Get
            Return Me._TAKEVESVATEK
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not Me._TAKEVESVATEK.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TAKEVESVATEK = value
                Me.SendPropertyChanged("TAKEVESVATEK")
            End If
        End Set
    End Property

    <Column(Storage:="_UKON", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property UKON() As Integer
        Get
            Return Me._UKON
        End Get
        Set(ByVal value As Integer)
            If Me._UKON <> value Then
                ' Same rule as for ROZHODNUTI; when this setter does write, it also runs
                ' OnUKONChanged.
                If Me._UKONUKON.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._UKON = value
                Me.SendPropertyChanged("UKON")
                Me.OnUKONChanged()
            End If
        End Set
    End Property

    <Column(Storage:="_ZAKOLIK", DbType:="SmallInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ZAKOLIK() As Nullable(Of Short)
        Get
            Return Me._ZAKOLIK
        End Get
        Set(ByVal value As Nullable(Of Short))
            If Not Me._ZAKOLIK.Equals(value) Then
                Me.SendPropertyChanging()
                Me._ZAKOLIK = value
                Me.SendPropertyChanged("ZAKOLIK")
                Me.OnZAKOLIKChanged()
            End If
        End Set
    End Property

    <Column(Storage:="_DOTACE", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DOTACE() As Nullable(Of Decimal)
        Get
            Return Me._DOTACE
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._DOTACE.Equals(value) Then
                Me.SendPropertyChanging()
                Me._DOTACE = value
                Me.SendPropertyChanged("DOTACE")
            End If
        End Set
    End Property

    <Column(Storage:="_CETNOSTSLOVY", DbType:="VarChar(255) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property CETNOSTSLOVY() As String
        Get
            Return Me._CETNOSTSLOVY
        End Get
        Set(ByVal value As String)
            ' Two Nothing strings or two equal texts compare equal here, so rebuilding the same
            ' frequency text raises no events.
            If Not String.Equals(Me._CETNOSTSLOVY, value) Then
                Me.SendPropertyChanging()
                Me._CETNOSTSLOVY = value
                Me.SendPropertyChanged("CETNOSTSLOVY")
            End If
        End Set
    End Property

    <Column(Storage:="_VYCHOZIPOCET", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VYCHOZIPOCET() As Nullable(Of Decimal)
        Get
            Return Me._VYCHOZIPOCET
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._VYCHOZIPOCET.Equals(value) Then
                Me.SendPropertyChanging()
                Me._VYCHOZIPOCET = value
                Me.SendPropertyChanged("VYCHOZIPOCET")
            End If
        End Set
    End Property

    <Column(Storage:="_VYCHOZI_PECOVATELKA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VYCHOZI_PECOVATELKA() As Nullable(Of Integer)
        Get
            Return Me._VYCHOZI_PECOVATELKA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._VYCHOZI_PECOVATELKA.Equals(value) Then
                ' Same rule as the other keys: once PRACOVNIK is loaded or assigned, change the
                ' worker through that property.
                If Me._PRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._VYCHOZI_PECOVATELKA = value
                Me.SendPropertyChanged("VYCHOZI_PECOVATELKA")
            End If
        End Set
    End Property

    <Association(Name:="FK_CTECKAZPRACOVANI_UKONY", Storage:="_CTECKAZPRACOVANIs", ThisKey:="ID", OtherKey:="UKONY", DeleteRule:="NO ACTION")> _
    Public Property CTECKAZPRACOVANIs() As EntitySet(Of CTECKAZPRACOVANI)
        Get
            Return Me._CTECKAZPRACOVANIs
        End Get
        Set(ByVal value As EntitySet(Of CTECKAZPRACOVANI))
            ' Assign replaces the set's contents, and the detach and attach callbacks run for the
            ' removed and added children.
            Me._CTECKAZPRACOVANIs.Assign(value)
        End Set
    End Property

    <Association(Name:="FK_PECE_UKONY", Storage:="_PECEs", ThisKey:="ID", OtherKey:="UKONY", DeleteRule:="NO ACTION")> _
    Public Property PECEs() As EntitySet(Of PECE)
        Get
            Return Me._PECEs
        End Get
        Set(ByVal value As EntitySet(Of PECE))
            Me._PECEs.Assign(value)
        End Set
    End Property

    <Association(Name:="FK_PLANPRACE_UKONY", Storage:="_PLANPRACEs", ThisKey:="ID", OtherKey:="UKONY", DeleteRule:="NO ACTION")> _
    Public Property PLANPRACEs() As EntitySet(Of PLANPRACE)
        Get
            Return Me._PLANPRACEs
        End Get
        Set(ByVal value As EntitySet(Of PLANPRACE))
            Me._PLANPRACEs.Assign(value)
        End Set
    End Property

    <Association(Name:="FK_UKONY_PECOVATELKA", Storage:="_PRACOVNIK", ThisKey:="VYCHOZI_PECOVATELKA", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property PRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIK.Entity
        End Get
        Set(ByVal value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PRACOVNIK.Entity
            ' The body runs when the entity changes, or when the reference was never loaded or
            ' assigned; in the second case even assigning Nothing marks it as assigned.
            If Not Object.Equals(previousValue, value) OrElse Not Me._PRACOVNIK.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    ' The reference is cleared before Remove, so if the parent's collection sets
                    ' this property to Nothing during Remove, the values compare equal and that
                    ' nested set does nothing.
                    Me._PRACOVNIK.Entity = Nothing
                    previousValue.UKONies.Remove(Me)
                End If
                Me._PRACOVNIK.Entity = value
                If value IsNot Nothing Then
                    value.UKONies.Add(Me)
                    ' The key field is written directly, skipping the VYCHOZI_PECOVATELKA setter,
                    ' its already-has-value check and a separate key notification.
                    Me._VYCHOZI_PECOVATELKA = New Nullable(Of Integer)(value.ID)
                Else
                    Me._VYCHOZI_PECOVATELKA = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <Association(Name:="FK_UKONY_ROZHODNUTI", Storage:="_ROZHODNUTIROZHODNUTI", ThisKey:="ROZHODNUTI", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property ROZHODNUTIROZHODNUTI() As ROZHODNUTI
        Get
            Return Me._ROZHODNUTIROZHODNUTI.Entity
        End Get
        Set(ByVal value As ROZHODNUTI)
            Dim previousValue As ROZHODNUTI = Me._ROZHODNUTIROZHODNUTI.Entity
            If Not Object.Equals(previousValue, value) OrElse Not Me._ROZHODNUTIROZHODNUTI.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._ROZHODNUTIROZHODNUTI.Entity = Nothing
                    previousValue.UKONies.Remove(Me)
                End If
                Me._ROZHODNUTIROZHODNUTI.Entity = value
                If value IsNot Nothing Then
                    value.UKONies.Add(Me)
                    Me._ROZHODNUTI = value.ID
                Else
                    ' Without a contract the key falls back to 0, the value NazevKlienta treats as
                    ' no contract.
                    Me._ROZHODNUTI = 0
                End If
                Me.SendPropertyChanged("ROZHODNUTIROZHODNUTI")
            End If
        End Set
    End Property

    <Association(Name:="FK_UKONY_UKON", Storage:="_UKONUKON", ThisKey:="UKON", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property UKONUKON() As UKON
        Get
            Return Me._UKONUKON.Entity
        End Get
        Set(ByVal value As UKON)
            Dim previousValue As UKON = Me._UKONUKON.Entity
            If Not Object.Equals(previousValue, value) OrElse Not Me._UKONUKON.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._UKONUKON.Entity = Nothing
                    previousValue.UKONies.Remove(Me)
                End If
                Me._UKONUKON.Entity = value
                If value IsNot Nothing Then
                    value.UKONies.Add(Me)
                    Me._UKON = value.ID
                Else
                    ' As with the contract, 0 stands for no action, and NazevUkonu returns an
                    ' empty string for it; OnUKONChanged does not run on this path.
                    Me._UKON = 0
                End If
                Me.SendPropertyChanged("UKONUKON")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing field VB creates for the event; it is Nothing when
        ' no handler is attached, and the raise is then skipped.
        If Me.PropertyChangingEvent IsNot Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If Me.PropertyChangedEvent IsNot Nothing Then
            ' Unlike the shared changing args, a new args object carrying the property name is
            ' built for each raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Each attach and detach callback raises PropertyChanging on this parent first, then sets or
    ''' clears the child's UKONYUKONY back-reference.
    ''' </summary>
    Private Sub attach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.UKONYUKONY = Me
    End Sub

    Private Sub detach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.UKONYUKONY = Nothing
    End Sub

    Private Sub attach_PECEs(ByVal entity As PECE)
        Me.SendPropertyChanging()
        entity.UKONYUKONY = Me
    End Sub

    Private Sub detach_PECEs(ByVal entity As PECE)
        Me.SendPropertyChanging()
        entity.UKONYUKONY = Nothing
    End Sub

    Private Sub attach_PLANPRACEs(ByVal entity As PLANPRACE)
        Me.SendPropertyChanging()
        entity.UKONYUKONY = Me
    End Sub

    Private Sub detach_PLANPRACEs(ByVal entity As PLANPRACE)
        Me.SendPropertyChanging()
        entity.UKONYUKONY = Nothing
    End Sub
End Class
