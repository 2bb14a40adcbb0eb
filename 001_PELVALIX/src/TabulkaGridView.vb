' Supplies a DevExpress grid control whose default view is a custom "TabulkaView", together with
' the registrator and view-info classes that build it. TabulkaControl registers
' TabulkaGridViewInfoRegistrator, which creates TabulkaGridView and TabulkaGridViewInfo for that
' name. The string "TabulkaView" is repeated in CreateDefaultView, the view and the registrator,
' so the three must stay equal. The only changed behavior is best-fit column width. When the
' control's Agenda is PlanKlienti, DEN_TEXT columns are sized from the text of matching PRACOVNIK
' and POCET cells instead of their own content.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class TabulkaControl
    Inherits DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' CalcColumnBestWidth reads this to choose the custom sizing. It must be set for PlanKlienti
    ''' sizing to take effect.
    ''' </summary>
    Public Agenda As TypAgendy

    Public Sub New()
        MyBase.New()
    End Sub

    ' Creates the default view.
    Protected Overrides Function CreateDefaultView() As DevExpress.XtraGrid.Views.Base.BaseView
        Return CreateView("TabulkaView")
    End Function

    ' Registers the 'TabulkaView'.
    Protected Overrides Sub RegisterAvailableViewsCore(ByVal collection As DevExpress.XtraGrid.Registrator.InfoCollection)
        MyBase.RegisterAvailableViewsCore(collection)

        ' The base registrations are kept, so the standard views stay available next to
        ' TabulkaView.
        collection.Add(New TabulkaGridViewInfoRegistrator())
    End Sub
End Class

Public Class TabulkaGridView
    Inherits DevExpress.XtraGrid.Views.Grid.GridView

#Region "Standard implementation"
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal grid As DevExpress.XtraGrid.GridControl)
        MyBase.New(grid)
    End Sub

    Protected Overrides ReadOnly Property ViewName() As String
        Get
            Return "TabulkaView"
        End Get
    End Property
#End Region

End Class

Public Class TabulkaGridViewInfoRegistrator
    Inherits DevExpress.XtraGrid.Registrator.GridInfoRegistrator

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Function CreateView(ByVal grid As DevExpress.XtraGrid.GridControl) As BaseView
        Return New TabulkaGridView(grid)
    End Function

    Public Overrides Function CreateViewInfo(ByVal view As BaseView) As BaseViewInfo
        Return New TabulkaGridViewInfo(view)
    End Function

    Public Overrides Function CreateHandler(ByVal view As BaseView) As DevExpress.XtraGrid.Views.Base.Handler.BaseViewHandler
        Return MyBase.CreateHandler(view)
    End Function


    Public Overrides ReadOnly Property ViewName() As String
        Get
            Return "TabulkaView"
        End Get
    End Property
End Class

Public Class TabulkaGridViewInfo
    Inherits GridViewInfo

    ''' <summary>
    ''' This caps the scan in CalcColumnBestWidth. The loop breaks only once i exceeds 50, so up to
    ''' 51 rows (handles 0 to 50) are measured.
    ''' </summary>
    Private Const maxRowCount As Integer = 50

    Public Sub New(ByVal gridView As GridView)
        MyBase.New(gridView)
    End Sub

    ''' <summary>
    ''' This passes straight through to the base, so row heights are unchanged.
    ''' </summary>
    Public Overrides Function CalcRowHeight(ByVal graphics As Graphics, ByVal rowHandle As Integer, ByVal min As Integer, ByVal level As Integer, ByVal useCache As Boolean, ByVal columns As GridColumnsInfo) As Integer
        Return MyBase.CalcRowHeight(graphics, rowHandle, min, level, useCache, columns)
    End Function

    Public Overrides Function CalcColumnBestWidth(ByVal column As GridColumn) As Integer
        Dim result As Integer
        ' Custom sizing depends on the first view in the control, Views(0), being a
        ' TabulkaGridView. It does not check the view this info object was made for.
        If GridControl.ViewCollection.Count > 0 Then
            Dim view As BaseView = GridControl.Views(0)
            If TypeOf view Is TabulkaGridView Then
                ' The cast needs the hosting GridControl to be a TabulkaControl.
                Dim typeAgenda = CType(Me.GridControl, TabulkaControl).Agenda
                If typeAgenda = TypAgendy.PlanKlienti Then
                    Dim regexDen As System.Text.RegularExpressions.Regex
                    ' The pattern is anchored only at the start. "DEN_TEXT12" matches,
                    ' "X_DEN_TEXT1" does not, and "DEN_TEXT3A" still matches.
                    regexDen = New System.Text.RegularExpressions.Regex("^DEN_TEXT" & "\d+")

                    If Not regexDen.IsMatch(column.FieldName) Then
                        result = MyBase.CalcColumnBestWidth(column)
                    Else
                        Dim regex As New System.Text.RegularExpressions.Regex("\d+")
                        ' This takes the first digit run, so DEN_TEXT7 gives 7, and the cells read
                        ' are PRACOVNIK7 and POCET7.
                        Dim cisloDne As Integer = CType(regex.Match(column.FieldName).Value, Integer)
                        Dim tab As TabulkaGridView = CType(view, TabulkaGridView)
                        ' Nothing for an Integer is 0, which is what the check after the loop
                        ' relies on.
                        Dim maxSirka As Integer = Nothing
                        Dim i As Integer
                        Dim rowCount = tab.RowCount - 1
                        For i = 0 To rowCount
                            If i > TabulkaGridViewInfo.maxRowCount Then
                                Exit For
                            End If
                            Dim hodnotaPracovnik = tab.GetRowCellValue(i, "PRACOVNIK" & CStr(cisloDne))
                            Dim hodnotaPocetKlientu = tab.GetRowCellValue(i, "POCET" & CStr(cisloDne))
                            If Not hodnotaPracovnik Is Nothing Then
                                Dim text As String = hodnotaPracovnik.ToString
                                ' The count suffix is added only when it is above 1. A count of 3
                                ' gives "text +3", while 1 leaves the text bare.
                                If Not hodnotaPocetKlientu Is Nothing AndAlso (hodnotaPocetKlientu - 1) > 0 Then
                                    text = String.Format("{0} +{1}", text, hodnotaPocetKlientu)
                                End If
                                ' The width is measured with the focused-row font, whatever font
                                ' the other rows use.
                                Dim velikost As System.Drawing.Size = System.Windows.Forms.TextRenderer.MeasureText(text, tab.Appearance.FocusedRow.Font)
                                If maxSirka < velikost.Width Then maxSirka = velikost.Width
                            End If
                        Next
                        ' Zero means no scanned row had a non-null PRACOVNIK value, so the base
                        ' width applies.
                        If maxSirka = 0 Then
                            result = MyBase.CalcColumnBestWidth(column)
                        Else
                            ' Fixed 25 and 10 pixel additions: a widest text of 80 px gives 80 +
                            ' 25 + 10 = 115.
                            Dim ikona As Integer = 25
                            Dim odstup As Integer = 10
                            result = maxSirka + ikona + odstup
                        End If
                    End If
                Else
                    result = MyBase.CalcColumnBestWidth(column)
                End If
            Else
                result = MyBase.CalcColumnBestWidth(column)
            End If
        Else
            result = MyBase.CalcColumnBestWidth(column)
        End If
        Return result
    End Function

End Class
