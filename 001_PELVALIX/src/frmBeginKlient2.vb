' Partial form class declaring the form's state: grid configuration bytes, document and filter
' objects, row-handle markers, row colors, and the fields used by background threads that feed an
' info panel and two other tables. Field initializers run before the constructor body, so the
' callback delegates and repository items exist before InitializeComponent builds the controls.
' Dispose releases the designer's component container and then always defers to the base form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler.Services
Imports System.Threading
Imports System.ComponentModel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data.Linq.Helpers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageCollection As DevExpress.Utils.ImageCollection

    Private _filtr As ObecnyFiltr
    ''' <summary>
    ''' Stays Nothing until a grid layout is stored in it, so no configuration bytes are held at
    ''' construction.
    ''' </summary>
    Private myKonfiguraceGridu As Byte() = Nothing
    Private dokumentKlient As Dokumenty
    Private dokumentPracovnik As Dokumenty
    Private dokumentKnihaDPS As Dokumenty
    Private dokumentKontrola As Dokumenty
    Private dokumentUdalosti As Dokumenty
    Private myFiltr As String = ""
    Private IsInitializing As Boolean = True
    ''' <summary>
    ''' Assigning Nothing to a Decimal gives zero, so both sums start at 0.
    ''' </summary>
    Private SoucetPece As Decimal = Nothing
    Private SoucetPece1 As Decimal = Nothing

    Private _agenda As TypAgendy
    Private hyperlinkEdit As New RepositoryItemHyperLinkEdit
    Private textEdit As New RepositoryItemTextEdit
    Private mapa As clsMapa
    Private pouzitFiltrDialog As Boolean = False

    ''' <summary>
    ''' Both handles start at -1 and keep that value until code assigns a row.
    ''' </summary>
    Private StartRowHandle As Integer = -1
    Private CurrentRowHandle As Integer = -1

    Private odbery As KontrolaOdbery

    ''' <summary>
    ''' Nullable elements let the list hold Nothing alongside integer IDs.
    ''' </summary>
    Private gridIDs As New List(Of Integer?)

    Dim barvaRadekLicha As Color = Color.White
    Dim barvaRadekSuda As Color = Color.FromArgb(230, 230, 230)
    Dim barvaZelena As Color = Color.LimeGreen
    Dim barvaOranzova As Color = Color.Orange
    Dim barvaCervena As Color = Color.Red

    ' *************************************************************************************************
    '                                    INFO PANEL 
    ' *************************************************************************************************
    Dim ipm As New clsInfoPanelMapping

    ' Promenne threadu
    Dim threadInfoPanel As Thread
    Dim myLock As New Object()
    Dim threadMameNoveID As Boolean = False
    Dim threadVybraneID As Integer
    Dim threadVybranyNazev As String

    Dim threadVycistitCache As Boolean = False

    Dim stopInfoPanel As Boolean = False

    ''' <summary>
    ''' Each delegate is bound to this form instance's method once, when the form is constructed.
    ''' </summary>
    Dim DelegateVycistiInfoPanelItem As CallBackDelegate1 = AddressOf VycistiInfoPanelItem
    Dim DelegateNastavHodnotuGroupPanel As CallBackDelegate1 = AddressOf NastavHodnotuGroupPanel
    Dim DelegateNastavHodnotuInfoPanel As CallBackDelegate2 = AddressOf NastavHodnotuInfoPanel

    Dim threadPece80Hodin As Thread
    Dim DelegateUpdateTabulky80Hodin As CallBackDelegate1 = AddressOf UpdateTabulky80Hodin

    Dim threadPeceZamky As Thread
    Dim threadPeceZamkyDatumOd As Date
    Dim threadPeceZamkyDatumDo As Date

    ' *************************************************************************************************

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer added no container, and disposing is False
            ' on the finalizer path, where managed members must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally so the base form is disposed even if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
