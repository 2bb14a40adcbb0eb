Imports System.Reflection
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' Edit forms opened in the logged-in main window as their registers open them, typed into
''' as the keyboard types: a box that writes each keystroke into the record keeps what is typed (frmKnihaDPS), a date
''' editor that takes no empty value gives the record's date back when it is cleared (frmZavislost), and one closed
''' with its title-bar X and saved with Yes closes.
''' </summary>
Public Class EditFormMonoTests
    Implements IClassFixture(Of StandInServer), IDisposable

    Private ReadOnly start As frmStart
    Private ReadOnly kultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New(sql As StandInServer)
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        ' Czech, as the program's start (My.Application) sets it
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("cs")
        start = Hlavni.Otevri(sql)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Zavirej(Sub() Hlavni.Zavri(start))
        Threading.Thread.CurrentThread.CurrentCulture = kultura
    End Sub

    ''' <summary>The user clicks into the box and types the text (one WM_CHAR a character).</summary>
    Private Shared Sub Napis(f As Form, box As TextBox, text As String)
        f.ActiveControl = box
        box.Select(box.TextLength, 0)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each znak In text
            wndProc.Invoke(box, {System.Windows.Forms.Message.Create(box.Handle, &H102, New IntPtr(AscW(znak)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub ADateTypedIntoABoxThatWritesEachKeystrokeIsKeptAsTyped()
        Dim f As New frmKnihaDPS With {.ID = 0}
        Assert.Empty(Zavirej(Sub() f.Show()))
        Napis(f, f.txtJmeno, "Marie")
        Napis(f, f.txtPrijmeni, "Nová")
        Napis(f, f.txtNarozendne, "02.02.1938")
        Assert.Equal("02.02.1938", f.txtNarozendne.Text)
        Assert.Empty(Zavirej(Sub() f.panCudliky.cmdOK.PerformClick()))
        Assert.True(f.IsDisposed)
        Assert.Equal(New Date(1938, 2, 2), mod9.GetAnotherContext().KNIHADPS.Single().NAROZENDNE.Value)
    End Sub

    <Fact>
    Public Sub AClearedDateOfANewCareAllowanceGetsItsDateBackAndIsSaved()
        Dim db = mod9.GetAnotherContext()
        Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = "Závislý", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim f As New frmZavislost With {.ID = 0, .Klient = klient.ID}
        Assert.Empty(Zavirej(Sub() f.Show()))
        Dim datum = f.deDatum.EditValue
        f.ActiveControl = f.deDatum
        f.deDatum.MaskBox.Text = ""
        Assert.Empty(Zavirej(Sub() f.panCudliky.cmdOK.PerformClick()))
        Assert.True(f.IsDisposed)
        Assert.Equal(datum, mod9.GetAnotherContext().ZAVISLOSTs.Single(Function(z) z.KLIENT = klient.ID).DATUM)
    End Sub

    <Fact>
    Public Sub ClosedWithItsTitleBarXAndSavedWithYesTheFormCloses()
        Dim db = mod9.GetAnotherContext()
        Dim klient As New KLIENT With {.JMENO = "Petr", .PRIJMENI = "Zavřený", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim f As New frmZavislost With {.ID = 0, .Klient = klient.ID}
        Assert.Empty(Zavirej(Sub() f.Show()))
        ' Mono's MDI title bar: the mouse released over the X (TitleButtons.MouseUp), the question answered Yes
        Dim skryte = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim okno = GetType(Form).GetField("window_manager", skryte).GetValue(f)
        Dim tlacitka = okno.GetType().GetProperty("TitleButtons", skryte).GetValue(okno)
        Dim x = tlacitka.GetType().GetField("CloseButton").GetValue(tlacitka)
        Dim ramec As Drawing.Rectangle = x.Rectangle
        Ano(Sub() tlacitka.GetType().GetMethod("MouseUp").Invoke(tlacitka, {ramec.X + ramec.Width \ 2, ramec.Y + ramec.Height \ 2}))
        Application.DoEvents()
        Assert.True(f.IsDisposed)
        Assert.NotEmpty(mod9.GetAnotherContext().ZAVISLOSTs.Where(Function(z) z.KLIENT = klient.ID))
    End Sub

End Class
