' Declares the fields of the application's start form, a Windows Forms form marked as
' designer-generated. Most fields are menu items, separators and toolbar buttons declared
' WithEvents, so event handlers elsewhere in the class can attach to them through Handles clauses.
' The remaining fields hold runtime state: an initialization flag, a data context, the MDI client
' and its wrapper, a thread reference, a messenger and a list of alert results. None of these
' fields has an initializer, so each stays Nothing or False until other code assigns it, and that
' code has to run before anything reads them.
Imports CDBNet
Imports CDBNet.modTrace
Imports PELVALIX.modVariables
Imports System.Windows.Forms
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports System.Drawing.Drawing2D
Imports System.ServiceProcess
Imports Ical.Net
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.Utils
Imports System.ComponentModel
Imports System.Text.Json
Imports PELVALIX.jsPlan2025
Imports PELVALIX.modZprava
Imports PELVALIX.modUpdate
Imports System.Runtime.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until something assigns a container, so code that disposes through it has to
    ''' allow for a null reference.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The tooltip and the backup dialog are Public rather than Friend, so code outside this
    ''' assembly that holds the form can reach them.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public dlgBackupOpen As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Friend limits these controls to the assembly. WithEvents means that assigning a new instance
    ''' to one of them moves every Handles-bound handler to the new object and detaches it from the
    ''' old one.
    ''' </summary>
    Friend WithEvents VytiskonoutPodkladyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2010_execute_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DnůPéčeVObdobíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VšedníDnyVsSoNeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KlíčovéhoPracovníkaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2011ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2011KontrolaOscis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2011KontrolaPohlavi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2011Podklady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2011Export As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpupdatestatsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShrinkDBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmrskniPéčiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PřeindexujToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CílovéSkupinyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PouzeFakultativníSlužbyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotaceOdObcíPodleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotacePodleKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotacePodleÚkonůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotacePodleKlientůAÚkonůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktivníKlientiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktivniKlientiPodleObciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JakSeONásDozvěděliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2012ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2012KontrolaOscis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2012KontrolaPohlavi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2012Podklady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MPSV2012Export As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DenníPočtyKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolPracovnici As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZálohovatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaDiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPSV2013ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolaOsobníchČíselToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZamkyKlientiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolZamek2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ZámkyAgendyPéčeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZámkyAgendyPéčeKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZámkyAgendyZáznamůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZámkyAgendyLidskéZdrojeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistorieTiskuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlánKlientůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZámkyIPPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZámekAgendyIPPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region " Códy generované pomocí Návrháře Windows Form "
    ''' <summary>
    ''' A class-level Dim is Private, and a Boolean starts as False, so this flag reads False until
    ''' code sets it explicitly.
    ''' </summary>
    Dim IsInitializing As Boolean
    ''' <summary>
    ''' Starts as Nothing, so any method that queries the database through this field depends on it
    ''' having been assigned first.
    ''' </summary>
    Dim myContext As DDataContext
    ''' <summary>
    ''' The MdiClient is the control that hosts the child windows of an MDI parent form. Because the
    ''' field is WithEvents, handlers can bind to its events by name, and reassigning the field
    ''' rewires them to the new client.
    ''' </summary>
    Dim WithEvents mdicli As MdiClient
    'pro nastavení zaťaženého okna

    'wrapper pro mdiclient kvuli changed eventu
    Dim ThreadSablony As System.Threading.Thread
    ''' <summary>
    ''' Has no initializer, so it is Nothing until it is constructed around the MDI client.
    ''' </summary>
    Dim wrapper As clsMdiClientWrapper
    ''' <summary>
    ''' Private and not created here, so calls through this field fail with a NullReferenceException
    ''' until an instance is assigned.
    ''' </summary>
    Private messenger As Messenger

    ''' <summary>
    ''' The list itself is not created here. Adding alert results or enumerating them before a New
    ''' List is assigned throws a NullReferenceException, while an assigned but empty list simply
    ''' yields nothing.
    ''' </summary>
    Private notifikacniUdalosti As List(Of SpMsgAlertResult)

#End Region
End Class
