' Designer-generated partial part of the rptAlonz report, extending clsWelberioReport with
' configuration objects, a data context and public date, integer and enum fields.
Imports System.Math
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptAlonz
    Inherits clsWelberioReport

#Region "Member Variables"
    Private myConfig As clsKonfigurace
    Private myUserSettings As clsKonfiguraceUser '  config usera
    Private CurrentID As Long
#End Region

    Private myContext As DDataContext
    ''' <summary>
    ''' Public fields, so any code holding the report instance can set them directly.
    ''' </summary>
    Public DAtumOD As Date
    Public DatumDo As Date
    Public SkupinaUkonu As Integer

    Public Typ_SlozenkyA2 As PredpisyAUhradyAgendaEnum

End Class
