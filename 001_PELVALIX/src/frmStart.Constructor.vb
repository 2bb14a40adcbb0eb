' Holds the start form's shared state and its alert and message delegates, and raises
' IsInitializing only while the designer builds the controls.
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraNavBar
Imports PELVALIX.SharedClass
Imports DevExpress.XtraBars
Imports DevExpress.Skins
Imports System.Runtime.InteropServices
Imports PELVALIX.SeticiKody
Imports System.Drawing.Layout
Imports System.ComponentModel


Partial Friend Class frmStart
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents sb As System.Windows.Forms.StatusBar

    Private tempFile As String = ""

    Public SeznamDatabazi As New Dictionary(Of String, String)
    Private bsSeznamDatabazi As New BindingSource

    ' Indikuje, že právě probíhá načítání formuláře
    Private Loading As Boolean = True

    ''' <summary>
    ''' Each delegate wraps one of the form's display methods in a modThreads callback type and is
    ''' created once per form instance.
    ''' </summary>
    Dim DelegateShowAlert As New modThreads.CallBackDelegate2(AddressOf ShowAlert)
    Dim DelegateShowAlertMsg As New modThreads.CallBackDelegate1(AddressOf ShowAlertMsg)
    Dim DelegateShowModalMsg As New modThreads.CallBackDelegate1(AddressOf ShowModalMsg)

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' IsInitializing stays true for the whole of InitializeComponent and is cleared only after
        ' it returns.
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Designer components are released only on an explicit dispose, but the base Dispose runs
        ' in both cases.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class
