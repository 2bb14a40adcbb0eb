' Gathers shared helpers for looking up records, binding combo boxes, saving objects as XML,
' zipping files and computing month and day boundaries. The Find functions run a LINQ query
' against the DDataContext the caller passes in and return Nothing when there is no match or the
' query fails, so callers test the result for Nothing rather than catching errors. The Pripoj
' routines attach a list source to WinForms or DevExpress editors and optionally bind the chosen
' value to a field of another data source. ObjectToXML with a prefix and ObjectFromXML build the
' same path in the application directory, so an object saved under a prefix is read back with that
' same prefix.
Imports System.IO
Imports System.Xml.Serialization

Partial Public Module mod9
    ''' <summary>
    ''' First throws when nothing matches, and the catch turns that into Nothing; any other query
    ''' failure, such as a lost connection, also returns Nothing.
    ''' </summary>
    Public Function FindOdprac(ByVal ID As Integer, myContext As DDataContext) As ODPRAC
        Try
            Return (From smena As ODPRAC In myContext.ODPRACs Where smena.ID = ID Select smena).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindKariera(ByVal ID As Integer, myContext As DDataContext) As KARIERA
        Try
            Return (From kar As KARIERA In myContext.KARIERAs Where kar.ID = ID Select kar).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindNeodprac(ByVal ID As Integer, myContext As DDataContext) As NEODPRAC
        Try
            Return (From kar As NEODPRAC In myContext.NEODPRACs Where kar.ID = ID Select kar).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindObedyP(ByVal ID As Integer, myContext As DDataContext) As OBEDYP
        Try
            Return (From ob As OBEDYP In myContext.OBEDYPs Where ob.ID = ID Select ob).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Finds a row by worker and exact date; with several matches the first one returned by the
    ''' query wins, and with none the result is Nothing.
    ''' </summary>
    Public Function FindObedyP(ByVal PracovnikID As Integer, ByVal Datum As Date, myContext As DDataContext) As OBEDYP
        Try
            Return (From ob As OBEDYP In myContext.OBEDYPs Where (ob.PRACOVNIK = PracovnikID And ob.DATUM = Datum) Select ob).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindObedyC(ByVal ID As Integer, myContext As DDataContext) As OBEDYC
        Try
            Return (From ob As OBEDYC In myContext.OBEDYCs Where ob.ID = ID Select ob).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Matching is on the stored DATUM compared as a whole value, so a Datum carrying a time of day
    ''' matches only rows with that same time.
    ''' </summary>
    Public Function FindObedyC(ByVal CivilistaID As Integer, ByVal Datum As Date, myContext As DDataContext) As OBEDYC
        Try
            Return (From ob As OBEDYC In myContext.OBEDYCs Where (ob.CIVILISTA = CivilistaID And ob.DATUM = Datum) Select ob).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FindPece(ByVal ID As Integer, myContext As DDataContext) As PECE
        Try
            Return (From pc As PECE In myContext.PECEs Where pc.ID = ID Select pc).First
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Unlike the other lookups this uses Single, so two rows with the same ID also end in the
    ''' catch and return Nothing.
    ''' </summary>
    Public Function FindTrasa(ByVal ID As Integer, myContext As DDataContext) As TRASY
        Try
            Return (From tr In myContext.TRASies Where tr.ID = ID Select tr).Single
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The BindingSource enumerates KeyValuePair items, which is why the members are the literal
    ''' names Key and Value; an empty dictionary leaves any earlier source on the combo unchanged.
    ''' </summary>
    Sub PripojComboDictionary(Of T1, T2)(ByRef combo As ComboBox, ByRef data As Dictionary(Of T1, T2))
        If data.Count = 0 Then Exit Sub
        combo.DataSource = New BindingSource(data, Nothing)
        combo.DisplayMember = "Value"
        combo.ValueMember = "Key"
    End Sub
    Sub PripojComboList(ByRef combo As ComboBox, ByRef data As IList, display As String, value As String)
        If data.Count = 0 Then Exit Sub
        combo.DataSource = data
        combo.DisplayMember = display
        combo.ValueMember = value
    End Sub
    ''' <summary>
    ''' AddRange appends to the items already present; BeginUpdate and EndUpdate batch the insert,
    ''' and the Finally makes sure EndUpdate runs even if AddRange throws.
    ''' </summary>
    Sub PripojComboList(ByRef combo As DevExpress.XtraEditors.ComboBoxEdit, ByRef data As IList)
        If data.Count = 0 Then Exit Sub
        With combo.Properties.Items
            .BeginUpdate()
            Try
                .AddRange(data)
            Finally
                .EndUpdate()
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Only a Dictionary(Of Integer, String) is checked for emptiness; an empty one exits before
    ''' the old bindings are cleared, so the combo keeps its previous source and binding.
    ''' </summary>
    Sub PripojCombo(ByVal combo As ComboBox, ByVal comboListSource As Object,
                              ByVal ValueMember As String, ByVal DisplayMember As String, ByVal DataSource As Object, ByVal DataField As String)
        If TypeOf comboListSource Is Dictionary(Of Integer, String) Then
            Dim dc As Dictionary(Of Integer, String) = comboListSource
            If dc.Count = 0 Then Exit Sub
        End If
        Dim bind As New BindingSource
        bind.DataSource = comboListSource
        combo.DataBindings.Clear()
        ' With a Nothing list source the bindings have already been cleared, but no new source is
        ' attached.
        If IsNothing(comboListSource) = False Then
            Try
                ' Any binding error is swallowed, which can leave the combo bound only in part. An empty
                ' DataField binds to no field: nothing is chosen until the caller chooses (Mono's Binding
                ' throws on a member-less binding as the value changes).
                If DataField <> "" Then combo.DataBindings.Add(New Binding("SelectedValue", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged))
                ' The value binding is added before DataSource is set, and ValueMember is set
                ' last.
                combo.DataSource = bind
                combo.DisplayMember = DisplayMember
                combo.ValueMember = ValueMember
                If DataField = "" Then combo.SelectedIndex = -1
            Catch ex As Exception
            End Try
        End If
        combo.FormattingEnabled = True
    End Sub
    ''' <summary>
    ''' Binds Text rather than SelectedValue, so the field receives whatever text is shown or typed;
    ''' the binding uses the default update mode, writing back on validation rather than on each
    ''' change.
    ''' </summary>
    Sub PripojComboText(ByVal Combo As ComboBox _
                            , ByVal comboListSource As Object _
                            , ByVal DisplayMember As String _
                            , ByVal DataSource As BindingSource _
                            , ByVal DataField As String)
        Dim bind As New BindingSource
        bind.DataSource = comboListSource
        Combo.DataBindings.Clear()
        Try
            ' DisplayMember is set before DataSource, and any failure is shown to the user in a
            ' message box.
            Combo.DisplayMember = DisplayMember
            Combo.DataSource = bind
            Combo.DataBindings.Add("Text", DataSource, DataField)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Passing clearBindings False keeps bindings already on the combo, and an empty Dictionary(Of
    ''' Integer, String) returns before anything is cleared.
    ''' </summary>
    Sub PripojComboPowerCare(ByVal combo As ComboBox, ByVal comboListSource As Object,
        ByVal ValueMember As String, ByVal DisplayMember As String, ByVal DataSource As Object, ByVal DataField As String, Optional clearBindings As Boolean = True)
        If TypeOf comboListSource Is Dictionary(Of Integer, String) Then
            Dim dc As Dictionary(Of Integer, String) = comboListSource
            If dc.Count = 0 Then Exit Sub
        End If
        Dim bind As New BindingSource
        bind.DataSource = comboListSource
        If clearBindings Then combo.DataBindings.Clear()
        If IsNothing(comboListSource) = False Then
            Try
                ' An editable DropDown combo binds Text, so typed values not in the list still
                ' reach the field; DropDownList and Simple styles bind SelectedValue.
                If combo.DropDownStyle = ComboBoxStyle.DropDown Then
                    combo.DataBindings.Add(New Binding("Text", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged))
                Else
                    combo.DataBindings.Add(New Binding("SelectedValue", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged))
                End If
                combo.DisplayMember = DisplayMember
                combo.ValueMember = ValueMember
                ' DataSource is assigned after DisplayMember and ValueMember.
                combo.DataSource = bind
            Catch ex As Exception        ' eDatasource Nothing
                MsgBox(ex.ToString)
            End Try
        End If
        combo.FormattingEnabled = True
    End Sub
    ''' <summary>
    ''' EditValue is bound to DataField, and the popup shows DisplayMember under the given caption.
    ''' </summary>
    Sub PripojLookUpEdit(ByVal combo As DevExpress.XtraEditors.LookUpEdit, ByVal comboListSource As Object,
                              ByVal ValueMember As String, ByVal DisplayMember As String, ByVal DataSource As Object,
            ByVal DataField As String, ByVal caption As String)

        Dim bind As New BindingSource
        bind.DataSource = comboListSource
        combo.DataBindings.Clear()
        If IsNothing(comboListSource) = False Then
            Try
                combo.DataBindings.Add("EditValue", DataSource, DataField)
                combo.Properties.DataSource = bind
                combo.Properties.ValueMember = ValueMember
                combo.Properties.DisplayMember = DisplayMember
                ' The column is appended, so each call adds one more column to those already on
                ' the editor.
                combo.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(DisplayMember, caption))
                combo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
                combo.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
                combo.Properties.AutoSearchColumnIndex = 1
            Catch ex As Exception        ' eDatasource Nothing
                ' Errors go to ChyboveHlaseni only when IsIDE returns True; otherwise they are
                ' ignored silently.
                If IsIDE() Then
                    ChyboveHlaseni(ex.ToString)
                End If
            End Try
        End If
    End Sub


    ''' <summary>
    ''' A Nothing object deletes the prefix file instead of writing it, and a failed delete, for
    ''' example of a missing file, is ignored.
    ''' </summary>
    Sub ObjectToXML(ByVal obj As Object, ByVal Prefix As String)
        If IsNothing(obj) Then
            Try
                Kill(My.Application.Info.DirectoryPath & "\" & Prefix & ".xml")
            Catch
            End Try
            Exit Sub
        End If
        Dim mySerializer As XmlSerializer = New XmlSerializer(obj.GetType)
        ' StreamWriter overwrites an existing file, and serialization errors propagate to the
        ' caller in this overload.
        Using myWriter As StreamWriter = New StreamWriter(My.Application.Info.DirectoryPath & "\" & Prefix & ".xml")
            mySerializer.Serialize(myWriter, obj)
            myWriter.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same as the prefix overload but with an explicit file; here a Nothing object deletes myFile.
    ''' </summary>
    Sub ObjectToXML(ByVal obj As Object, ByVal myFile As IO.FileInfo)
        If IsNothing(obj) Then
            Try
                Kill(myFile.FullName)
            Catch
            End Try
            Exit Sub
        End If
        ' Write errors are reported, so the user knows that the file was not saved.
        Try
            Dim mySerializer As XmlSerializer = New XmlSerializer(obj.GetType)
            Using myWriter As StreamWriter = New StreamWriter(myFile.FullName)
                mySerializer.Serialize(myWriter, obj)
                myWriter.Close()
            End Using
        Catch ex As Exception
            'pro podporu - chyba zapisu xml
            ChyboveHlaseni(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reads the file that ObjectToXML wrote for the same prefix; a missing file or XML that does
    ''' not fit objtype gives Nothing, so callers must check the result.
    ''' </summary>
    Function ObjectFromXML(ByVal objtype As Type, ByVal Prefix As String)
        Dim mySerializer As XmlSerializer = New XmlSerializer(objtype)
        Dim myReader As StreamReader = Nothing
        Try
            myReader = New StreamReader(My.Application.Info.DirectoryPath & "\" & Prefix & ".xml")
            Dim obj As Object = mySerializer.Deserialize(myReader)
            myReader.Close()
            Return obj
        Catch ex As Exception
            Return Nothing
        Finally
            ' Closing in Finally keeps the file from staying open when Deserialize throws; closing
            ' a reader that is already closed is harmless.
            If myReader IsNot Nothing Then myReader.Close()
        End Try
    End Function
    ''' <summary>
    ''' Errors from GetFiles or File.Create are raised before the Try, so the caller sees them;
    ''' otherwise the function returns True once every file is written.
    ''' </summary>
    Public Function ZipIt(ByVal SourceDir As String, ByVal ArchiveName As String, ByVal FilesWildCard As String) As Boolean
        Dim SourceFiles() As String = IO.Directory.GetFiles(SourceDir, FilesWildCard)
        Dim strmZipOuputStream As ICSharpCode.SharpZipLib.Zip.ZipOutputStream
        strmZipOuputStream = New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(IO.File.Create(ArchiveName))
        ' Compression level 5 sits midway on the 0 to 9 scale, and the Password property protects
        ' the entries with a fixed string.
        strmZipOuputStream.SetLevel(5)
        strmZipOuputStream.Password = "ZIP_PASSWORD_PLACEHOLDER"

        Try
            For Each Filename As String In SourceFiles
                Dim objFileInfo As New System.IO.FileInfo(Filename)
                Using objFileStream As IO.FileStream = System.IO.File.OpenRead(Filename)

                    ' The upper bound is Length minus 1 because VB array bounds are inclusive, so
                    ' a 10-byte file gets a 10-element buffer; an empty file gives bound -1, a
                    ' zero-length array.
                    Dim intBufferSize As Integer = objFileStream.Length - 1
                    Dim buffer(intBufferSize) As Byte
                    objFileStream.Read(buffer, 0, buffer.Length)

                    ' Entries are named by file name only, so the archive is flat, and each entry
                    ' is stamped with the time of zipping rather than the file's own date.
                    Dim objZipEntry As New ICSharpCode.SharpZipLib.Zip.ZipEntry(objFileInfo.Name)
                    objZipEntry.DateTime = DateTime.Now
                    objZipEntry.Size = objFileStream.Length()
                    objFileStream.Close()
                    strmZipOuputStream.PutNextEntry(objZipEntry)
                    strmZipOuputStream.Write(buffer, 0, buffer.Length)
                End Using
            Next
            strmZipOuputStream.Finish()
        Finally
            strmZipOuputStream.Close()
        End Try
        Return True
    End Function
    <System.Runtime.CompilerServices.Extension>
    Function Prvniho(ByVal DAtum As Date) As Date
        ' DateSerial drops the time of day, so the 17th of a month at 14:30 gives the 1st at
        ' midnight.
        Return DateSerial(Year(DAtum), Month(DAtum), 1)
    End Function

    <System.Runtime.CompilerServices.Extension>
    Function Posledniho(ByVal DAtum As Date) As Date
        ' DaysInMonth covers leap years: month 2 of a leap year gives day 29 at midnight.
        Return DateSerial(Year(DAtum), Month(DAtum), DateTime.DaysInMonth(Year(DAtum), Month(DAtum)))
    End Function

    ' Am.Datum asks valueDate for the date part alone (frmBeginKlient2.Pece80HodinZamky.vb); an empty value gives Nothing.
    Public Enum Am
        Datum
    End Enum

    <System.Runtime.CompilerServices.Extension>
    Function valueDate(ByVal DAtum As Date?, ByVal jak As Am) As Date
        ' The time is cut off; an empty value yields the default Date at midnight, and jak is not
        ' read.
        Return DAtum.GetValueOrDefault().Date
    End Function

    Function PosledniSekunda(mesic As Integer, rok As Integer) As Date
        ' The parameter order is month, then year; adding one month to the 1st and taking away one
        ' second gives 23:59:59 on the month's last day.
        Return DateAdd("s", -1, DateAdd("m", 1, DateSerial(rok, mesic, 1)))
    End Function
    Function PosledniSekundaDen(datum As Date) As Date
        ' Starting from midnight of datum, adding one day and taking away one second gives
        ' 23:59:59 on the same day, for use as an inclusive upper bound.
        Return DateAdd("s", -1, DateAdd("d", 1, datum.Date))
    End Function

End Module
