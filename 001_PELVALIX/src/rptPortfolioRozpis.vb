''' <summary>
''' Declares a public class whose body holds no members, fields or logic.
''' </summary>
Public Class rptPortfolioRozpis

End Class
