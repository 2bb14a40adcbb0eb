''' <summary>
''' Defines the info panels shown for a client or worker and records which of them the user has
''' switched on. Each panel derives from clsInfoPanel, which supplies its agenda, caption, display
''' format and a value computed from a data context and a subject ID. clsInfoPanelPolozka carries
''' one computed value, and InfoPanelParam carries the map from panels to layout items. This class
''' holds one shared instance per panel type and finds them by reflection. It matches each one
''' against a Boolean property of the user configuration singleton whose name equals the panel's
''' class name, so loading and saving depend on the same instances and that naming.
''' </summary>
Public Class clsInfoPanelMapping
    ''' <summary>
    ''' GetAllInfoPanels picks up every static non-public field of this class. A panel is registered
    ''' by adding a field here, and every such field must hold a clsInfoPanel.
    ''' </summary>
    Private Shared klientPohlavi As New InfoPanelKlientPohlavi
    Private Shared klientSvatek As New InfoPanelKlientSvatek
    Private Shared klientNarozeniny As New InfoPanelKlientNarozeniny
    Private Shared klientKontakty As New InfoPanelKlientKontakty

    Private Shared pracovnikPohlavi As New InfoPanelPracovnikPohlavi
    Private Shared pracovnikSvatek As New InfoPanelPracovnikSvatek
    Private Shared pracovnikNarozeniny As New InfoPanelPracovnikNarozeniny

    Private Shared smenyPlan As New InfoPanelSmenyPlan


    Public Function LoadConfigInfoPanels() As List(Of clsInfoPanel)
        Dim result As New List(Of clsInfoPanel)
        Try
            Dim konfUser = PELVALIX.clsKonfiguraceUser.GetSingleton()
            Dim typ As Type = konfUser.GetType()


            For Each panel In GetAllInfoPanels()
                ' The configuration property must be named exactly like the panel class, for
                ' example InfoPanelKlientSvatek. A missing property is reported only under the
                ' IDE, and the panel is skipped.
                Dim propertyByName = typ.GetProperty(panel.GetType().Name)
                If propertyByName Is Nothing Then
                    If modStart.IsIDE() Then
                        ChyboveHlaseni("V uživatelské konfiguraci není Property: '{0}'.", panel.GetType().Name)
                    End If
                    Continue For
                End If

                Dim vysledek = propertyByName.GetValue(konfUser)
                ' A panel is included only when its property holds Boolean True. Nothing or a
                ' non-Boolean value leaves it out.
                If Not vysledek Is Nothing AndAlso TypeOf (vysledek) Is Boolean Then
                    If CBool(vysledek) Then
                        result.Add(panel)
                    End If
                End If

            Next

        Catch ex As Exception
            ' Any exception ends the loop. Panels collected so far are still returned, and the
            ' message is shown only under the IDE.
            If modStart.IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try


        Return result
    End Function

    Public Sub SaveConfigInfoPanels(panelyNaUlozeni As List(Of clsInfoPanel))
        Try
            Dim konfUser = PELVALIX.clsKonfiguraceUser.GetSingleton()
            Dim typ As Type = konfUser.GetType()
            For Each panel In GetAllInfoPanels()
                Dim propertyByName = typ.GetProperty(panel.GetType().Name)
                If propertyByName Is Nothing Then
                    If modStart.IsIDE() Then
                        ChyboveHlaseni("V uživatelské konfiguraci není Property: '{0}'.", panel.GetType().Name)
                    End If
                    Continue For
                End If

                ' Contains uses the list's default equality, so the caller's list should hold the
                ' instances returned by GetAllInfoPanels or LoadConfigInfoPanels. Every panel not
                ' in the list is stored as False.
                Dim bValue = panelyNaUlozeni.Contains(panel)
                propertyByName.SetValue(konfUser, bValue)
            Next

            ' Saves once after all properties are set. An exception inside the loop skips the
            ' save.
            konfUser.Save()
        Catch ex As Exception
            If modStart.IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try


    End Sub
    Public Function GetAllInfoPanels() As List(Of clsInfoPanel)
        Dim result As New List(Of clsInfoPanel)
        Try
            ' Reads the shared fields, so every call returns the same instances. A field of
            ' another type makes CType throw, and the Catch then returns a shorter list.
            Dim poleFieldInfo = Me.GetType().GetFields(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            For Each field In poleFieldInfo
                result.Add(CType(field.GetValue(Me), clsInfoPanel))
            Next
        Catch ex As Exception
            If modStart.IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try

        Return result
    End Function
End Class

''' <summary>
''' Immutable result of one panel for one subject: the panel, the subject ID and the value from
''' VypoctiHodnotu.
''' </summary>
Public NotInheritable Class clsInfoPanelPolozka
    Private infoPanel As clsInfoPanel
    Private ID As Integer

    Private hodnota As Object = Nothing

    Public ReadOnly Property GetInfoPanel As clsInfoPanel
        Get
            Return infoPanel
        End Get
    End Property

    Public ReadOnly Property GetID As Integer
        Get
            Return ID
        End Get
    End Property

    Public ReadOnly Property GetHodnota As Object
        Get
            Return hodnota
        End Get
    End Property


    Public Sub New(infoPanel As clsInfoPanel, ID As Integer, hodnota As Object)
        Me.infoPanel = infoPanel
        Me.ID = ID
        Me.hodnota = hodnota
    End Sub
End Class

''' <summary>
''' Wraps the caller's panel-to-layout-item map. GetPolozky returns that same dictionary, not a
''' copy.
''' </summary>
Public Class InfoPanelParam
    Private panPolozky As List(Of clsInfoPanel)
    Private panPolozkyLayout As Dictionary(Of clsInfoPanel, DevExpress.XtraLayout.LayoutControlItem)

    Public ReadOnly Property GetPolozky As Dictionary(Of clsInfoPanel, DevExpress.XtraLayout.LayoutControlItem)
        Get
            Return panPolozkyLayout
        End Get
    End Property


    Public Sub New(panPolozkyLayout As Dictionary(Of clsInfoPanel, DevExpress.XtraLayout.LayoutControlItem))
        Me.panPolozkyLayout = panPolozkyLayout
    End Sub
End Class
Public MustInherit Class clsInfoPanel

    Public MustOverride Function GetAgenda() As TypAgendy
    Public MustOverride Function GetNazev() As String

    ''' <summary>
    ''' Vypočte hodnotu, která bude zobrazena na docku.
    ''' </summary>
    ''' <param name="DB">Aktuální dbContext.</param>
    ''' <param name="ID">ID aktuálního subjektu.</param>
    ''' <returns>Vypočtená hodnota.</returns>
    Public MustOverride Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object

    Protected Sub New()

    End Sub
    ''' <summary>
    ''' Returns Text unless overridden. InfoPanelKlientPohlavi returns Obrazek because its value is
    ''' a bitmap.
    ''' </summary>
    Public Overridable Function GetFormat() As EnumInfoPanelFormat
        Return EnumInfoPanelFormat.Text
    End Function

    ''' <summary>
    ''' Returns the caption, so any display that calls ToString on a panel shows GetNazev.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return GetNazev()
    End Function
End Class

#Region "Klient"

Public Class InfoPanelKlientPohlavi
    Inherits clsInfoPanel

    Private ReadOnly btmMuz As Drawing.Bitmap = My.Resources.muz32x32
    Private ReadOnly btmZena As Drawing.Bitmap = My.Resources.zena32x32

    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Klienti
    End Function

    Public Overrides Function GetNazev() As String
        Return "Pohlaví"
    End Function

    Public Overrides Function GetFormat() As EnumInfoPanelFormat
        Return EnumInfoPanelFormat.Obrazek
    End Function

    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        ' MUZ is nullable. Only True gives the male image; False, null or no matching client all
        ' give the female image.
        Dim muzZena = (From k In DB.KLIENTs Where k.ID = ID Select k.MUZ).FirstOrDefault
        If muzZena.HasValue AndAlso muzZena.Value Then
            Return btmMuz
        Else
            Return btmZena
        End If
    End Function
End Class

Public Class InfoPanelKlientSvatek
    Inherits clsInfoPanel
    ''' <summary>
    ''' Built by CreateJmeniny on the first VypoctiHodnotu call and reused by this instance
    ''' afterwards.
    ''' </summary>
    Private jmeniny As Lookup(Of String, Date)
    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Klienti
    End Function

    Public Overrides Function GetNazev() As String
        Return "Počet dnů do svátku"
    End Function

    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        If jmeniny Is Nothing Then
            jmeniny = CreateJmeniny()
        End If

        Dim jmenoZKontaktu = (From k In DB.KLIENTs Where k.ID = ID Select k.JMENO).FirstOrDefault
        If jmenoZKontaktu Is Nothing OrElse String.IsNullOrEmpty(jmenoZKontaktu) Then
            Return "-"
        End If
        ' The lookup is indexed by the lower-cased name. A name with no entry yields an empty
        ' sequence, which ends in the '-' result below.
        Dim enumJmeniny = jmeniny(jmenoZKontaktu.ToLower)

        Dim jmenoDny As List(Of Date) = enumJmeniny.ToList

        Dim jmenoDatum As New List(Of Date)
        For Each den In jmenoDny
            ' Each name day is moved into the current year, or into next year if it has already
            ' passed, so every candidate is today or later.
            Dim datum As New Date(Today.Year, den.Month, den.Day)
            If datum < Today Then
                jmenoDatum.Add(datum.AddYears(1))
            Else
                jmenoDatum.Add(datum)
            End If
        Next
        If jmenoDatum.Count = 0 Then
            Return "-"
        End If

        ' The nearest candidate gives the day count. A name day tomorrow gives 1, one yesterday
        ' gives 364 or 365, and today gives 'dnes'.
        Dim najblizsi = jmenoDatum.Min
        Dim diff = DateDiff(DateInterval.Day, Today, najblizsi)

        If diff = 0 Then
            Return "dnes"
        Else
            Return diff
        End If
    End Function
End Class

Public Class InfoPanelKlientNarozeniny
    Inherits clsInfoPanel
    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Klienti
    End Function

    Public Overrides Function GetNazev() As String
        Return "Počet dnů do narozenin"
    End Function

    ''' <summary>
    ''' Returns the days until the next birthday, 'dnes' on the day itself, and '-' when the client
    ''' has no birth date or no client matches.
    ''' </summary>
    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        Dim den = (From k In DB.KLIENTs Where k.ID = ID Select k.NAROZENDNE).FirstOrDefault
        If den.HasValue Then
            ' The day is clamped to the month length, so a 29 February birthday counts as the 28th
            ' in non-leap years. The date in the next year is clamped to that year's month length.
            Dim datum As New Date(Today.Year, den.Value.Month, Math.Min(den.Value.Day, Date.DaysInMonth(Today.Year, den.Value.Month)))
            Dim timeSpan As TimeSpan = datum - Today
            ' A birthday that has already passed this year is measured to next year's date
            ' instead, so one that passed yesterday gives 364 or 365 days.
            If timeSpan.Days < 0 Then
                timeSpan = New Date(Today.Year + 1, den.Value.Month, Math.Min(den.Value.Day, Date.DaysInMonth(Today.Year + 1, den.Value.Month))) - Today
            End If

            If timeSpan.Days = 0 Then
                Return "dnes"
            Else
                Return timeSpan.Days
            End If
        Else
            Return "-"
        End If
    End Function
End Class


#End Region
