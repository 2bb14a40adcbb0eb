' Shows, replaces, clears and prints a photo that belongs to an entity object held by the parent
' form. On load the panel finds that entity by reflection, reading a non-public field named by
' entityName, and then reads and writes its photo as a Linq Binary through the property named by
' fotoField. Images are decoded from a stream that stays open in imgStream for as long as the
' image is shown. imgTempFile names the file behind that stream when the panel made it, and the
' file is deleted when the image is replaced or the panel is disposed. Images over 500 pixels on
' either side go through ZmensiFotku, which also stores the result in the entity.
Imports System.Data.Linq

Public Class FotografiePanel

    Dim rodicForm As Form

    Dim entita As Object

    ''' <summary>
    ''' Name of the non-public instance field on the parent form that holds the entity. It can be
    ''' set before Load runs, because Load reads it.
    ''' </summary>
    Public entityName As String = "tatoEntita"
    ''' <summary>
    ''' Name of the entity property that holds the photo bytes as a System.Data.Linq.Binary.
    ''' </summary>
    Public fotoField As String = "FOTO"

    Dim imgTempFile As String
    ''' <summary>
    ''' Kept open because Image.FromStream needs its stream to stay open for as long as the image is
    ''' used.
    ''' </summary>
    Dim imgStream As IO.Stream

    Private Sub FotografiePanel_Load(sender As Object, e As EventArgs) Handles Me.Load
        '
        If Me.DesignMode Then
            '
        Else
            '
            rodicForm = Me.ParentForm
            '
            Try
                '
                Dim rodicType As Type = rodicForm.GetType
                ' If the parent form is Nothing or has no such field, GetField or GetValue throws
                ' and the Catch below handles it.
                entita = rodicType.GetField(entityName, Reflection.BindingFlags.Instance Or
                                                        Reflection.BindingFlags.NonPublic).GetValue(rodicForm)
            Catch ex As Exception
                '
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                ' entita stays Nothing here, so the button handlers show an error instead of using
                ' reflection on Nothing.
                Return
            End Try
            '
            If entita.GetType.GetProperty(fotoField).GetValue(entita) Is Nothing Then
                '
                '
            Else
                '
                imgTempFile = IO.Path.GetTempFileName
                '
                IO.File.WriteAllBytes(imgTempFile, CType(entita.GetType.GetProperty(fotoField).GetValue(entita, Nothing), Binary).ToArray())
                '
                imgStream = IO.File.OpenRead(imgTempFile)
                '
                Dim imgImage As Image = Image.FromStream(imgStream, False, False)
                '
                If imgImage.Height > 500 Or imgImage.Width > 500 Then
                    '
                    ZmensiFotku(imgImage)
                End If
                '
                picEdit.Image = imgImage
                '
            End If
            '
        End If
    End Sub

    ''' <summary>
    ''' When there is no photo, the placeholder icon is shown as the background.
    ''' </summary>
    Private Sub picEdit_ImageChanged(sender As Object, e As EventArgs) Handles picEdit.ImageChanged
        If picEdit.Image Is Nothing Then
            picEdit.BackgroundImage = My.Resources.person_icon
        Else
            picEdit.BackgroundImage = Nothing
        End If

    End Sub
    
    Private Sub btnVybratFoto_Click(sender As Object, e As EventArgs) Handles btnVybratFoto.Click
        '
        If entita Is Nothing Then
            '
            ChyboveHlaseni("Entita fotografie není nastavena.")
            Return
        End If
        '
        Dim odlg As New OpenFileDialog()
        odlg.Filter = "Obrázek (*.jpg;*.jpeg;*.png)|*.jpg;*.jpeg;*.png"
        odlg.Multiselect = False
        '
        odlg.ShowDialog()
        '
        If odlg.FileName <> "" Then
            '
            Dim finf As New System.IO.FileInfo(odlg.FileName)
            '
            If finf.Length > 10485760 Then
                '
                ChyboveHlaseni("Fotografie je příliš veliká. Maximální velikost je 10 MB.")
                ' 10485760 is 10 × 1024 × 1024 bytes. A file of exactly that size is still
                ' accepted.
                Return
            End If
            '
            Try
                '
                If picEdit.Image IsNot Nothing Then
                    '
                    picEdit.Image.Dispose()
                    ' The image is disposed and cleared before its backing stream is closed below.
                    picEdit.Image = Nothing
                End If
                '
                If imgStream IsNot Nothing Then
                    '
                    Try
                        '
                        imgStream.Close()
                        If Not String.IsNullOrEmpty(imgTempFile) Then
                            IO.File.Delete(imgTempFile)
                        End If
                        ' Cleared so that a stream opened on the user's own file below is never
                        ' followed by deleting that file.
                        imgTempFile = ""
                        '
                    Catch ex As Exception
                        ChyboveHlaseni(ex.Message)
                    End Try
                End If
                '
                imgStream = IO.File.OpenRead(odlg.FileName)
                '
                Dim imgImage As Image = Image.FromStream(imgStream, False, False)
                '
                If imgImage.Height > 500 Or imgImage.Width > 500 Then
                    '
                    ZmensiFotku(imgImage)
                    '
                Else
                    '
                    Dim iFoto As New Binary(IO.File.ReadAllBytes(odlg.FileName))
                    ' An image no larger than 500 × 500 is stored as the original file bytes.
                    ' Larger images are stored by ZmensiFotku.
                    entita.GetType.GetProperty(fotoField).SetValue(entita, iFoto)
                End If
                '
                picEdit.Image = imgImage
                '
            Catch ex As Exception
                '
                ChyboveHlaseni("Obrázek je poškozený, a proto nemůže být uložen.")
                Return
            End Try
            '
        End If
    End Sub

    ''' <summary>
    ''' Takes the image ByRef so the caller's variable ends up holding the new image read from the
    ''' path that ZmensiObrazek returns. For example, an 800 × 400 image goes through here because
    ''' its width is over 500. A 500 × 500 image does not.
    ''' </summary>
    Private Sub ZmensiFotku(ByRef imgImage As Image)
        '
        Dim manipulator As New ImageManipulator()
        Dim noImageName As String = manipulator.ZmensiObrazek(imgImage)
        ' The old image is disposed before its stream is closed on the next lines.
        imgImage.Dispose()
        '
        Try
            imgStream.Close()
            If Not String.IsNullOrEmpty(imgTempFile) Then
                IO.File.Delete(imgTempFile)
            End If
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
        '
        imgStream = IO.File.OpenRead(noImageName)
        ' The new image depends on this stream, which stays open in imgStream.
        imgImage = Image.FromStream(imgStream, False, False)
        '
        imgTempFile = noImageName
        ' The returned path becomes imgTempFile, so the next replacement or Disposed deletes it.
        Dim iFoto As New Binary(IO.File.ReadAllBytes(imgTempFile))
        entita.GetType.GetProperty(fotoField).SetValue(entita, iFoto)
        '
    End Sub

    Private Sub btnZadneFoto_Click(sender As Object, e As EventArgs) Handles btnZadneFoto.Click
        '
        If entita Is Nothing Then
            '
            ChyboveHlaseni("Entita fotografie není nastavena.")
            Return
        End If
        '
        If picEdit.Image IsNot Nothing Then
            '
            picEdit.Image.Dispose()
            ' The picture is cleared first, which brings back the placeholder icon through
            ' ImageChanged. Then the entity's photo is set to Nothing.
            picEdit.Image = Nothing
        End If
        '
        entita.GetType.GetProperty(fotoField).SetValue(entita, Nothing)
    End Sub

    ''' <summary>
    ''' Disposes the shown image before closing its stream, then deletes any temporary file. Each
    ''' group's errors are swallowed so that disposal carries on.
    ''' </summary>
    Private Sub FotografiePanel_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        '
        Try
            If picEdit.Image IsNot Nothing Then
                picEdit.Image.Dispose()
            End If
            '
        Catch ex As Exception
            '
        End Try
        '
        Try
            '
            If imgStream IsNot Nothing Then
                '
                imgStream.Close()
                imgStream = Nothing
            End If
            '
            If Not String.IsNullOrEmpty(imgTempFile) Then
                IO.File.Delete(imgTempFile)
            End If
            '
        Catch ex As Exception
            '
        End Try
    End Sub

    Private Sub btnTiskFotky_Click(sender As Object, e As EventArgs) Handles btnTiskFotky.Click
        '
        If picEdit.Image Is Nothing Then
            '
            InformacniHlaseni("Není nastavena fotografie. Nemám co tisknout.")
            Return
        End If
        '
        ZobrazReport(New rptFotografie(picEdit.Image), True)
    End Sub

    Private Sub btnTiskKarty_Click(sender As Object, e As EventArgs) Handles btnTiskKarty.Click
        '
        If entita Is Nothing Then
            '
            ChyboveHlaseni("Entita fotografie není nastavena.")
            Return
        End If
        '
        If picEdit.Image Is Nothing Then
            '
            InformacniHlaseni("Není nastavena fotografie. Nemám co tisknout.")
            Return
        End If
        '
        If TypeOf rodicForm Is frmBasicEdit Then
            Dim rodicEdit As frmBasicEdit = rodicForm
            ' Saves the parent's data first so that the report query below reads the stored row.
            ' If the save fails, nothing is printed.
            If Not rodicEdit.CallSaveData(False) Then     'ulozi data
                ChyboveHlaseni("Nemohu vytisknout fotografii s kartou, protože není možné uložit data.")
                Return
            End If
        End If
        '
        If entita.GetType.Equals(GetType(KLIENT)) Then
            ' The entity's ID property value is put straight into the query. Only KLIENT and
            ' PRACOVNIK entities produce a card, and any other entity type prints nothing.
            ZobrazReport(New rptFotografieKarta(picEdit.Image), $"SELECT PRAJM, ULICE, PSC, MESTO, TELEFON, '' TELEFON2 FROM KLIENT WHERE ID = {entita.GetType.GetProperty("ID").GetValue(entita)}")
            '
        ElseIf entita.GetType.Equals(GetType(PRACOVNIK)) Then
            ZobrazReport(New rptFotografieKarta(picEdit.Image), $"SELECT PRAJM, ULICE, PSC, MESTO, TELEFON, '' TELEFON2 FROM PRACOVNIK WHERE ID = {entita.GetType.GetProperty("ID").GetValue(entita)}")
        End If
        '
    End Sub

End Class
