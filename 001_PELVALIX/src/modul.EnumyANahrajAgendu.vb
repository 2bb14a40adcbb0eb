' Shared helpers for the Windows Forms client: enums and small pair classes used across the
' program, tables that map coded values to display text and 16×16 icons, monthly price caps, a
' write test on the application folder, the S3 configuration lookup, and opening of agenda
' windows. NahrajAgendu passes the agenda and an optional filter to VytvorAktivujOknoFrmTabulka,
' which either activates an existing frmBeginKlient2 child of frmStart that shows the same agenda
' or creates and shows a new one. Each dictionary builder uses the same texts as the image keys of
' its matching image-list builder, so the two must change together. PropertyHandler copies
' property values by reflection, and KeyValuePair2 is an integer and text pair that displays its
' text.
Imports System
Imports System.Collections.Generic
Imports System.Text
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.XtraScheduler
Imports System.IO
Imports System.Drawing
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports Microsoft.VisualBasic
Imports GrapeCity.ActiveReports

Partial Public Module modul
#Region "Delegaty používané v projektu"

#End Region
#Region "Enums"
    ''' <summary>
    ''' The values 0 and -1 are what CInt(False) and CInt(True) give in Visual Basic.
    ''' </summary>
    Public Enum DoresitDvojiciEnum As Integer
        Dvojici_Zrusit = 0
        Dvojici_Zalozit = -1
    End Enum

    Public Enum MetodaVyberuEnum As Integer
        Aktivni = 1
        Oznacene = 2
        Vsechny = 3
        ZvoleneNeboVsechny = 4
    End Enum

    Public Enum ModPokladnyEnum As Integer
        MOD_POKLADNY_STANDARD = 0
        MOD_POKLADNY_JEDEN_KLIENT = 1
    End Enum

    Public Enum PocetNaTraseEnum As Integer
        KLIENTU = 0
        JIDLONOSICU = 1
        PRACOVNIKU = 2
    End Enum

    ''' <summary>
    ''' The two alias members share their numbers with ZamkyKontroly and ZamkyIPP, so ToString on
    ''' such a value may give either name.
    ''' </summary>
    Public Enum PravaEnum As Integer
        Spravce = 1
        Pracovnici = 2
        CiselnikUkonu = 3
        ZamkyPece = 4
        Setreni = 5
        Kontroly = 6
        Kontakty = 7
        STANDARDY = 8
        Smlouvy = 9
        Okrsek = 10
        Stiznosti = 11
        GDPR = 12
        Plachta = 13
        Dokumenty = 14
        LidskeZdroje = 15
        ZamkyKontroly = 16
        ZamkySmeny = 17
        Klienti = 18
        Uctovani = 19
        Ctecky = 20
        ZamkyKlient = 21
        ZamkyIPP = 22
        ' Odstranění uzávěrky kontrol a IPP řídí stejná práva jako zamykání (KONTROLA_ZAMEK, IPP_ZAMEK).
        odstraneni_uzaverky_kontrol = ZamkyKontroly
        odstraneni_uzaverky_IPP = ZamkyIPP
    End Enum

    Public Enum PredpisyAUhradyRozsahEnum As Integer
        JEDEN_KLIENT = 0
        JEDEN_OKRSEK = 1
        VSECHNO = 2
    End Enum

    Public Enum RezimZmenyEnum As Integer
        RezimZmenyUkonu = 1
        RezimZmenyObeda = 2
    End Enum

    Public Enum TestSobestacnostiTypEnum As Integer
        ADL = 0
        IADL = 1
    End Enum
#End Region

#Region "Class - ComboHelper"
    ''' <summary>
    ''' Pairs an Integer ID with a text; ComboHelperByte is the same pair with a Byte ID, so its IDs
    ''' are limited to 0 through 255.
    ''' </summary>
    Public Class ComboHelper
        Public Property ID As Integer
        Public Property Nazev As String
    End Class

    Public Class ComboHelperByte
        Public Property ID As Byte
        Public Property Nazev As String
    End Class
#End Region

    ''' <summary>
    ''' Matches the whole label exactly, code and name together; any other text, including a bare
    ''' code or Nothing, falls to the blank void16x16 icon.
    ''' </summary>
    Public Function GetPojistovnaImage(pojistovna As String) As Image
        Select Case pojistovna
            Case "111 - Všeobecná"
                Return My.Resources.zp111
            Case "201 - Vojenská"
                Return My.Resources.zp201
            Case "205 - Česká průmyslová"
                Return My.Resources.zp205
            Case "207 - Bank a pojišťoven"
                Return My.Resources.zp207
            Case "209 - ŠKODA"
                Return My.Resources.zp209
            Case "211 - Ministerstva vnitra"
                Return My.Resources.zp211
            Case "213 - Revírní"
                Return My.Resources.zp213
            Case "217 - METAL-ALLIANCE"
                Return My.Resources.zp217
            Case Else
                Return My.Resources.void16x16
        End Select
    End Function



    ''' <summary>
    ''' Keys 0 to 4 equal the level shown in the text, but key 5 carries the "4+" level. The values
    ''' must stay identical to the image keys in CreatePnpImageList.
    ''' </summary>
    Public Function CreatePnpDictionary() As Dictionary(Of Integer, String)
        Dim pnp As New Dictionary(Of Integer, String) From {
            {0, "0 - žádná závislost"},
            {1, "1 - lehká závislost"},
            {2, "2 - středně těžká závislost"},
            {3, "3 - těžká závislost"},
            {4, "4 - úplná závislost"},
            {5, "4+ - úplná závislost (s péčí mimo pobytové služby)"}
        }
        Return pnp
    End Function

    ''' <summary>
    ''' Images are keyed by the same texts that CreatePnpDictionary returns as values, so a
    ''' dictionary value can be used directly as the image key.
    ''' </summary>
    Public Function CreatePnpImageList() As ImageList
        Dim imgList As New ImageList With {
            .ImageSize = New Size(16, 16),
            .ColorDepth = ColorDepth.Depth16Bit}
        imgList.Images.Add("0 - žádná závislost", My.Resources.signal0_16x16)
        imgList.Images.Add("1 - lehká závislost", My.Resources.signal1_16x16)
        imgList.Images.Add("2 - středně těžká závislost", My.Resources.signal2_16x16)
        imgList.Images.Add("3 - těžká závislost", My.Resources.signal3_16x16)
        imgList.Images.Add("4 - úplná závislost", My.Resources.signal4_16x16)
        imgList.Images.Add("4+ - úplná závislost (s péčí mimo pobytové služby)", My.Resources.signal5_16x16)
        Return imgList
    End Function


    ''' <summary>
    ''' Key 0 is the entry paired with the blank void16x16 icon in
    ''' CreatePrectenoNeprectenoImageList; the texts here must match its image keys.
    ''' </summary>
    Public Function CreatePrectenoNeprectenoDictionary() As Dictionary(Of Integer, String)
        Dim prectenoNeprecteno As New Dictionary(Of Integer, String) From {
            {0, "(vše)"},
            {1, "přečtené"},
            {2, "nepřečtené"}
        }
        Return prectenoNeprecteno
    End Function

    Public Function CreatePrectenoNeprectenoImageList() As ImageList
        Dim imgList As New ImageList With {
            .ImageSize = New Size(16, 16),
            .ColorDepth = ColorDepth.Depth16Bit}
        imgList.Images.Add("(vše)", My.Resources.void16x16)
        imgList.Images.Add("přečtené", My.Resources.oznacit16x16)
        imgList.Images.Add("nepřečtené", My.Resources.vykricnik16x16)
        Return imgList
    End Function



    ''' <summary>
    ''' Vrací max cenu ve vybraném měsíci, když je ve smlouvě závazek delší než 80 hodin
    ''' </summary>
    ''' <param name="mesic"></param>
    ''' <returns></returns>
    Public Function MaxCenaNad80Hodin(mesic As Date) As KeyValuePair(Of Date, Integer)
        ' Checks the later threshold first, so a month on or after it returns that threshold date
        ' with 145, and a month between the two thresholds returns the earlier date with 135. The
        ' Key tells the caller from when the cap applies.
        If mesic >= #7/1/2024# Then
            Return New KeyValuePair(Of Date, Integer)(#7/1/2024#, 145)
        ElseIf mesic >= #1/1/2023# Then
            Return New KeyValuePair(Of Date, Integer)(#1/1/2023#, 135)
        End If
        ' Nothing for a structure gives the default KeyValuePair, so a month before the earliest
        ' threshold yields Value 0 and the default Date as Key.
        Return Nothing
    End Function

    ''' <summary>
    ''' Vrací max cenu ve vybraném měsíci, když je ve smlouvě závazek do 80 hodin
    ''' </summary>
    ''' <param name="mesic"></param>
    ''' <returns></returns>
    Public Function MaxCenaPod80Hodin(mesic As Date) As KeyValuePair(Of Date, Integer)
        ' Same threshold order as MaxCenaNad80Hodin. At each threshold the cap here is 20 higher:
        ' 165 against 145, and 155 against 135.
        If mesic >= #7/1/2024# Then
            Return New KeyValuePair(Of Date, Integer)(#7/1/2024#, 165)
        ElseIf mesic >= #1/1/2023# Then
            Return New KeyValuePair(Of Date, Integer)(#1/1/2023#, 155)
        End If
        Return Nothing
    End Function


    ''' <summary>
    ''' Every exception is swallowed, so a failed delete never stops the caller.
    ''' </summary>
    Private Sub SafeDelete(Filename As String)
        Try
            File.Delete(Filename)
        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Tests by actually writing test.lock into Application.StartupPath. The leftover file is
    ''' removed first so that the write must create it. Only a failed write gives False; a failed
    ''' cleanup still gives True.
    ''' </summary>
    Public Function mamPravozapisuDoSlozkyAplikace() As Boolean
        Dim lockfile As String = System.IO.Path.Combine(Application.StartupPath, "test.lock")
        SafeDelete(lockfile)
        Try
            IO.File.WriteAllText(lockfile, "test", System.Text.Encoding.UTF8)
        Catch ex As Exception
            Return False
        End Try
        SafeDelete(lockfile)
        Return True
    End Function
    ''' <summary>
    ''' Vrátí konfiguraci S3 a pokud neexistuje nebo více než 1 vrací nothing
    ''' </summary>
    ''' <param name="myContext"></param>
    ''' <returns></returns>
    Public Function S3Konfigurace(myContext As DDataContext) As S3
        ' Returns the row only when exactly one S3 configuration exists; zero rows and several
        ' rows both give Nothing.
        Dim S3cfgs = myContext.S3s
        If S3cfgs.Count = 1 Then
            Return S3cfgs.First
        ElseIf S3cfgs.Count > 1 Then
            Return Nothing
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Načte agendu do volaného okna
    ''' </summary>
    ''' <param name="Agenda"></param>
    ''' <param name="param"></param>
    Public Sub NahrajAgendu(Agenda As TypAgendy, Optional param As Object = Nothing)
        ' This access level is handed to the window. NON_VISIBLE blocks loading unless IsIDE
        ' returns True.
        Dim pravo = UzivatelPrava.READ_WRITE
        If pravo = UzivatelPrava.NON_VISIBLE And Not IsIDE() Then
            InformacniHlaseni("Pro zobrazení této agendy nemáte odpovídající oprávnění.")
            Exit Sub
        End If

        ' Without param, an already open window for the agenda is only activated and keeps its
        ' current filter. With param, that filter is replaced.
        If param Is Nothing Then
            VytvorAktivujOknoFrmTabulka(Agenda, pravo)
        Else
            Select Case Agenda
                Case TypAgendy.Kontakty
                    VytvorAktivujOknoFrmTabulka(Agenda, pravo, param)
                Case TypAgendy.Klienti
                    VytvorAktivujOknoFrmTabulka(Agenda, pravo, param)
                Case TypAgendy.Platba_Spojeny
                    VytvorAktivujOknoFrmTabulka(Agenda, pravo, param)
                Case Else
                    VytvorAktivujOknoFrmTabulka(Agenda, pravo, param)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Searches only frmStart.MdiChildren and needs both the frmBeginKlient2 type and an equal
    ''' Agenda; the first match is reused and no second window is opened.
    ''' </summary>
    Private Sub VytvorAktivujOknoFrmTabulka(agenda As TypAgendy, pravo As UzivatelPrava, Optional param As Object = Nothing)
        For Each dcw As Form In frmStart.MdiChildren
            If TypeOf dcw Is frmBeginKlient2 Then
                Dim frm As frmBeginKlient2 = dcw
                If frm.Agenda = agenda Then
                    ' The filter is assigned before Activate, so the window comes to front with
                    ' the new filter already set.
                    If Not param Is Nothing Then frm.Filtr = param
                    dcw.Activate()
                    Exit Sub
                End If
            End If
        Next

        Dim newFrm As New frmBeginKlient2
        newFrm.Agenda = agenda
        If Not param Is Nothing Then newFrm.Filtr = param
        ' The window joins frmStart before it is shown, as its Load would make it (Mono can't move a shown window into the MDI area).
        If Not agenda = TypAgendy.UkonyMimoEvid Then newFrm.MdiParent = frmStart
        newFrm.Show()
    End Sub

End Module

Public Class PropertyHandler
    ''' <summary>
    ''' Both property arrays come from fromRecord's type, so matching by name pairs each property
    ''' with itself. toRecord must be an instance of that type or a derived type, or SetValue fails.
    ''' A Nothing fromRecord does nothing, and exceptions are rethrown with their stack kept.
    ''' </summary>
    Public Shared Sub SetProperties(ByVal fromRecord As Object, ByVal toRecord As Object)
        Dim valuein As System.Reflection.PropertyInfo = Nothing
        Dim valueout As System.Reflection.PropertyInfo = Nothing
        Dim props1 As System.Reflection.PropertyInfo() = Nothing
        Dim props2 As System.Reflection.PropertyInfo() = Nothing
        If fromRecord IsNot Nothing Then
            props1 = fromRecord.GetType().GetProperties()
            props2 = props1
            Try
                If props1 Is Nothing Then Return
                If props2 Is Nothing Then Return
                For Each valuein In props1
                    For Each valueout In props2
                        ' The inner loop ends at the first name match whether or not the value was
                        ' copied. Read-only properties and any name containing "1" are skipped.
                        If valuein.Name = valueout.Name Then
                            If valueout.CanWrite And Not valueout.Name.Contains("1") Then
                                valueout.SetValue(toRecord, valuein.GetValue(fromRecord, Nothing), Nothing)
                                Exit For
                            Else
                                Exit For
                            End If
                        End If
                    Next valueout
                Next valuein
            Catch ex As Exception
                Throw
            End Try
        End If
    End Sub
End Class


''' <summary>
''' Key and Value are public fields, not properties. ToString returns Value, so a control that lists
''' items by ToString shows the text and not the key.
''' </summary>
Public Class KeyValuePair2

    Public Sub New(ByVal key As Integer, ByVal value As String)
        Me.Key = key
        Me.Value = value
    End Sub

    Public Overrides Function ToString() As String
        Return Value
    End Function

    Public Key As Integer
    Public [Value] As String
End Class
