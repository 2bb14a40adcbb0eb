' LINQ to SQL partial entity for a client's self-sufficiency test, typed "ADL" or "IADL", adding
' display and derived properties to the generated columns. PocetBodu mirrors the stored
' BODY_UZIVATEL, and each change of it recomputes HodnoceniText through a context function chosen
' by TYP. OKRSEK_NAZEV is copied from the district related to the record or to its client. The
' OnLoaded, OnCreated and Changed hooks keep these in step. OnValidate normalises the date and
' rejects a second test of the same client, day and type.
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq

''' <summary>
''' Test soběstačnosti
''' </summary>
<MetadataType(GetType(Metadata.TEST_KLIENT))>
Partial Public Class TEST_KLIENT
    Inherits BaseBusiness

    Public Property OKRSEK_NAZEV As String
        Get
            Return _okrsek_nazev
        End Get
        Set(value As String)
            ' The equality check stops a change notification from being raised when nothing
            ' changed.
            If value = _okrsek_nazev Then Exit Property

            _okrsek_nazev = value
            SendPropertyChanged("OKRSEK_NAZEV")
        End Set
    End Property
    Private _okrsek_nazev As String = ""

    Public ReadOnly Property TypTestu As String
        Get
            Select Case Me.TYP
                Case "ADL" : Return "Barthelův test základních všedních činností (ADL)"
                Case "IADL" : Return "Test instrumentálních všedních činností (IADL)"
                Case Else : Return ""
            End Select
        End Get
    End Property

    Public Property PocetBodu As Integer
    Get
        Return _pocetBodu
    End Get
    Set(value As Integer)
        ' _pocetBodu starts at 0, so a record loaded with 0 points returns here and HodnoceniText
        ' stays Nothing.
        If value = _pocetBodu Then Exit Property

        _pocetBodu = value
        SendPropertyChanged("PocetBodu")

        ' For a TYP other than ADL or IADL, HodnoceniText keeps its previous value.
        Select Case TYP
            Case "ADL"
                HodnoceniText = GetContext(False).FnStNezavislostiTextADL(value)
            Case "IADL"
                HodnoceniText = GetContext(False).FnStNezavislostiTextIADL(value)
        End Select
    End Set
    End Property
    Private _pocetBodu As Integer

    Public Property HodnoceniText As String
        Get
            Return _hodnoceniText
        End Get
        Set(value As String)
            If value = _hodnoceniText Then Exit Property

            _hodnoceniText = value
            SendPropertyChanged("HodnoceniText")
        End Set
    End Property
    Private _hodnoceniText As String

    Public Function KontrolaDatumOK() As Boolean
        ' Returns False when another record (different ID) has the same client, calendar day and
        ' TYP, e.g. a second ADL test for the same client on the same day.
        If (From t In GetContext(True).VwTEST_KLIENTs Where t.ID <> Me.ID AndAlso t.KLIENT = Me.KLIENT AndAlso t.DATUM = Me.DATUM.Date AndAlso t.TYP = Me.TYP).Count > 0 Then
            Return False
        End If
        Return True
    End Function

    Public Overrides Function ToString() As String
        Try
            ' The client's PRAJM is shown when the related client is loaded, otherwise the raw
            ' KLIENT key; any exception falls back to the type name.
            If Me.KLIENTKLIENT IsNot Nothing Then Return String.Format("Test soběstačnosti - Klient={0}, Datum={1:d}, Typ={2}, Bodů={3:N0}", Me.KLIENTKLIENT.PRAJM, Me.DATUM, Me.TYP, Me.PocetBodu)
            Return String.Format("Test soběstačnosti - Klient={0}, Datum={1:d}, Typ={2}, Bodů={3:N0}", Me.KLIENT, Me.DATUM, Me.TYP, Me.PocetBodu)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnLoaded()
        Me.PocetBodu = Me.BODY_UZIVATEL

        If Me.OKRSEKOKRSEK IsNot Nothing Then
            Me.OKRSEK_NAZEV = Me.OKRSEKOKRSEK.NAZEV
        End If
    End Sub

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If action <> ChangeAction.None And action <> ChangeAction.Delete Then
            ' With validuj False, the date is not truncated and no check runs.
            If validuj = False Then Exit Sub

            'Zajistění stav datum
            Me.DATUM = Me.DATUM.Date

            ValidujDleAnotaci()

            'Kontrola duplicit
            If (From t In GetContext(False).VwTEST_KLIENTs Where t.ID <> Me.ID AndAlso t.KLIENT = Me.KLIENT AndAlso t.DATUM = Me.DATUM.Date AndAlso t.TYP = Me.TYP).Count > 0 Then
                ' The error is bound to DATUM so it is shown at the date field.
                PridejValidacniChybu("Test soběstačnosti s tímto datem již existuje v databázi.", "DATUM")
            End If

            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        ' A new record starts as an ADL test for today, with 0 points.
        DATUM = Today.Date
        TEXT = ""
        TYP = "ADL"

        VYPLNI_TEST_UZIVATEL = True
        VYPLNI_BODY_UZIVATEL = False
        BODY_UZIVATEL = 0
    End Sub

    Private Sub OnKLIENTChanged()
        ' KLIENT 0 means no client is chosen, so the district is left as it is.
        If Me.KLIENT = 0 Then Exit Sub
        If Me.KLIENTKLIENT Is Nothing Then
            'Načtení dat z vazební tabulky - jelikož tak velká aplikace nemusí mít načtenu
            Dim k = mod9.FindKlient(KLIENT, GetContext(False))
            Me.OKRSEK_NAZEV = k.OKRSEKOKRSEK.NAZEV
            ' Only the key is set here: k comes from the shared context, and its district must not be
            ' tied to a record of another context.
            Me.OKRSEK = k.OKRSEK.Value
        Else
            'Naplní se, zde pokud je otevřena celá aplikace
            Me.OKRSEK_NAZEV = Me.KLIENTKLIENT.OKRSEKOKRSEK.NAZEV
            Me.OKRSEKOKRSEK = Me.KLIENTKLIENT.OKRSEKOKRSEK
        End If
    End Sub

    Private Sub OnBODY_UZIVATELChanged()
        ' Routes stored point changes through PocetBodu so that the evaluation text is recomputed.
        Me.PocetBodu = Me.BODY_UZIVATEL
    End Sub
End Class
