' Provides a pick-one selector that shows either a plain drop-down or a searchable grid lookup,
' depending on the size and kind of data handed to it. SetDataDictionary and
' SetDataDictionaryString pass the data to SetData. SetData first normalizes the input into the
' shared data list and records whether it came from a dictionary (PretypujData), then makes one
' editor visible and records that choice in typComboBoxu (NastavComboBoxy), and finally fills that
' editor. SelectedData and SelectedDataString read back from whichever editor typComboBoxu names,
' so they return a meaningful pair only after a SetData call and only when their key type matches
' the loaded data.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Public Class panReportComboSearch

    ''' <summary>
    ''' Wraps one dictionary entry for the plain drop-down. ToString returns the text so the editor
    ''' displays it, while the Integer key travels with the item and comes back through
    ''' GetKeyValuePair.
    ''' </summary>
    Private Class ComboBoxItem
        Private key As Integer
        Private value As String

        Public Sub New(ByVal key As Integer, ByVal value As String)
            Me.key = key
            Me.value = value
        End Sub

        Public Function GetKeyValuePair() As KeyValuePair(Of Integer, String)
            Return New KeyValuePair(Of Integer, String)(Me.key, Me.value)
        End Function

        Public Overrides Function ToString() As String
            Return Me.value
        End Function
    End Class

    ''' <summary>
    ''' Same role as ComboBoxItem but with a String key; GetSelectedData tells the two apart by type
    ''' to decide which pair it can return.
    ''' </summary>
    Private Class ComboBoxItemString
        Private key As String
        Private value As String

        Public Sub New(ByVal key As String, ByVal value As String)
            Me.key = key
            Me.value = value
        End Sub

        Public Function GetKeyValuePair() As KeyValuePair(Of String, String)
            Return New KeyValuePair(Of String, String)(Me.key, Me.value)
        End Function

        Public Overrides Function ToString() As String
            Return Me.value
        End Function
    End Class

#Region "PUBLIC"

    ''' <summary>
    ''' Names the editor that is currently active; it stays SEARCH until NastavComboBoxy decides
    ''' otherwise.
    ''' </summary>
    Private Enum ComboBoxTyp
        KLASICKY
        SEARCH
    End Enum

#End Region 'PUBLIC

#Region "PRIVATE"

    ''' <summary>
    ''' Records the shape of the input: DICTIONARY means the search grid keys on a Key column, LIST
    ''' means it keys on an ID column.
    ''' </summary>
    Private Enum ComboBoxData
        DICTIONARY
        [LIST]
    End Enum

#End Region 'PRIVATE
#Region "DIM"

    ''' <summary>
    ''' Upper bound for the plain drop-down: a dictionary with 10 entries still uses it, while one
    ''' with 11 switches to the search lookup.
    ''' </summary>
    Private Const limitZaznamu As Integer = 10

    Private typComboBoxu As ComboBoxTyp = ComboBoxTyp.SEARCH
    Private puvodniData As ComboBoxData

    ''' <summary>
    ''' Normalized data shared by SetData and NastavComboBoxy; PretypujData resets it on every call.
    ''' </summary>
    Private data As System.Collections.IList

#End Region 'DIM
#Region "PUBLIC"

