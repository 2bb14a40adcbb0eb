' Helpers for the Windows Forms screens and ActiveReports printing. They repeat stored-procedure
' result rows, build DataGridView text and combo columns, and cap TextBox lengths from LINQ to SQL
' column metadata. They also open reports in the frmTisk preview window. NastavMaxLength walks
' every control on a form through the two recursive enumerators. It passes each bound TextBox to
' LinqFieldLen, which reads the VarChar size from the property's ColumnAttribute. Each
' ZobrazReport overload sets the report's data source where one is given, runs the report, and
' hands report.Document to the viewer before showing the form.
Imports System.Collections.Generic
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data

Partial Public Module mod9



    ''' <summary>
    ''' Repeats each row Multiplier times in a row, keeping the original order: [A, B] with 2 gives
    ''' [A, A, B, B]. A Multiplier of 0 or less gives an empty list, because the inner For loop
    ''' never runs. A Nothing input returns Nothing rather than an empty list. The overloads below
    ''' do the same for other result types.
    ''' </summary>
    Public Function MultipleList(ByVal lst As List(Of SpPS9BeginObedResult), Optional ByVal Multiplier As Integer = 2) As List(Of SpPS9BeginObedResult)
        If lst Is Nothing Then
            Return Nothing
        End If

        Dim NewList As New List(Of SpPS9BeginObedResult)
        For Each item In lst
            For i As Integer = 1 To Multiplier
                NewList.Add(item)
            Next
        Next

        Return NewList
    End Function

    ''' <summary>
    ''' Same repetition as the first overload, for SpPS9BeginObedNEWResult rows.
    ''' </summary>
    Public Function MultipleList(ByVal lst As List(Of SpPS9BeginObedNEWResult), Optional ByVal Multiplier As Integer = 2) As List(Of SpPS9BeginObedNEWResult)
        If lst Is Nothing Then
            Return Nothing
        End If

        Dim NewList As New List(Of SpPS9BeginObedNEWResult)
        For Each item In lst
            For i As Integer = 1 To Multiplier
                NewList.Add(item)
            Next
        Next

        Return NewList
    End Function

    Public Function MultipleList(ByVal lst As List(Of SpPS9BeginObedVResult), Optional ByVal Multiplier As Integer = 2) As List(Of SpPS9BeginObedVResult)
        If lst Is Nothing Then
            Return Nothing
        End If

        Dim NewList As New List(Of SpPS9BeginObedVResult)
        For Each item In lst
            For i As Integer = 1 To Multiplier
                NewList.Add(item)
            Next
        Next

        Return NewList
    End Function

    Public Function MultipleList(ByVal lst As List(Of SpPS9BeginObedV_NEWResult), Optional ByVal Multiplier As Integer = 2) As List(Of SpPS9BeginObedV_NEWResult)
        If lst Is Nothing Then
            Return Nothing
        End If

        Dim NewList As New List(Of SpPS9BeginObedV_NEWResult)
        For Each item In lst
            For i As Integer = 1 To Multiplier
                NewList.Add(item)
            Next
        Next

        Return NewList
    End Function

    Public Function MultipleList(ByVal lst As List(Of SpPS9BeginPlatbaResult), Optional ByVal Multiplier As Integer = 2) As List(Of SpPS9BeginPlatbaResult)
        If lst Is Nothing Then
            Return Nothing
        End If

        Dim NewList As New List(Of SpPS9BeginPlatbaResult)
        For Each item In lst
            For i As Integer = 1 To Multiplier
                NewList.Add(item)
            Next
        Next

        Return NewList
    End Function

    Public Function MultipleList(ByVal lst As List(Of SpPS9BeginSpojenaPlatbaResult), Optional ByVal Multiplier As Integer = 2) As List(Of SpPS9BeginSpojenaPlatbaResult)
        If lst Is Nothing Then
            Return Nothing
        End If

        Dim NewList As New List(Of SpPS9BeginSpojenaPlatbaResult)
        For Each item In lst
            For i As Integer = 1 To Multiplier
                NewList.Add(item)
            Next
        Next

        Return NewList
    End Function

    ''' <summary>
    ''' Same repetition as the first overload, for SpPS9BeginSpojenaPlatbaDopreduResult rows.
    ''' </summary>
    Public Function MultipleList(ByVal lst As List(Of SpPS9BeginSpojenaPlatbaDopreduResult), Optional ByVal Multiplier As Integer = 2) As List(Of SpPS9BeginSpojenaPlatbaDopreduResult)
        If lst Is Nothing Then
            Return Nothing
        End If

        Dim NewList As New List(Of SpPS9BeginSpojenaPlatbaDopreduResult)
        For Each item In lst
            For i As Integer = 1 To Multiplier
                NewList.Add(item)
            Next
        Next

        Return NewList
    End Function

    ''' <summary>
    ''' Same repetition as the first overload, for SpPS9BeginSpojenaPlatbaDopreduVratkaResult rows.
    ''' </summary>
    Public Function MultipleList(ByVal lst As List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult), Optional ByVal Multiplier As Integer = 2) As List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult)
        If lst Is Nothing Then
            Return Nothing
        End If

        Dim NewList As New List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult)
        For Each item In lst
            For i As Integer = 1 To Multiplier
                NewList.Add(item)
            Next
        Next

        Return NewList
    End Function

    ''' <summary>
    ''' Vrací DataGridViewTextBoxColumn, lze nastavit i název a popis
    ''' </summary>
    ''' <param name="Nazev"></param>
    ''' <param name="Popis"></param>
    ''' <param name="align"></param>
    ''' <param name="Format"></param>
    ''' <returns></returns>
    Public Function VytvorSloupec(Nazev As String, Popis As String, Optional align As DataGridViewContentAlignment = DataGridViewContentAlignment.MiddleLeft, Optional Format As String = "", Optional JenProCteni As Boolean = False) As DataGridViewColumn

        Dim col As New DataGridViewTextBoxColumn
        ' DataPropertyName and Name are both set from Nazev, so callers can later find the column
        ' by the same field name it binds to.
        col.DataPropertyName = Nazev
        col.Name = Nazev
        col.HeaderText = Popis
        col.DefaultCellStyle.Alignment = align
        col.HeaderCell.Style.Alignment = align
        ' With the default empty Format, values are displayed without a format string.
        col.DefaultCellStyle.Format = Format
        ' A column named exactly "ID" is kept bound but hidden, and is excluded from auto sizing.
        ' Every other column sizes to its displayed cells.
        If Nazev = "ID" Then
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            col.Visible = False
        Else
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End If

        ' ReadOnly is only ever switched on here, never cleared, so a False argument leaves the
        ' column's default.
        If JenProCteni Then col.ReadOnly = True

        Return col

    End Function

    ''' <summary>
    ''' Vrací DataGridViewComboBoxColumn, umožňuje obraz nastavit vytvoření obrazového sloupce, např.
    ''' </summary>
    ''' <param name="Nazev">DataPropertyName</param>
    ''' <param name="Popis">Text, který se zobrazuje v hlavičce sloupce</param>
    ''' <param name="SQL">Zadat správný SQL dotaz, včetně SELECT a dvou parametrů k vráceních jako ID a Text</param>
    ''' <returns>DataGridViewComboBoxColumn</returns>
    ''' <remarks></remarks>
    Public Function VytvorSloupecCombo(Nazev As String, Popis As String, SQL As String) As DataGridViewComboBoxColumn
        ' Vytvoření sloupce
        Dim mycontext = GetContext(False)


        ' Each cell is created from clsComboBoxCell instead of the standard combo cell.
        Dim Obraz As New DataGridViewComboBoxColumn With {.CellTemplate = New clsComboBoxCell}

        With Obraz
            .DataPropertyName = Nazev
            ' The list comes from a Dictionary, so its items are KeyValuePair entries. Display and
            ' value members point at their Value and Key properties.
            .DisplayMember = "value"
            .HeaderText = Popis
            .Name = Nazev
            .ValueMember = "key"
        End With

        'inicilaizace datasource
        Dim obrazovec As New BindingSource

        ' The SQL must return columns that map onto ComboHelper's ID and Nazev. ToDictionary
        ' throws if two rows share an ID, and the exception is not caught here.
        obrazovec.DataSource = mycontext.ExecuteQuery(Of ComboHelper)(SQL). _
        ToDictionary(Function(p) p.ID, Function(p) p.Nazev)

        ' When the query returns no rows, the column is left without a DataSource, so its cells
        ' have no items to choose from. The Count call is late-bound, because the BindingSource
        ' DataSource is typed as Object.
        If obrazovec.DataSource.count > 0 Then Obraz.DataSource = obrazovec


        Obraz.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells

        Return Obraz

    End Function

    ''' <summary>
    ''' Identical to VytvorSloupecCombo except the rows are read as ComboHelperByte. The dictionary
    ''' keys then take that type's ID type, which must match the values bound in the grid column.
    ''' </summary>
    Public Function VytvorSloupecComboTinyInt(Nazev As String, Popis As String, SQL As String) As DataGridViewComboBoxColumn
        ' Vytvoření sloupce
        Dim mycontext = GetContext(False)


        Dim Obraz As New DataGridViewComboBoxColumn With {.CellTemplate = New clsComboBoxCell}

        With Obraz
            .DataPropertyName = Nazev
            .DisplayMember = "value"
            .HeaderText = Popis
            .Name = Nazev
            .ValueMember = "key"
        End With

        'inicilaizace datasource
        Dim obrazovec As New BindingSource

        obrazovec.DataSource = mycontext.ExecuteQuery(Of ComboHelperByte)(SQL). _
        ToDictionary(Function(p) p.ID, Function(p) p.Nazev)

        If obrazovec.DataSource.count > 0 Then Obraz.DataSource = obrazovec


        Obraz.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells

        Return Obraz

    End Function

    Function NajdiCisloObeda(Id As Integer, mycontext As DDataContext) As CISOBEDA
        ' First throws if no CISOBEDA row has this ID, so callers must pass an existing ID.
        Return mycontext.CISOBEDAs.Where(Function(p) p.ID = Id).Select(Function(p) p).First

    End Function

    Public Sub NastavMaxLength(frmOkno As Windows.Forms.Form)
        ' Visits nested controls as well, so TextBoxes inside panels, group boxes and tabs also
        ' get a limit.
        For Each ctl As Windows.Forms.Control In EnumerateAllControlsOnAForm(frmOkno)
            If TypeOf (ctl) Is TextBox Then
                Dim mC As TextBox = ctl
                ' Only the first binding of each bound TextBox is used. Its late-bound
                ' DataSource.Datasource must be the bound LINQ object, and BindingField names the
                ' property that LinqFieldLen inspects.
                If mC.DataBindings.Count > 0 Then
                    Dim v As Binding = mC.DataBindings.Item(0)
                    ' LinqFieldLen returns 0 when no length is found, and a MaxLength of 0 lets
                    ' the TextBox accept its full default length.
                    mC.MaxLength = LinqFieldLen(v.DataSource.Datasource, v.BindingMemberInfo.BindingField)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds a flat Collection in depth-first order, with each control added before its children.
    ''' The function name doubles as the result variable.
    ''' </summary>
    Private Function EnumerateAllControlsOnAForm(ByVal oForm As Form) As Collection
        Dim oCurrentControl As Control
        EnumerateAllControlsOnAForm = New Collection
        For Each oCurrentControl In oForm.Controls
            EnumerateAllControlsOnAForm.Add(oCurrentControl)
            If oCurrentControl.Controls.Count > 0 Then
                EnumerateAllControlsInAContainerControl(oCurrentControl, EnumerateAllControlsOnAForm)
            End If
        Next
    End Function

    ''' <summary>
    ''' Appends the container's children and their descendants to the shared collection, recursing
    ''' into any control that has child controls.
    ''' </summary>
    Private Sub EnumerateAllControlsInAContainerControl(ByVal oContainer As Control, ByRef oCollection As Collection)
        Dim oCurrentControl As Control
        For Each oCurrentControl In oContainer.Controls
            oCollection.Add(oCurrentControl)
            If oCurrentControl.Controls.Count > 0 Then
                EnumerateAllControlsInAContainerControl(oCurrentControl, oCollection)
            End If
        Next
    End Sub

    ''' <summary>
    ''' zname maximální délku pole
    ''' </summary>
    ''' <param name="objekt">Objekt z LINQ/SQL (třeba Datarow</param>
    ''' <param name="vlastnost">názvy polí tak jak jsou v SQL - vlstnost objektu odpovídj stejně</param>
    ''' <returns> počet znaků</returns>
    ''' <remarks></remarks>
    Function LinqFieldLen(objekt As Object, vlastnost As String) As Integer

        ' Any failure returns 0. That includes an attribute that is not a ColumnAttribute, or a
        ' property with zero or several custom attributes, because Single then throws.
        Try
            Dim Ca As ColumnAttribute
            ' The property is looked up first in upper case, then in lower case, and only then
            ' exactly as given. This lets a binding field name match a differently cased LINQ
            ' property.
            If objekt.GetType.GetProperty(vlastnost.ToUpper) IsNot Nothing Then
                Ca = objekt.GetType.GetProperty(vlastnost.ToUpper).GetCustomAttributes(False).Single()
            ElseIf objekt.GetType.GetProperty(vlastnost.ToLower) IsNot Nothing Then
                Ca = objekt.GetType.GetProperty(vlastnost.ToLower).GetCustomAttributes(False).Single()
            ElseIf objekt.GetType.GetProperty(vlastnost) IsNot Nothing Then
                Ca = objekt.GetType.GetProperty(vlastnost).GetCustomAttributes(False).Single()
            Else
                Return 0
            End If
            Dim t = Ca.DbType
            If t.Contains("VarChar") Then
                ' Reads the number between the parentheses. For example, "NVarChar(50) NOT NULL"
                ' gives p=8 and k=11, s="50", and the result 50. "VarChar(MAX)" fails TryParse and
                ' returns 0, and types without "VarChar" (case-sensitive) also return 0.
                Dim p = t.IndexOf("("), k = t.IndexOf(")"), L = 0
                Dim s = t.Substring(p + 1, k - p - 1)
                Int32.TryParse(s, L)
                Return L
            End If
            Return 0

        Catch ex As Exception
            Return 0
        End Try


    End Function
    ''' <summary>
    ''' db db má datový typ =, zde se už znám deklarace tedy tabulka dle třídy
    ''' </summary>
    ''' <param name="objekt"></param>
    ''' <param name="vlastnost"></param>
    ''' <returns></returns>
    Function LinqFieldLenForType(objekt As Type, vlastnost As String) As Integer

        ' Same lookup and parsing as LinqFieldLen, but it takes the Type directly, so no instance
        ' of the table class is needed.
        Try
            Dim Ca As ColumnAttribute
            If objekt.GetProperty(vlastnost.ToUpper) IsNot Nothing Then
                Ca = objekt.GetProperty(vlastnost.ToUpper).GetCustomAttributes(False).Single()
            ElseIf objekt.GetProperty(vlastnost.ToLower) IsNot Nothing Then
                Ca = objekt.GetProperty(vlastnost.ToLower).GetCustomAttributes(False).Single()
            ElseIf objekt.GetProperty(vlastnost) IsNot Nothing Then
                Ca = objekt.GetProperty(vlastnost).GetCustomAttributes(False).Single()
            Else
                Return 0
            End If
            Dim t = Ca.DbType
            If t.Contains("VarChar") Then
                Dim p = t.IndexOf("("), k = t.IndexOf(")"), L = 0
                Dim s = t.Substring(p + 1, k - p - 1)
                Int32.TryParse(s, L)
                Return L
            End If
            Return 0

        Catch ex As Exception
            Return 0
        End Try


    End Function

    ''' <summary>
    ''' When Run is False, the caller must already have run the report, because only its existing
    ''' Document is shown. The window title falls back to the class name when ReportName is empty.
    ''' </summary>
    Sub ZobrazReport(Report As clsWelberioReport, Optional Run As Boolean = True)
        If Report Is Nothing Then Exit Sub

        Dim Nazev As String = Report.ReportName
        If String.IsNullOrEmpty(Nazev) Then Nazev = Report.GetType().Name
        Dim frm As New frmTisk(Nazev, Report)
        If Run Then Report.Run()
        frm.viewer.Document = Report.Document
        frm.Show()
    End Sub

    ''' <summary>
    ''' Binds the report to the given SQL through an ActiveReports SqlDBDataSource that uses
    ''' myConnection's connection string, then always runs it. The SQL is also passed to frmTisk.
    ''' </summary>
    Sub ZobrazReport(Report As clsWelberioReport, SQL As String)
        If Report Is Nothing Then Exit Sub

        Dim Nazev As String = Report.ReportName
        If String.IsNullOrEmpty(Nazev) Then Nazev = Report.GetType().Name
        Dim frm As New frmTisk(Nazev, Report, SQL)

        ' The data source is created and assigned before Run, so the report reads its rows from
        ' this query.
        Dim MySQLsource As New SqlDBDataSource
        MySQLsource.ConnectionString = myConnection.ConnectionString
        MySQLsource.SQL = SQL
        Report.DataSource = MySQLsource
        Report.Run()
        frm.viewer.Document = Report.Document
        frm.Show()
    End Sub

    ''' <summary>
    ''' The report is assigned its data and run before the SmimJiVidet check. The preview opens only
    ''' when that flag is set; otherwise the user gets a message about insufficient permission. This
    ''' overload has no Nothing check on report.
    ''' </summary>
    Sub ZobrazReport(ByVal report As clsWelberioReport, ByVal dataSource As Object)
        report.DataSource = dataSource
        report.Run()
        If report.SmimJiVidet Then
            Dim Nazev As String = report.ReportName
            If String.IsNullOrEmpty(Nazev) Then Nazev = report.GetType().Name
            Dim frm As New frmTisk(Nazev, report)
            frm.viewer.Document = report.Document
            frm.Show()
        Else
            InformacniHlaseni("Na tuto akci nemáte dostatečné oprávění")
        End If

    End Sub


End Module
