''' <summary>
''' Value type holding a Boolean flag and two Date fields, Popis and Cena.
''' </summary>
Public Structure KompenzacniPomucka
    Public Validni As Boolean
    Public Popis As Date
    Public Cena As Date
End Structure
