Imports System.IO
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' An event's documents (frmUdalostUser's tab Dokumenty › Přidat… → frmDokumentyUdalost): the chosen file is stored,
''' listed with the event and comes back whole; an edited copy whose upload fails stays on disk.
''' </summary>
Public Class DokumentyUdalostTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    <Fact>
    Public Sub AnEventsDocumentIsStoredListedAndComesBackWhole()
        Dim db = mod9.GetAnotherContext()
        Dialogy.Zavirej(Sub() Call New Messenger().VytvorSysUdalost(db, Today, "Porada s dokumentem", ""))
        Dim udalost = db.MSG_UDALOSTs.Single(Function(u) u.PREDMET = "Porada s dokumentem").ID
        Dim soubor = Path.Combine(Path.GetTempPath(), "zapis-porady.txt")
        Dim obsah = Text.Encoding.ASCII.GetBytes("Zapis z porady: 3 body.")
        File.WriteAllBytes(soubor, obsah)
        Dim start = Hlavni.Otevri(sql)
        Try
            Dim forma As New frmDokumentyUdalost With {.ID = 0, .Udalost = udalost}
            forma.Show()
            ' Přidat dokument: the file dialog is given the file's path and Open
            Using vyber As New Timer With {.Interval = 150}
                AddHandler vyber.Tick, Sub()
                                           Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.AcceptButton IsNot Nothing)
                                           If dialog Is Nothing Then Exit Sub
                                           dialog.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = soubor
                                           dialog.AcceptButton.PerformClick()
                                       End Sub
                vyber.Start()
                forma.btnSoubor.PerformClick()
            End Using
            ' Ok stores the document; the upload's end closes the form
            Assert.Empty(Dialogy.Zavirej(Sub()
                                             forma.panCudliky.cmdOK.PerformClick()
                                             Dim konec = Now.AddSeconds(10)
                                             While Not forma.IsDisposed AndAlso Now < konec
                                                 Application.DoEvents()
                                             End While
                                         End Sub))
            Assert.True(forma.IsDisposed)
        Finally
            Hlavni.Zavri(start)
        End Try

        ' the event's tab Dokumenty lists it, and Otevřít reads it back as it was
        Dim radek = mod9.GetAnotherContext().SpSeznamDokumentyUdalost(udalost).Single()
        Assert.Equal("zapis-porady.txt", radek.NáZevDokumentu)
        Dim stazeny = New Dokumenty(db, "DOKUMENTYUDALOST", "SpLoadDokumentUdalost", "SpSaveDokumentUdalost").DownloadDokument(New DownloadDokumentParam(radek.ID.Value, radek.NáZevDokumentu, False))
        Assert.Equal(obsah, File.ReadAllBytes(stazeny.FullName))
        File.Delete(stazeny.FullName)
        File.Delete(soubor)
    End Sub

    <Fact>
    Public Sub AnEditedDocumentWhoseUploadFailsStaysOnDisk()
        Dim db = mod9.GetAnotherContext()
        Dialogy.Zavirej(Sub() Call New Messenger().VytvorSysUdalost(db, Today, "Porada se zápisem", ""))
        Dim zaznam As New DOKUMENTYUDALOST With {.UDALOST = db.MSG_UDALOSTs.Single(Function(u) u.PREDMET = "Porada se zápisem").ID, .POPIS = "Zápis", .SOUBOR = "zapis.txt",
                                                 .VELIKOST = 5, .DOKUMENT = New Data.Linq.Binary(Text.Encoding.ASCII.GetBytes("zapis")), .ORIGINALPC = "", .ORIGINALURL = "", .MD5HASH = "", .ETAG = ""}
        db.DOKUMENTYUDALOSTs.InsertOnSubmit(zaznam)
        db.SubmitChanges()
        ' Otevřít: the document is downloaded and edited; meanwhile it was moved to the storage (S3), which isn't set up here
        Dim dokument As New Dokumenty(db, "DOKUMENTYUDALOST", "SpLoadDokumentUdalost", "SpSaveDokumentUdalost")
        Dim stazeny = dokument.DownloadDokument(New DownloadDokumentParam(zaznam.ID, "zapis.txt", False))
        File.WriteAllText(stazeny.FullName, "zapis s opravou")
        db.ExecuteCommand("UPDATE DOKUMENTYUDALOST SET S3 = 1 WHERE ID = {0}", zaznam.ID)
        ' the event's window closes and the change is to be saved (Yes)
        Dialogy.Ano(Sub() dokument.KontrolaDokumentu())
        Assert.Equal("zapis s opravou", File.ReadAllText(stazeny.FullName))
        File.Delete(stazeny.FullName)
    End Sub

End Class
