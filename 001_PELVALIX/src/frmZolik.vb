' Resolves one unprocessed reader record (Zolik) by either marking it processed or assigning it a
' client and an act, which are encoded into its BC_BARDATA. Setting Zolik also captures up to two
' neighbouring unprocessed records on each side, and Load binds them for display next to it. The
' radio buttons switch between ignoring and assigning, and Rezim decides whether the client comes
' from the record itself or from a list. Both save buttons run DoWork, which saves through the
' context created in Load and then calls Reset on the record and its neighbours, so Rezim and
' Zolik must be set before the form loads.
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraScheduler
Imports System.Linq
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports System.Data.Linq

Public Class frmZolik

    ''' <summary>
    ''' Both the radio-button handler and DoWork branch on this value: Klientsky takes the client
    ''' from Zolik.myKlientID, while Univerzalni makes the user pick one in cmbKlient.
    ''' </summary>
    Public Enum ZolikRezimEnum
        Klientsky = 0
        Univerzalni = 1
    End Enum

    Public Property Rezim As frmZolik.ZolikRezimEnum

    Dim myCache As clsCteckaCache = clsCteckaCache.GetSingleton



    Private _klientskyZolik As CTECKADATA
    ''' <summary>
    ''' The setter reads neighbours from value without a null check, so only a non-null record may
    ''' be assigned.
    ''' </summary>
    Public Property Zolik As CTECKADATA
        Get
            Return _klientskyZolik
        End Get
        Set(value As CTECKADATA)
            _klientskyZolik = value
            ' Neighbours are followed two steps each way; the second one stays Nothing whenever
            ' the first is Nothing.
            Me.Predchazejici1 = value.PredchazejiciNezpracovany
            If Me.Predchazejici1 Is Nothing Then
                Me.Predchazejici2 = Nothing
            Else
                Me.Predchazejici2 = Me.Predchazejici1.PredchazejiciNezpracovany
            End If

            Me.Nasledujici1 = value.NasledujiciNezpracovany
            If Me.Nasledujici1 Is Nothing Then
                Me.Nasledujici2 = Nothing
            Else
                Me.Nasledujici2 = Me.Nasledujici1.NasledujiciNezpracovany
            End If

        End Set
    End Property

    Private Property Predchazejici1() As CTECKADATA
    Private Property Predchazejici2() As CTECKADATA
    Private Property Nasledujici1() As CTECKADATA
    Private Property Nasledujici2() As CTECKADATA

    ''' <summary>
    ''' This context is created in Load and shared by every act query and by each save, so those
    ''' handlers depend on Load having run first.
    ''' </summary>
    Dim myContext As DDataContext = Nothing


    Private Sub frmKlientskyZolik_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        myContext = GetContext(False)


        bsTento.DataSource = Zolik

        If Not Me.Zolik Is Nothing Then
            ' The Short month and year of the record's own timestamp are passed on.
            NastavPlatnaRozhodnuti(CShort(Me.Zolik.BC_TIMESTAMP.Month), CShort(Me.Zolik.BC_TIMESTAMP.Year))
        End If


        ' A binding source is left without a data source when that neighbour does not exist.
        If Not Me.Predchazejici1 Is Nothing Then
            bsPredchazejici1.DataSource = Me.Predchazejici1
        End If
        If Not Me.Predchazejici2 Is Nothing Then
            bsPredchazejici2.DataSource = Me.Predchazejici2
        End If

        If Not Me.Nasledujici1 Is Nothing Then
            bsNasledujici1.DataSource = Me.Nasledujici1
        End If
        If Not Me.Nasledujici2 Is Nothing Then
            bsNasledujici2.DataSource = Me.Nasledujici2
        End If

    End Sub



    ''' <summary>
    ''' This one handler serves both radio buttons and also fires on uncheck, so it reads their
    ''' Checked state instead of using sender.
    ''' </summary>
    Private Sub optIgnorovat_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optIgnorovat.CheckedChanged, optPriradit.CheckedChanged
        If Me.optIgnorovat.Checked Then
            Me.cmbKlient.Visible = False
            Me.cmbUkon.Visible = False
        ElseIf Me.optPriradit.Checked Then
            Select Case Me.Rezim

                Case ZolikRezimEnum.Klientsky
                    Me.cmbUkon.Visible = True

                    ' Acts are reached through decisions marked PLATNE for the record's client;
                    ' Distinct keeps an act that appears under several such decisions only once.
                    Dim UkonList = (From u In myContext.UKONies
                             Let rozhodnuti = u.ROZHODNUTIROZHODNUTI
                             Where rozhodnuti.PLATNE = True AndAlso
                                 rozhodnuti.KLIENT = Zolik.myKlientID
                             Select u.UKONUKON).Distinct.ToList

                    PripojCombo(Me.cmbUkon, UkonList, "value", "NAZEV", New System.Object, "")


                Case ZolikRezimEnum.Univerzalni
                    Me.cmbKlient.Visible = True
                    Me.cmbUkon.Visible = True

                    Dim KlientList = (myCache.KlientiCache2 _
                                      .OrderBy(Function(k) k.PRAJM) _
                                      .Select(Function(k) k) _
                                      .ToList)


                    ' In this mode cmbUkon is only filled after a client is picked, through
                    ' cmbKlient_SelectedValueChanged.
                    PripojCombo(Me.cmbKlient, KlientList, "value", "PRAJM", New System.Object, "")

            End Select

        End If
    End Sub

    Private Sub cmbKlient_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbKlient.SelectedValueChanged
        If Not Me.cmbKlient.SelectedItem Is Nothing Then
            Dim K As SpSeznamKlientuCteckyResult = Me.cmbKlient.SelectedItem
            Dim UkonList = (From u In myContext.UKONies
                         Let rozhodnuti = u.ROZHODNUTIROZHODNUTI
                         Where rozhodnuti.PLATNE = True AndAlso
                             rozhodnuti.KLIENT = K.ID
                         Select u.UKONUKON).Distinct.ToList

            PripojCombo(Me.cmbUkon, UkonList, "value", "NAZEV", New System.Object, "")

            ' Preselecting the first act lets DoWork proceed without another click.
            If Me.cmbUkon.Items.Count > 0 Then
                Me.cmbUkon.SelectedItem = Me.cmbUkon.Items.Item(0)
            End If


        End If
    End Sub

    Private Sub btnSaveAndNext_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveAndNext.Click
        DoWork()

    End Sub


    Private Sub btnSaveAndClose_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveAndClose.Click
        DoWork()
    End Sub

    ''' <summary>
    ''' When a required choice is missing, DialogResult is set to None and the method returns before
    ''' saving, so the form stays open.
    ''' </summary>
    Public Sub DoWork()
        Dim zObjednavka As UKON
        Dim zKlient As SpSeznamKlientuCteckyResult

        If Me.optIgnorovat.Checked Then
            Me.Zolik.ZPRACOVANO = True
            SaveToDB(myContext, True, False)
            ResetAll()
        ElseIf Me.optPriradit.Checked Then
            Select Case Me.Rezim

                Case ZolikRezimEnum.Klientsky
                    zObjednavka = Me.cmbUkon.SelectedItem
                    If zObjednavka Is Nothing Then Me.DialogResult = DialogResult.None : Exit Sub
                    ' For example, with GlobaldbName D, client 12 and act 7, the stored value is
                    ' D|K12|U7.
                    Me.Zolik.BC_BARDATA = String.Format("{0}|K{1}|U{2}", GlobaldbName, Me.Zolik.myKlientID, zObjednavka.ID)
                    SaveToDB(myContext, True, False)
                    ResetAll()

                Case ZolikRezimEnum.Univerzalni
                    zObjednavka = Me.cmbUkon.SelectedItem
                    zKlient = Me.cmbKlient.SelectedItem
                    If zKlient Is Nothing OrElse zObjednavka Is Nothing Then Me.DialogResult = DialogResult.None : Exit Sub
                    Me.Zolik.BC_BARDATA = String.Format("{0}|K{1}|U{2}", GlobaldbName, zKlient.ID, zObjednavka.ID)
                    SaveToDB(myContext, True, False)
                    ResetAll()

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Reset is called on Zolik without a check and on each neighbour only when it exists.
    ''' </summary>
    Public Sub ResetAll()
        Me.Zolik.Reset()
        If Not Me.Predchazejici2 Is Nothing Then
            Me.Predchazejici2.Reset()
        End If
        If Not Me.Predchazejici1 Is Nothing Then
            Me.Predchazejici1.Reset()
        End If
        If Not Me.Nasledujici1 Is Nothing Then
            Me.Nasledujici1.Reset()
        End If
        If Not Me.Nasledujici2 Is Nothing Then
            Me.Nasledujici2.Reset()
        End If

    End Sub

End Class