#Region "GET"

    ''' <summary>
    ''' Returns a boxed KeyValuePair read from the active editor, or Nothing when nothing is
    ''' selected or the stored key is not of the requested kind; StringData chooses String keys over
    ''' Integer keys.
    ''' </summary>
    Private Function GetSelectedData(ByVal StringData As Boolean) As Object
        Const VracejStringData As Boolean = True
        Dim returnVal As Object
        Select Case Me.typComboBoxu
            Case ComboBoxTyp.KLASICKY
                If Me.cmbCombo.EditValue Is Nothing Then Return Nothing

                Dim item As Object = Me.cmbCombo.EditValue
                ' A Select Case on a Boolean compared against the constant works as an If: True
                ' takes the String branch.
                Select Case StringData
                    Case VracejStringData
                        If Not (TypeOf item Is panReportComboSearch.ComboBoxItemString) Then
                            If IsIDE() Then
                                ChyboveHlaseni("Klíč není typu ComboBoxItemString!")
                            End If

                            Return Nothing
                        End If
                        returnVal = DirectCast(Me.cmbCombo.EditValue, ComboBoxItemString).GetKeyValuePair()
                    Case Else
                        If Not (TypeOf item Is panReportComboSearch.ComboBoxItem) Then
                            If IsIDE() Then
                                ChyboveHlaseni("Klíč není typu ComboBoxItem!")
                            End If

                            Return Nothing
                        End If
                        returnVal = DirectCast(Me.cmbCombo.EditValue, ComboBoxItem).GetKeyValuePair()
                End Select
            Case ComboBoxTyp.SEARCH
                If Me.cmbSearch.EditValue Is Nothing Then Return Nothing

                Dim item As Object = Me.cmbSearch.EditValue
                Dim displayText As String
                Select Case StringData
                    Case VracejStringData
                        If Not (TypeOf item Is String) Then
                            If IsIDE() Then
                                ChyboveHlaseni("Klíč není typu String!")
                            End If

                            Return Nothing
                        End If
                        ' The search editor stores only the key as EditValue, so the text is
                        ' looked up again through the display member; for example, key 7 gives the
                        ' pair (7, text of the row whose key is 7).
                        displayText = Me.cmbSearch.Properties.GetDisplayTextByKeyValue(item)
                        returnVal = New KeyValuePair(Of String, String)(CStr(item), displayText)
                    Case Else
                        If Not (TypeOf item Is Integer) Then
                            If IsIDE() Then
                                ChyboveHlaseni("Klíč není typu Integer!")
                            End If

                            Return Nothing
                        End If
                        displayText = Me.cmbSearch.Properties.GetDisplayTextByKeyValue(item)
                        returnVal = New KeyValuePair(Of Integer, String)(CInt(item), displayText)
                End Select
            Case Else
                returnVal = Nothing
        End Select

        Return returnVal
    End Function

    ''' <summary>
    ''' A wrong key type or an empty selection makes GetSelectedData return Nothing, and the Catch
    ''' turns any failure into Nothing; for this structure that is the default pair (0, Nothing).
    ''' </summary>
    Public ReadOnly Property SelectedData() As KeyValuePair(Of Integer, String)
        Get
            Try
                Return DirectCast(GetSelectedData(False), KeyValuePair(Of Integer, String))
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' String-keyed counterpart of SelectedData; its default pair has Nothing for both the key and
    ''' the text.
    ''' </summary>
    Public ReadOnly Property SelectedDataString() As KeyValuePair(Of String, String)
        Get
            Try
                Return DirectCast(GetSelectedData(True), KeyValuePair(Of String, String))
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

#End Region 'GET
#Region "SET"

    ''' <summary>
    ''' Entry point for Integer-keyed data. It also accepts any IList, which always goes to the
    ''' search lookup.
    ''' </summary>
    Public Sub SetDataDictionary(ByVal filtrData As Object)
        SetData(filtrData, False)
    End Sub

    Public Sub SetDataDictionaryString(ByVal filtrData As Object)
        SetData(filtrData, Not False)
    End Sub

    ''' <summary>
    ''' If PretypujData rejects the input, nothing changes on screen. In classic mode StringData
    ''' must match the dictionary's key type, because the DirectCast below picks the PripojComboList
    ''' overload from it.
    ''' </summary>
    Private Sub SetData(ByVal filtrData As Object, ByVal StringData As Boolean)
        If PretypujData(filtrData) Then
            NastavComboBoxy()

            Select Case Me.typComboBoxu
                Case ComboBoxTyp.KLASICKY
                    Select Case StringData
                        Case Not False
                            PripojComboList(cmbCombo, DirectCast(filtrData, Dictionary(Of String, String)))
                        Case Else
                            PripojComboList(cmbCombo, DirectCast(filtrData, Dictionary(Of Integer, String)))
                    End Select
                Case ComboBoxTyp.SEARCH
                    'Vyčištění původních sloupců
                    Me.cmbSearch.Properties.View.Columns.Clear()

                    'Nastavení data source
                    Me.cmbSearch.Properties.DataSource = data

                    'Nastavení zobrazení
                    Me.cmbSearch.Properties.PopulateViewColumns()

                    ' If the expected key column is missing, the data stays bound, but the value
                    ' and display members, captions, buttons and initial selection are not set.
                    If KontrolaDatSearchComboBox() = False Then Exit Sub

                    'Nastavení value member a display member
                    Select Case puvodniData
                        Case ComboBoxData.DICTIONARY
                            'Key
                            With Me.cmbSearch.Properties.View.Columns("Key")
                                'Nastavení value member
                                Me.cmbSearch.Properties.ValueMember = .FieldName
                                ' A VisibleIndex of -1 hides the key column in the popup grid
                                ' while it remains the value member; the two options also keep it
                                ' out of the column chooser and the expression editor.
                                .VisibleIndex = -1
                                .OptionsColumn.ShowInCustomizationForm = False
                                .OptionsColumn.ShowInExpressionEditor = False
                            End With

                            'Value
                            'Nastavení display member
                            Me.cmbSearch.Properties.DisplayMember = "Value"
                        ' For list data, the second column in the view's order supplies the
                        ' display text; KontrolaDatSearchComboBox has already required at least
                        ' two columns.
                        Case ComboBoxData.[LIST]
                            'ID
                            With Me.cmbSearch.Properties.View.Columns("ID")
                                'Nastavení value member
                                Me.cmbSearch.Properties.ValueMember = .FieldName
                                .VisibleIndex = -1
                                .OptionsColumn.ShowInCustomizationForm = False
                                .OptionsColumn.ShowInExpressionEditor = False
                            End With

                            'Druhý sloupec -> display member
                            If Not Me.cmbSearch.Properties.View.Columns(1) Is Nothing Then
                                'Nastavení display member
                                Me.cmbSearch.Properties.DisplayMember = Me.cmbSearch.Properties.View.Columns(1).FieldName
                            End If
                    End Select

                    'Nastavení chování Lookup
                    Me.cmbSearch.Properties.BestFitMode = BestFitMode.BestFitResizePopup
                    ' Best fit measures at most 100 rows, which limits the sizing work on long
                    ' lists.
                    Me.cmbSearch.Properties.View.BestFitMaxRowCount = 100
                    Me.cmbSearch.Properties.View.BestFitColumns()

                    Me.cmbSearch.Properties.ShowClearButton = False
                    Me.cmbSearch.Properties.ShowFooter = False

                    ' Takes the element type from the generic enumerator's type. For dictionary
                    ' input the list holds KeyValuePair items, so that pair type is what the
                    ' caption lookup receives.
                    Dim dataType As Type = Me.data.GetEnumerator().GetType().GetGenericArguments()(0)

                    For Each item As GridColumn In Me.cmbSearch.Properties.View.Columns
                        Try
                            ' If the looked-up name comes back as "0", a fixed caption is used
                            ' instead; if the lookup throws, the caption comes from ZeSlovniku.
                            item.Caption = LinqFieldRealNameForType(dataType, item.FieldName)
                            If item.Caption = "0" Then item.Caption = "Položka"
                        Catch ex As Exception
                            item.Caption = ZeSlovniku(item.FieldName)
                        End Try

                        If item.FieldName = "BARVA" Then
                            item.Caption = "Barva"
                            Dim color As EditorButton = New EditorButton
                            color.Kind = ButtonPredefines.Glyph
                            color.IsLeft = True
                            ' The glyph button is added only while the editor has exactly one
                            ' button, so repeated SetData calls do not stack extra buttons.
                            If Me.cmbSearch.Properties.Buttons.Count = 1 Then Me.cmbSearch.Properties.Buttons.Add(color)

                            ' Removing the handler before adding it keeps exactly one subscription
                            ' even when SetData runs several times; the Popup handler below
                            ' follows the same pattern.
                            RemoveHandler Me.cmbSearch.EditValueChanged, AddressOf SearchLookUpEditRIP_EditValueChanged
                            AddHandler Me.cmbSearch.EditValueChanged, AddressOf SearchLookUpEditRIP_EditValueChanged
                        End If
                    Next

                    RemoveHandler Me.cmbSearch.Popup, AddressOf SearchLookUpEditRIP_Popup
                    AddHandler Me.cmbSearch.Popup, AddressOf SearchLookUpEditRIP_Popup

                    Try
                        If Me.data.Count > 0 Then
                            Select Case Me.puvodniData
                                Case panReportComboSearch.ComboBoxData.DICTIONARY
                                    ' Preselects the first row by reading its key through
                                    ' reflection, matching the ValueMember chosen above. A failure
                                    ' is reported only when IsIDE() is true and leaves the edit
                                    ' value unchanged.
                                    Me.cmbSearch.EditValue = Me.data(0).GetType().GetProperty("Key").GetValue(Me.data(0), Nothing)
                                Case panReportComboSearch.ComboBoxData.[LIST]
                                    Me.cmbSearch.EditValue = Me.data(0).GetType().GetProperty("ID").GetValue(Me.data(0), Nothing)
                            End Select
                        End If
                    Catch ex As Exception
                        If IsIDE() Then ChyboveHlaseni(ex.Message)
                    End Try
            End Select
        End If
    End Sub

