Module modBarvy
    ' Slovník pro ukládání předem vytvořených bitmapových obrázků (tzv. "cache")
    Private cacheBarevneCtverecky As New Dictionary(Of Color, Bitmap)
    Private cacheBarevnaKolecka As New Dictionary(Of Color, Bitmap)
    Private cacheBarevnaKoleckaHroby As New Dictionary(Of Color, Bitmap)
    Private cacheBarevneHvezdy As New Dictionary(Of Color, Bitmap)
    Private cacheBarevneSestiuhelniky As New Dictionary(Of Color, Bitmap)
    Private cacheBarevnaAuta As New Dictionary(Of Color, Bitmap)

    Public Function VytvorBarevnyCtverec(barva As Color) As Bitmap
        ' Pokud daný obrázek již existuje v cache, vrátíme jej
        If cacheBarevneCtverecky.ContainsKey(barva) Then
            Return cacheBarevneCtverecky(barva)
        End If

        ' Načtení původního obrázku do objektu Bitmap
        Dim originalBitmap As New Bitmap(My.Resources.ctverecek_gray16x16)
        Dim barevnyObrazek As Bitmap = PrebarviBitmapuBarvou(originalBitmap, barva)
        ' Uložení obrázku do cache
        cacheBarevneCtverecky.Add(barva, barevnyObrazek)
        Return barevnyObrazek
    End Function

    Public Function VytvorBarevnyKolecko(barva As Color) As Bitmap
        ' Pokud daný obrázek již existuje v cache, vrátíme jej
        If cacheBarevnaKolecka.ContainsKey(barva) Then
            Return cacheBarevnaKolecka(barva)
        End If

        ' Načtení původního obrázku do objektu Bitmap
        Dim originalBitmap As New Bitmap(My.Resources.kolecko_gray16x16)
        Dim barevnyObrazek As Bitmap = PrebarviBitmapuBarvou(originalBitmap, barva)
        ' Uložení obrázku do cache
        cacheBarevnaKolecka.Add(barva, barevnyObrazek)
        Return barevnyObrazek
    End Function

    Public Function VytvorBarevnyHrob(barva As Color) As Bitmap
        ' Pokud daný obrázek již existuje v cache, vrátíme jej
        If cacheBarevnaKoleckaHroby.ContainsKey(barva) Then
            Return cacheBarevnaKoleckaHroby(barva)
        End If

        ' Načtení původního obrázku do objektu Bitmap
        Dim originalBitmap As New Bitmap(My.Resources.rip16x16)
        Dim barevnyObrazek As Bitmap = PrebarviBitmapuBarvou(originalBitmap, barva)
        ' Uložení obrázku do cache
        cacheBarevnaKoleckaHroby.Add(barva, barevnyObrazek)
        Return barevnyObrazek
    End Function

    Public Function VytvorBarevnyAuto(barva As Color) As Bitmap
        ' Pokud daný obrázek již existuje v cache, vrátíme jej
        If cacheBarevnaAuta.ContainsKey(barva) Then
            Return cacheBarevnaAuta(barva)
        End If

        ' Načtení původního obrázku do objektu Bitmap
        Dim originalBitmap As New Bitmap(My.Resources.auto_gray16x16)
        Dim barevnyObrazek As Bitmap = PrebarviBitmapuBarvou(originalBitmap, barva)
        ' Uložení obrázku do cache
        cacheBarevnaAuta.Add(barva, barevnyObrazek)
        Return barevnyObrazek
    End Function

    Public Function VytvorBarevnouHvezdu(barva As Color) As Bitmap
        ' Pokud daný obrázek již existuje v cache, vrátíme jej
        If cacheBarevneHvezdy.ContainsKey(barva) Then
            Return cacheBarevneHvezdy(barva)
        End If

        ' Načtení původního obrázku do objektu Bitmap
        Dim originalBitmap As New Bitmap(My.Resources.hvezda_gray16x16)
        Dim barevnyObrazek As Bitmap = PrebarviBitmapuBarvou(originalBitmap, barva)
        ' Uložení obrázku do cache
        cacheBarevneHvezdy.Add(barva, barevnyObrazek)
        Return barevnyObrazek
    End Function

    Public Function VytvorBarevnySestiuhelnik(barva As Color) As Bitmap
        ' Pokud daný obrázek již existuje v cache, vrátíme jej
        If cacheBarevneSestiuhelniky.ContainsKey(barva) Then
            Return cacheBarevneSestiuhelniky(barva)
        End If

        ' Načtení původního obrázku do objektu Bitmap
        Dim originalBitmap As New Bitmap(My.Resources.sestiuhelnik_gray16x16)
        Dim barevnyObrazek As Bitmap = PrebarviBitmapuBarvou(originalBitmap, barva)
        ' Uložení obrázku do cache
        cacheBarevneSestiuhelniky.Add(barva, barevnyObrazek)
        Return barevnyObrazek
    End Function

    Private Function PrebarviBitmapuBarvou(bmp As Bitmap, barva As Color) As Bitmap
        Dim rect As New Rectangle(0, 0, bmp.Width, bmp.Height)
        Dim bmpData As System.Drawing.Imaging.BitmapData = bmp.LockBits(rect, System.Drawing.Imaging.ImageLockMode.ReadWrite, bmp.PixelFormat)

        ' Získání ukazatele na první pixel
        Dim ptr As IntPtr = bmpData.Scan0

        ' Počet bajtů v obrázku
        Dim bytes As Integer = Math.Abs(bmpData.Stride) * bmp.Height
        Dim rgbValues(bytes - 1) As Byte

        ' Kopírování hodnot pixelů do rgbValues
        System.Runtime.InteropServices.Marshal.Copy(ptr, rgbValues, 0, bytes)

        ' Předpokládáme, že obrázek je ve formátu 32bpp ARGB
        For i As Integer = 0 To rgbValues.Length - 1
            ' Každý pixel obsahuje 4 bajty: ARGB
            Select Case i Mod 4
                Case 0
                    ' Modrá složka
                    rgbValues(i) = barva.B
                Case 1
                    ' Zelená složka
                    rgbValues(i) = barva.G
                Case 2
                    ' Červená složka
                    rgbValues(i) = barva.R
                Case 3
                    ' Alfa kanál (neměníme)
                    Continue For
            End Select
        Next

        ' Kopírování modifikovaných hodnot zpět do bitmapy
        System.Runtime.InteropServices.Marshal.Copy(rgbValues, 0, ptr, bytes)

        ' Uvolnění bitmapy
        bmp.UnlockBits(bmpData)

        Return bmp
    End Function


End Module
