''' <summary>
''' Declares a report type with no members of its own, so all its behavior comes from
''' PELVALIX.clsWelberioReport.
''' </summary>
Public Class rptTelefony

    Inherits PELVALIX.clsWelberioReport

End Class
