' Partial report class built on clsWelberioReport; it holds configuration, user settings, a data
' context and an agenda value.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class rptSlozenkyA2
    Inherits clsWelberioReport

    Private tag As String
    Protected myConfig As clsKonfigurace
    Protected myuserSettings As clsKonfiguraceUser
    Protected myContext As DDataContext

    ''' <summary>
    ''' Public, so code outside the class can set which PredpisyAUhradyAgendaEnum value this report
    ''' uses.
    ''' </summary>
    Public Typ_SlozenkyA2 As PredpisyAUhradyAgendaEnum

End Class
