' Builds lookup dictionaries and 16×16 ImageLists for districts, acts, routes and insurers. The
' dictionaries map an ID or text to a display name, and the image lists hold one icon per record,
' keyed by its NAZEV. The database-backed builders query a DDataContext ordered by NAZEV. A
' non-null BARVA is drawn as a coloured icon, and a null one falls back to the blank void16x16
' image. Optional flags add a catch-all entry: key 0 in the ID dictionaries, or an empty-string
' key with a blank image in the image lists.
Imports System.Data.Linq.SqlClient
Imports System.Runtime.InteropServices
Imports system.math
Imports system.data.linq
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Partial Public Module modul


    Function CreateOkrsekImageListPrava(ByVal DB As DDataContext) As ImageList
        ' Like with a trailing "*" is a prefix match, so only districts whose name starts with the
        ' text returned by PravaNaOkrsek("", False) are kept.
        Dim q = (From o In DB.OKRSEKs _
                 Where o.NAZEV Like PravaNaOkrsek("", False) & "*" _
                 Order By o.NAZEV _
                 Select o.NAZEV, o.BARVA)

        Dim L As New ImageList
        L.ImageSize = New Size(16, 16)
        L.ColorDepth = ColorDepth.Depth16Bit
        For Each polozka In q
            If polozka.BARVA IsNot Nothing Then
                ' ORing with &HFF000000 forces full alpha, so a stored RGB value is drawn opaque
                ' rather than transparent. For example, &H00FF00 becomes &HFF00FF00, opaque green.
                L.Images.Add(polozka.NAZEV, VytvorBarevnyKolecko(Color.FromArgb(polozka.BARVA.Value Or &HFF000000)))
            Else
                L.Images.Add(polozka.NAZEV, My.Resources.void16x16)
            End If
        Next

        Return L
    End Function

    ''' <summary>
    ''' When aVsechny is set, the catch-all is added under key 0 after the query. Dictionary.Add
    ''' then throws if any UKON already has ID 0.
    ''' </summary>
    Function CreateUkonyDictionary(ByVal DB As DDataContext, Optional ByVal aVsechny As Boolean = False) As Dictionary(Of Integer, String)
        If aVsechny Then
            Dim D = (From o In DB.UKONs Order By o.NAZEV Select o.ID, o.NAZEV).ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)
            D.Add(0, "(všechny úkony)")
            Return D
        Else
            Return (From o In DB.UKONs Order By o.NAZEV Select o.ID, o.NAZEV).ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)
        End If
    End Function

    ''' <summary>
    ''' Keeps only acts flagged Aktualni, so retired acts never appear in this lookup.
    ''' </summary>
    Function CreateUkonyAktualniDictionary(ByVal DB As DDataContext) As Dictionary(Of Integer, String)
        Return (From u In DB.UKONs Where u.Aktualni = True Order By u.NAZEV Select u.ID, u.NAZEV).ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)
    End Function

    Function CreateUkonyList(ByVal DB As DDataContext) As IList
        ' The anonymous property names (Název, Status, Barva) serve as the column names of the
        ' returned list. Status is text derived from the Aktualni flag.
        Return (From u In DB.UKONs Order By u.NAZEV Select u.ID, Název = u.NAZEV, Status = If(u.Aktualni, "Aktuální", "Vyřazený"), Barva = u.BARVA).ToList
    End Function

    ''' <summary>
    ''' Images are keyed by name rather than ID, so two acts with the same NAZEV would compete for
    ''' one key.
    ''' </summary>
    Function CreateUkonyImageList(ByVal DB As DDataContext, Optional ByVal aVsechny As Boolean = False) As ImageList
        Dim q = (From o In DB.UKONs Order By o.NAZEV Select o.NAZEV, BARVA = o.BARVA)
        Dim L As New ImageList
        L.ImageSize = New Size(16, 16)
        L.ColorDepth = ColorDepth.Depth16Bit
        For Each polozka In q
            If polozka.BARVA IsNot Nothing Then
                L.Images.Add(polozka.NAZEV, VytvorBarevnyKolecko(Color.FromArgb(polozka.BARVA.Value Or &HFF000000)))
            Else
                L.Images.Add(polozka.NAZEV, My.Resources.void16x16)
            End If
        Next
        If aVsechny = True Then
            ' The empty-key blank image is the icon counterpart of the catch-all entry in the
            ' matching dictionary.
            L.Images.Add("", My.Resources.void16x16)
        End If

        Return L
    End Function

    ''' <summary>
    ''' Uses the same Aktualni filter as CreateUkonyAktualniDictionary, so its image keys cover the
    ''' names of that dictionary's entries.
    ''' </summary>
    Function CreateUkonyAktualniImageList(ByVal DB As DDataContext) As ImageList
        Dim q = (From u In DB.UKONs Where u.Aktualni = True Order By u.NAZEV Select u.NAZEV, u.BARVA)

        Dim ImageList As New ImageList
        ImageList.ImageSize = New Size(16, 16)
        ImageList.ColorDepth = ColorDepth.Depth16Bit
        For Each polozka In q
            If polozka.BARVA IsNot Nothing Then
                ImageList.Images.Add(polozka.NAZEV, VytvorBarevnyKolecko(Color.FromArgb(polozka.BARVA.Value Or &HFF000000)))
            Else
                ImageList.Images.Add(polozka.NAZEV, My.Resources.void16x16)
            End If
        Next
        Return ImageList
    End Function


    Function CreateTrasyDictionary(ByVal DB As DDataContext, Optional ByVal aVsechny As Boolean = False) As Dictionary(Of Integer, String)
        If aVsechny Then
            Dim D = (From o In DB.TRASies Order By o.NAZEV Select o.ID, o.NAZEV).ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)
            D.Add(0, "(všechny trasy)")
            Return D
        Else
            Return (From o In DB.TRASies Order By o.NAZEV Select o.ID, o.NAZEV).ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)
        End If
    End Function

    Function CreateTrasyImageList(ByVal DB As DDataContext, Optional ByVal aVsechny As Boolean = False) As ImageList
        Dim q = (From o In DB.TRASies Order By o.NAZEV Select o.NAZEV, BARVA = o.BARVA)
        Dim L As New ImageList
        L.ImageSize = New Size(16, 16)
        L.ColorDepth = ColorDepth.Depth16Bit
        For Each polozka In q
            If polozka.BARVA IsNot Nothing Then
                ' Routes are drawn with a car icon from VytvorBarevnyAuto instead of the circle
                ' used for districts and acts.
                L.Images.Add(polozka.NAZEV, VytvorBarevnyAuto(Color.FromArgb(polozka.BARVA.Value Or &HFF000000)))
            Else
                L.Images.Add(polozka.NAZEV, My.Resources.void16x16)
            End If
        Next
        If aVsechny = True Then
            L.Images.Add("", My.Resources.void16x16)
        End If

        Return L
    End Function

#Region "ramec 51"

    Public Function CreatePojistovnyDictionary(Optional ByVal PridatVolbuZadna As Boolean = False, Optional ByVal PridatVolbuVsechny As Boolean = False) As Dictionary(Of String, String)
        Dim output = New Dictionary(Of String, String)
        If PridatVolbuZadna Then output.Add("", "(bez pojišťovny)")
        ' If both flags are set, this overwrites the "(bez pojišťovny)" text, so only one
        ' empty-key entry remains, and it shows the "všechny" text.
        If PridatVolbuVsechny Then output("") = "---všechny pojišťovny---"
        For Each kvp In VsechnyPojistovny
            ' Each insurer's value is used as both key and text. Add throws if two values are
            ' equal, or if a value collides with an empty key already added.
            output.Add(kvp.Value, kvp.Value)
        Next
        Return output
    End Function

    Public Function CreatePojistovnyImageList(Optional ByVal PridatVolbuZadna As Boolean = False, Optional ByVal PridatObrazekVsechny As Boolean = False) As ImageList
        Dim output As New ImageList
        output.ImageSize = New Size(16, 16)
        output.ColorDepth = ColorDepth.Depth16Bit
        If PridatVolbuZadna Then
            ' If both flags are set, two blank images with the same empty key are added, and each
            ' one shifts the positional index of the insurer images by one.
            output.Images.Add("", My.Resources.void16x16)
        End If
        If PridatObrazekVsechny Then
            output.Images.Add("", My.Resources.void16x16)
        End If
        output.Images.Add("111 - Všeobecná", My.Resources.zp111)
        output.Images.Add("201 - Vojenská", My.Resources.zp201)
        output.Images.Add("205 - Česká průmyslová", My.Resources.zp205)
        output.Images.Add("207 - Bank a pojišťoven", My.Resources.zp207)
        output.Images.Add("209 - ŠKODA", My.Resources.zp209)
        output.Images.Add("211 - Ministerstva vnitra", My.Resources.zp211)
        output.Images.Add("213 - Revírní", My.Resources.zp213)
        output.Images.Add("217 - METAL-ALLIANCE", My.Resources.zp217)
        ' This insurer has no dedicated resource, so it reuses the blank image under its own key.
        output.Images.Add("222 - Česká národní", My.Resources.void16x16)
        Return output
    End Function

#End Region


End Module