#End Region 'SET
#End Region 'PUBLIC
#Region "PRIVATE"

    ''' <summary>
    ''' Returns False only when the input is neither a supported dictionary nor castable to IList.
    ''' Dictionaries are copied into lists of KeyValuePair so that both editors can enumerate them
    ''' and the grid can bind Key and Value columns.
    ''' </summary>
    Private Function PretypujData(ByVal filtrData As Object) As Boolean
        data = Nothing

        If TypeOf filtrData Is Dictionary(Of Integer, String) Then
            'Dictionary(Of Integer, String) -> List
            data = (DirectCast(filtrData, Dictionary(Of Integer, String)).ToList())
            puvodniData = ComboBoxData.DICTIONARY
        ElseIf TypeOf filtrData Is Dictionary(Of String, String) Then
            'Dictionary(Of String, String) -> List
            data = (DirectCast(filtrData, Dictionary(Of String, String)).ToList())
            puvodniData = ComboBoxData.DICTIONARY
        Else
            Try
                data = DirectCast(filtrData, System.Collections.IList)
                puvodniData = ComboBoxData.[LIST]
            Catch ex As Exception
                If IsIDE() Then
                    ChyboveHlaseni("filtrData se nedají přetypovat na IList!")
                End If
                Return False
            End Try
        End If

        Return True
    End Function

    Private Sub NastavComboBoxy()
        ' Only dictionaries can use the plain drop-down: a 5-entry dictionary gets it, but a
        ' 5-item list still gets the search lookup.
        If data.Count <= limitZaznamu And puvodniData = ComboBoxData.DICTIONARY Then
            cmbCombo.Visible = True
            cmbSearch.Visible = False

            typComboBoxu = ComboBoxTyp.KLASICKY
        Else
            cmbSearch.Visible = True
            cmbCombo.Visible = False

            typComboBoxu = ComboBoxTyp.SEARCH
        End If
    End Sub

    ''' <summary>
    ''' An empty dictionary returns early, leaving the existing items and selection as they were.
    ''' BeginUpdate and EndUpdate are paired in Try/Finally, so an exception while adding still ends
    ''' the batch update.
    ''' </summary>
    Private Sub PripojComboList(ByRef combo As ComboBoxEdit, ByRef data As Dictionary(Of Integer, String))
        If data.Count = 0 Then Return

        With combo.Properties.Items
            .BeginUpdate()
            .Clear()

            Try
                For Each item As KeyValuePair(Of Integer, String) In data
                    .Add(New ComboBoxItem(item.Key, item.Value))
                Next
            Finally
                .EndUpdate()
            End Try
        End With

        ' Selects the first item, which is the dictionary's first enumerated entry.
        combo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' String-keyed twin of the overload above, with the same empty-input and batch-update rules.
    ''' </summary>
    Private Sub PripojComboList(ByRef combo As ComboBoxEdit, ByRef data As Dictionary(Of String, String))
        If data.Count = 0 Then Return

        With combo.Properties.Items
            .BeginUpdate()
            .Clear()

            Try
                For Each item As KeyValuePair(Of String, String) In data
                    .Add(New ComboBoxItemString(item.Key, item.Value))
                Next
            Finally
                .EndUpdate()
            End Try
        End With

        combo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Checks the columns that PopulateViewColumns produced: dictionary data needs a Key column,
    ''' and list data needs ID plus at least one more column for the display text. Messages appear
    ''' only when IsIDE() is true.
    ''' </summary>
    Private Function KontrolaDatSearchComboBox() As Boolean
        Select Case puvodniData
            Case ComboBoxData.DICTIONARY
                If Me.cmbSearch.Properties.View.Columns("Key") Is Nothing Then
                    If IsIDE() Then
                        ChyboveHlaseni("SetDataDictionary() nemám sloupec KEY!")
                    End If

                    Return False
                End If
            Case ComboBoxData.[LIST]
                If Me.cmbSearch.Properties.View.Columns("ID") Is Nothing Then
                    If IsIDE() Then
                        ChyboveHlaseni("SetDataDictionary() nemám sloupec ID!")
                    End If

                    Return False
                End If

                If Me.cmbSearch.Properties.View.Columns.Count < 2 Then
                    If IsIDE() Then
                        ChyboveHlaseni("SetDataDictionary() počet sloupců musí být alespoň 2!")
                    End If

                    Return False
                End If
        End Select

        Return True
    End Function

#End Region 'PRIVATE

End Class
