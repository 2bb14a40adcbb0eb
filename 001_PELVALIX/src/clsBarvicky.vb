Imports System.Drawing

''' <summary>
''' Builds a fixed palette of named colours once, in the constructor: a "(bez barvy)" entry that is
''' opaque white, then thirteen named colours. Callers read it either as the list itself or as a
''' dictionary from each colour's ARGB integer to its name.
''' </summary>
Public Class clsBarvicky

    Private list As New List(Of clsBarva)

    Public Sub New()
        ' V konstruktoru si vytvořím seznam barviček který pak mám hotový
        list.Add(New clsBarva("(bez barvy)"))

        list.Add(New clsBarva("modrá", Color.DodgerBlue))
        list.Add(New clsBarva("fialová", Color.MediumPurple))
        list.Add(New clsBarva("oranžová", Color.DarkOrange))
        list.Add(New clsBarva("zlatá", Color.Gold))
        list.Add(New clsBarva("zelená", Color.LimeGreen))
        list.Add(New clsBarva("červená", Color.Crimson))
        list.Add(New clsBarva("šedá", Color.SlateGray))
        list.Add(New clsBarva("azurová", Color.MediumTurquoise))
        list.Add(New clsBarva("tmavě zelená", Color.SeaGreen))
        list.Add(New clsBarva("žlutozelená", Color.YellowGreen))
        list.Add(New clsBarva("žlutá", Color.Goldenrod))
        list.Add(New clsBarva("růžová", Color.Salmon))
        list.Add(New clsBarva("hnědá", Color.Sienna))

    End Sub

    ''' <summary>
    ''' Returns the same list instance, so a caller that edits it changes the palette for this
    ''' object.
    ''' </summary>
    Function GetList() As List(Of clsBarva)
        Return list
    End Function

    Function GetDictionary() As Dictionary(Of Integer, String)
        ' ToDictionary throws on a repeated key, so every entry needs a distinct ARGB value;
        ' another white entry would collide with "(bez barvy)".
        Return list.ToDictionary(Function(f) f.CISLO, Function(f) f.NAZEV)
    End Function

End Class

Public Class clsBarva
    ' Třída která drží informace o barvě Tzn. Název barvy, barvu, číslo

    Private _nazev As String
    Public ReadOnly Property NAZEV As String
        Get
            Return _nazev
        End Get
    End Property

    Private _barva As Color
    Public ReadOnly Property BARVA As Color
        Get
            Return _barva
        End Get
    End Property

    Private _cislo As Integer
    Public ReadOnly Property CISLO As Integer
        Get
            Return _cislo
        End Get
    End Property

    Public Sub New(nazev As String)
        _nazev = nazev
        ' Opaque white: ToArgb gives 0xFFFFFFFF, stored as -1 in CISLO.
        _barva = Color.FromArgb(255, 255, 255, 255)
        _cislo = _barva.ToArgb
    End Sub

    Public Sub New(nazev As String, barva As Color)
        _nazev = nazev
        _barva = barva
        ' CISLO is set once from the colour, so it always matches BARVA.
        _cislo = barva.ToArgb
    End Sub
End Class
