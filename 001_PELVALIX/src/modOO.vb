' Fills office documents with the data of one record, driving LibreOffice/OpenOffice through its
' UNO COM bridge or Word through COM automation. A generator resolves a template, opens a new
' document from it, and writes each public property of the record R at a bookmark named after the
' lowercased property name. The same value also goes to that name with the suffix "2". It then
' fills optional sub-tables of rows and may save the result. The Zalozky routines first build a
' helper template with one bookmark per property and then run the matching generator on it. The
' grid exports copy a DevExpress GridView's visible columns into a new spreadsheet. The public
' LibreOffice entry points call a private worker and then force garbage collection, so the COM
' wrappers the worker held get released.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Reflection
Imports System.Text.RegularExpressions

Module modOO
    ''' <summary>
    ''' Writes strText into the cell named like "A1" of a UNO text table, at a new cursor created on
    ''' that cell. Passing False as the absorb flag of insertString inserts the string rather than
    ''' replacing the cursor's range. ZalozkyOOOpriv uses it for the header and for the property
    ''' names in column A.
    ''' </summary>
    Public Sub insertTextIntoCell(ByRef strCellName, ByRef strText, ByRef objTable)

        Dim objCellText
        Dim objCellCursor

        objCellText = objTable.getCellByName(strCellName)
        objCellCursor = objCellText.createTextCursor()
        objCellText.insertString(objCellCursor, strText, False)

        ' This only clears the local reference. The COM object itself is released by the
        ' collection loop in the public wrappers.
        objCellCursor = Nothing

    End Sub

    ''' <summary>
    ''' Adds a bookmark named strBookmarkName spanning a cursor in the given table cell. The
    ''' bookmark has to be created by the owning document's createInstance, because text content is
    ''' made by the document, not by the table. Absorb True lets the bookmark take the cursor's
    ''' range. ZalozkyOOOpriv puts one such bookmark per property in column B, and
    ''' GenerujDokumentOOPriv later finds it through MoveToBookmark.
    ''' </summary>
    Sub insertBookmarkIntoCell(ByRef strCellName, ByRef strBookmarkName, ByRef objTable, ByRef objDocument)

        Dim objCellText
        Dim objCellCursor
        Dim objBookmark
        Dim objCell

        objCell = objTable.getCellByName(strCellName)
        objCellText = objCell.createTextCursor()
        objBookmark = objDocument.createInstance("com.sun.star.text.Bookmark")
        objBookmark.Name = strBookmarkName

        objCell.insertTextContent(objCellText, objBookmark, True)

        objBookmark = Nothing
        objCellText = Nothing
        objCell = Nothing

    End Sub

    ''' <summary>
    ''' Probes for LibreOffice/OpenOffice by creating the UNO service manager through COM. Any
    ''' exception counts as not installed. Success returns True, and the created object is not kept.
    ''' Every LibreOffice routine here calls this before doing any work.
    ''' </summary>
    Function IsOOOInstalled() As Boolean
        IsOOOInstalled = False
        Try
            Dim oServManager
            oServManager = CreateObject("com.sun.star.ServiceManager")
            IsOOOInstalled = True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Probes for Word by creating its application object and quitting it straight away, so the
    ''' check leaves no instance running. An exception during creation or during quit returns False.
    ''' </summary>
    Function IsWordInstalled() As Boolean
        IsWordInstalled = False
        Try
            Dim oAplikace
            oAplikace = CreateObject("Word.Application")
            If Err.Number <> 0 Then
                IsWordInstalled = False
            Else
                IsWordInstalled = True
            End If
            oAplikace.quit()
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Moves the controller's view cursor to the anchor of the named bookmark and returns True, or
    ''' returns False when the document has no such bookmark. The .uno:InsertText and .uno:Delete
    ''' dispatches that follow act at the view cursor, so this call decides where each value lands.
    ''' Callers write it first in AndAlso conditions, so the cursor moves even when the property
    ''' check after it fails and nothing is inserted.
    ''' </summary>
    Function MoveToBookmark(ByRef objDocument, ByRef objController, ByRef Name) As Object
        Dim objVC, objRangeAnchor
        If objDocument.Bookmarks.hasByName(Name) = True Then
            objRangeAnchor = objDocument.Bookmarks.getByName(Name).getAnchor()
            objVC = objController.getViewCursor()
            objVC.gotoRange(objRangeAnchor, False)
            objVC.setVisible(True)
            MoveToBookmark = True
        Else
            MoveToBookmark = False
        End If

        objVC = Nothing
        objRangeAnchor = Nothing
    End Function

    ''' <summary>
    ''' Runs the worker, then repeats garbage collection and waits for finalizers until the interop
    ''' marshaller reports no COM objects pending cleanup. The worker holds all its late-bound UNO
    ''' references in local variables. Those references only become collectable once the worker has
    ''' returned, which is why the work sits in a separate method.
    ''' </summary>
    Public Sub GenerujDokumentOO(ByRef AskForTemplate As clsKonfiguraceUser.AskForTemplateEnum,
                                 Optional ByVal Template As String = "",
                                 Optional ByVal R As Object = Nothing,
                                 Optional ByRef rSub As Object = Nothing,
                                 Optional ByRef SubTableName As String = "",
                                 Optional ByRef SaveAs As String = "")
        GenerujDokumentOOPriv(AskForTemplate, Template, R, rSub, SubTableName, SaveAs)
        Do
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Loop While Runtime.InteropServices.Marshal.AreComObjectsAvailableForCleanup()
    End Sub
    ''' <summary>
    ''' Steps run in a fixed order. It checks the installation, resolves the template according to
    ''' AskForTemplate, checks that the file exists, and opens a new document from it. It then fills
    ''' the per-property bookmarks and the composite bookmarks, then the sub-tables, and finally
    ''' stores the result if SaveAs is given. When R is Nothing the document is only opened from the
    ''' template and left for the user. Without SaveAs the filled document also stays open.
    ''' </summary>
    Private Sub GenerujDokumentOOPriv(ByRef AskForTemplate As clsKonfiguraceUser.AskForTemplateEnum,
                                Optional ByVal Template As String = "",
                                Optional ByVal R As Object = Nothing,
                                Optional ByRef rSub As Object = Nothing,
                                Optional ByRef SubTableName As String = "",
                                Optional ByRef SaveAs As String = "")

        Dim objCore, objDocument, objDocFrame, objDispatch, objRows, objController
        Dim objCell, objFile, objTables, objTable, objCellCursor, objCursor
        Dim CellValue As String
        Dim myOpenFileDialog As OpenFileDialog
        Dim objBookmark, cntCell, objCellText, LucasoveCislo
        Dim objDesktop, StoreProps()

        ' cestaksablonam, the template folder, is both the dialog's start folder and the folder
        ' where a SaveAs result is written.
        Dim myUserSettings As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton()

        ' An upper bound of -1 gives an empty array, which is passed as the empty property
        ' sequence to loadComponentFromURL and storeToURL.
        ReDim StoreProps(-1)

        If Not IsOOOInstalled() Then
            modul.InformacniHlaseni("Program zjistil, že nemáte na počítači nainstalován kancelářský balík OpenOffice.org ani LibreOffice. Ten je třeba pro generování Smluv a karet klienta. OpenOffice.org najdete na instalačním CD k programu nebo jej můžete stáhnout z internetu na stránkách http://www.openoffice.cz. Nebo můžete v Možnostech přepnout na M$ Word.")
            Exit Sub
        End If

        ' AFTAlways shows the dialog even when the caller passed a valid Template. Cancel leaves
        ' the method without any message.
        If AskForTemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTAlways Then
            myOpenFileDialog = frmStart.dlgBackupOpen
            myOpenFileDialog.CheckFileExists = True
            myOpenFileDialog.CheckPathExists = True
            myOpenFileDialog.InitialDirectory = myUserSettings.cestaksablonam
            myOpenFileDialog.Filter = "Šablona Open Office Writer (*.stw;*.ott)|*.stw;*.ott"
            myOpenFileDialog.Title = "Zvolte šablonu"
            If myOpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            Template = myOpenFileDialog.FileName
        ElseIf AskForTemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTIfNotAvailable And (Template = "" Or (Template <> "" And Dir(Template) = "")) Then
            myOpenFileDialog = frmStart.dlgBackupOpen
            myOpenFileDialog.CheckFileExists = True
            myOpenFileDialog.CheckPathExists = True
            myOpenFileDialog.InitialDirectory = myUserSettings.cestaksablonam
            myOpenFileDialog.Filter = "Šablona Open Office Writer (*.stw;*.ott)|*.stw;*.ott"
            myOpenFileDialog.Title = "Zvolte šablonu"
            If myOpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            Template = myOpenFileDialog.FileName
        End If


        ' These checks still catch an empty or missing path in modes that skipped the dialog.
        If Template = "" Then
            modul.ChyboveHlaseni("Šablona nebyla nalezena. Nemohu vyexportovat do LibreOffice.")
            Exit Sub
        End If

        If Dir(Template) = "" Then
            modul.ChyboveHlaseni("Uvedený soubor se šablonou '" & Template & "' neexistuje. Nemohu vyexportovat do LibreOffice.")
            Exit Sub
        End If

        Template = Replace(Template, "\", "/")

        objCore = CreateObject("com.sun.star.ServiceManager")

        objDesktop = objCore.createInstance("com.sun.star.frame.Desktop")

        ' The "_blank" frame opens a new window. Loading a template this way gives a new untitled
        ' document based on it, so the template file itself is not changed.
        ' OtevritSablonuOOOProUpravy differs by passing AsTemplate False.
        objDocument = objDesktop.loadComponentFromURL("file:///" & Template, "_blank", 0, StoreProps)

        objController = objDocument.getCurrentController()
        objDocFrame = objController.getFrame()

        ' DispatchHelper runs UI commands against the document's frame. That is how text reaches
        ' the view cursor positioned by MoveToBookmark.
        objDispatch = objCore.createInstance("com.sun.star.frame.DispatchHelper")

        If Err.Number <> 0 Then
            modul.ChyboveHlaseni("Nepodařilo se spojit se s LibreOffice. Možná, že je nemáte nainstalované. Poslední chyba byla č. " & Err.Number & ", '" & Err.Description & "'.")
            Exit Sub
        End If  ' koec IF, znovu testuje Error a

        If Not R Is Nothing Then

            ' Each property's value is written at up to two bookmarks. Because a bookmark name can
            ' occur only once in a document, the "2" copy lets a template show the same value
            ' twice. For example, property JMENO targets "jmeno" and "jmeno2". Properties with no
            ' matching bookmark are skipped silently.
            For Each oProperty As System.Reflection.PropertyInfo In R.GetType().GetProperties
                Dim TextObchod As Object = oProperty.GetValue(R, Nothing)
                Dim TextOO = Replace(LCase(oProperty.Name), ".", "_")
                If MoveToBookmark(objDocument, objController, TextOO) Then

                    ' DBNull becomes an empty string, and DateTime uses ToShortDateString in the
                    ' current culture. Every other value goes through CStr.
                    If IsDBNull(TextObchod) Then
                        CellValue = ""
                    Else
                        If TypeOf TextObchod Is DateTime Then
                            Dim d As Date
                            d = CType(TextObchod, Date)
                            CellValue = d.ToShortDateString
                        Else
                            CellValue = CStr(TextObchod)
                        End If
                    End If
                    ' InsertText takes a single PropertyValue named "Text" and types it at the
                    ' view cursor, as if entered in the window.
                    objDispatch.executeDispatch(objDocFrame, ".uno:InsertText", "", 0, New Object() {MakePropertyValue("Text", CellValue)})
                End If ' MoveToBookmark End If

                ' The suffix is added before dots are replaced. For a property PSC this yields
                ' "psc2", which the block further down targets again when R has a PSC property.
                Dim TextOO2 = Replace(LCase(oProperty.Name) & "2", ".", "_")

                If MoveToBookmark(objDocument, objController, TextOO2) Then

                    If IsDBNull(TextObchod) Then
                        CellValue = ""
                    Else
                        If TypeOf TextObchod Is DateTime Then
                            Dim d As Date
                            d = CType(TextObchod, Date)
                            CellValue = d.ToShortDateString
                        Else
                            CellValue = CStr(TextObchod)
                        End If
                    End If
                    objDispatch.executeDispatch(objDocFrame, ".uno:InsertText", "", 0, New Object() {MakePropertyValue("Text", CellValue)})

                End If ' MoveToBookmark End If
            Next ' Whis properties
            ' The "urcita_neurcita" bookmark receives a term phrase. Only a DUKONCENI of Nothing
            ' selects the indefinite form "neurčitou od" followed by DZAHAJENI. Any other value
            ' gives "určitou od" DZAHAJENI "do" DUKONCENI, with both dates as short date strings.
            If MoveToBookmark(objDocument, objController, "urcita_neurcita") AndAlso R.GetType().GetProperty("DUKONCENI") IsNot Nothing Then
                If IsNothing(R.DUKONCENI) Then
                    objDispatch.executeDispatch(objDocFrame, ".uno:InsertText", "", 0, New Object() {MakePropertyValue("Text", "neurčitou od " & CType(R.DZAHAJENI, Date).ToShortDateString)})
                Else
                    objDispatch.executeDispatch(objDocFrame, ".uno:InsertText", "", 0, New Object() {MakePropertyValue("Text", "určitou od " & CType(R.DZAHAJENI, Date).ToShortDateString & " do " & CType(R.DUKONCENI, Date).ToShortDateString)})
                End If
            End If

            ' When ZCJEDNACI is set, the "nahrazuje" bookmark gets a sentence naming the replaced
            ' contract and its ZDROZHODNUTI date, followed by a paragraph break. Otherwise a
            ' Delete command is dispatched at the bookmark instead of inserting text.
            If MoveToBookmark(objDocument, objController, "nahrazuje") AndAlso R.GetType().GetProperty("ZCJEDNACI") IsNot Nothing Then
                If Not IsNothing(R.ZCJEDNACI) Then
                    objDispatch.executeDispatch(objDocFrame, ".uno:InsertText", "", 0, New Object() {MakePropertyValue("Text", "Touto smlouvou se plně nahrazuje smlouva číslo " & CStr(R.ZCJEDNACI) & " ze dne " & CType(R.ZDROZHODNUTI, Date).ToShortDateString & ".")})
                    objDispatch.executeDispatch(objDocFrame, ".uno:InsertPara", "", 0, New Object() {})
                Else
                    objDispatch.executeDispatch(objDocFrame, ".uno:Delete", "", 0, New Object() {})
                End If
            End If

            ' The postcode is split as the first three and last two characters. For example, 12345
            ' is written as "123 45". A PSC of Nothing dispatches Delete at the bookmark instead.
            If (MoveToBookmark(objDocument, objController, "psc2") AndAlso R.GetType().GetProperty("PSC") IsNot Nothing) Then
                If Not IsNothing(R.PSC) Then
                    objDispatch.executeDispatch(objDocFrame, ".uno:InsertText", "", 0, New Object() {MakePropertyValue("Text", Left(R.PSC, 3) & " " & Right(R.PSC, 2))})
                Else
                    objDispatch.executeDispatch(objDocFrame, ".uno:Delete", "", 0, New Object() {})
                End If
            End If

            ' Subtabulka:
            If Not rSub Is Nothing Then
                ' With an empty SubTableName, rSub is converted to a list of
                ' SpSeznamUkonuOOOResult and fills up to three tables. "Úkony" gets all rows,
                ' "Úkony_O" the rows whose FAKULTATIVNI equals False, and "Úkony_F" those equal to
                ' True. PridejUkony does nothing for a table name the template lacks, so a
                ' template may contain any subset of the three.
                If SubTableName = "" Then
                    Dim rUkony As List(Of SpSeznamUkonuOOOResult)
                    Dim rUkony_o As List(Of SpSeznamUkonuOOOResult)
                    Dim rUkony_f As List(Of SpSeznamUkonuOOOResult)
                    rUkony = rSub
                    PridejUkony(objDocument, TableName:="Úkony", R:=rUkony)

                    rUkony_o = rUkony.Where(Function(x) x.FAKULTATIVNI = Not True).Select(Function(x) x).ToList
                    PridejUkony(objDocument, TableName:="Úkony_O", R:=rUkony_o)

                    rUkony_f = rUkony.Where(Function(x) x.FAKULTATIVNI = True).Select(Function(x) x).ToList
                    PridejUkony(objDocument, TableName:="Úkony_F", R:=rUkony_f)
                Else
                    ' A named sub-table is filled by the five-column PridejUkonyZapujcka, which
                    ' requires rSub to be a list of SpSmlouvaOZapujcceSubResult.
                    PridejUkonyZapujcka(objDocument, SubTableName, rSub)
                End If
            End If


            ' Saving happens only on this path, where R was given. storeToURL writes a copy with
            ' no extra properties, and Close(False) then closes the document.
            If SaveAs <> "" Then
                Dim FileNameOO As Object
                ' SaveAs is a bare name placed in the template folder with .odt appended. For
                ' example, folder D:\Tpl and SaveAs "karta" become D:/Tpl/karta.odt after the
                ' slash conversion.
                FileNameOO = IO.Path.Combine(myUserSettings.cestaksablonam, SaveAs) & ".odt"

                ' Nejsou povolená /, ale je to cesta. Převést.
                FileNameOO = Replace(FileNameOO, "\", "/")

                objDocument.storeToURL("file:///" + FileNameOO, StoreProps)
                objDocument.Close(False)
            End If

        End If  ' Not Predmet is Nothing

    End Sub

    ''' <summary>
    ''' Word counterpart of GenerujDokumentOOPriv with the same template resolution, using a Word
    ''' filter. It opens a visible Word instance with a new document based on the template and
    ''' writes the same two bookmark names per property. It has no composite bookmarks apart from
    ''' psc2, and it handles only the three "Úkony" tables. The document is left open after an
    ''' optional save.
    ''' </summary>
    Public Sub GenerujDokumentWord(ByRef AskForTemplate As clsKonfiguraceUser.AskForTemplateEnum,
                                 Optional ByVal Template As String = "",
                                 Optional ByVal R As Object = Nothing,
                                 Optional ByRef rSub As Object = Nothing,
                                 Optional ByRef SubTableName As String = "",
                                 Optional ByRef SaveAs As String = "")


        Dim oAplikace, oDokument, oBook, oPropert, oHodnoty, PropertyName, PropertyValue
        Dim myOpenFileDialog As OpenFileDialog
        Dim myUserSettings As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton()

        If Not IsWordInstalled() Then
            modul.ChyboveHlaseni("Program zjistil, že nemáte na počítači nainstalován kancelářský balík Microsoft Office. Ten je třeba pro generování Smluv a karet klienta, pokud zvolíte práci s tímto balíkem. Alternativně můžete použít LibreOffice.")
            Exit Sub
        End If

        If AskForTemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTAlways Then
            myOpenFileDialog = frmStart.dlgBackupOpen
            myOpenFileDialog.CheckFileExists = True
            myOpenFileDialog.CheckPathExists = True
            myOpenFileDialog.InitialDirectory = myUserSettings.cestaksablonam
            myOpenFileDialog.Filter = "Šablona Microsoft Word (*.dot;*.dotx)|*.dot;*.dotx"
            myOpenFileDialog.Title = "Zvolte šablonu"
            If myOpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            Template = myOpenFileDialog.FileName
        ElseIf AskForTemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTIfNotAvailable And (Template = "" Or (Template <> "" And Dir(Template) = "")) Then
            myOpenFileDialog = frmStart.dlgBackupOpen
            myOpenFileDialog.CheckFileExists = True
            myOpenFileDialog.CheckPathExists = True
            myOpenFileDialog.InitialDirectory = myUserSettings.cestaksablonam
            myOpenFileDialog.Filter = "Šablona Microsoft Word (*.dot;*.dotx)|*.dot;*.dotx"
            myOpenFileDialog.Title = "Zvolte šablonu"
            If myOpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            Template = myOpenFileDialog.FileName
        End If

        If Template = "" Then
            modul.ChyboveHlaseni("Šablona nebyla nalezena. Nemohu vyexportovat do aplikace Microsoft Word.")
            Exit Sub
        End If

        If Dir(Template) = "" Then
            modul.ChyboveHlaseni("Uvedený soubor se šablonou '" & Template & "' neexistuje. Nemohu vyexportovat do Microsoft Word.")
            Exit Sub
        End If

        Try
            oAplikace = CreateObject("Word.Application")
            With oAplikace
                .Visible = True
                ' Documents.Add with the template and False creates an ordinary document based on
                ' the template, not a new template.
                .Documents.Add(Template, False)
            End With
            If Err.Number <> 0 Then
                modul.ChyboveHlaseni("Nepodařilo se spojit se s MS Word. Možná, že nemáte nainstalované Microsoft Office. Poslední chyba byla č. " & Err.Number & ", '" & Err.Description & "'.")
                Exit Sub
            End If
        Catch ex As Exception
        End Try


        If Not R Is Nothing Then

            With oAplikace
                For Each oProperty As System.Reflection.PropertyInfo In R.GetType().GetProperties()
                    Try
                        Dim TextObchod As Object = oProperty.GetValue(R, Nothing)
                        Dim CellValue As String
                        If IsDBNull(TextObchod) Then
                            CellValue = ""
                        Else
                            If TypeOf TextObchod Is DateTime Then
                                Dim d As Date
                                d = CType(TextObchod, Date)
                                CellValue = d.ToShortDateString
                            Else
                                CellValue = CStr(TextObchod)
                            End If
                        End If
                        ' Vrací prázdný řetězec v případě DBNull.

                        With oAplikace
                            ' Setting a bookmark range's Text replaces the bookmark's content.
                            ' Both lines share one Try, so when the plain bookmark is missing the
                            ' exception also skips the "2" bookmark for that property.
                            .ActiveDocument.Bookmarks(Replace(LCase(oProperty.Name), ".", "_")).range.Text = CellValue
                            .ActiveDocument.Bookmarks(Replace(LCase(oProperty.Name) & "2", ".", "_")).range.Text = CellValue
                        End With
                    Catch ex As Exception
                        ' Taky se tady může méně více častěji vyskytnout chyba. Budeme ji umlčet
                    End Try
                Next
                ' This runs after the loop, so the formatted "123 45" postcode overwrites whatever
                ' the loop wrote into psc2.
                If R.GetType().GetProperty("PSC") IsNot Nothing Then
                    Try
                        .ActiveDocument.Bookmarks("psc2").range.Text = Left(R.PSC, 3) & " " & Right(R.PSC, 2)
                    Catch ex As Exception
                        ' Taky se tady může méně více častěji vyskytnout chyba. Budeme ji umlčet
                    End Try
                End If ' Konec podmínky existence vlastnosti 'PSC'
            End With

            ' Subtabulka
            If Not rSub Is Nothing AndAlso SubTableName = "" Then
                ' Word fills the three "Úkony" tables only when SubTableName is empty. A named
                ' sub-table passed here is ignored.
                Dim rUkony As List(Of SpSeznamUkonuOOOResult)
                rUkony = rSub
                Dim rUkony_o As List(Of SpSeznamUkonuOOOResult)
                Dim rUkony_f As List(Of SpSeznamUkonuOOOResult)
                PridejUkonyWord(objDocument:=oAplikace.activedocument, TableName:="Úkony", R:=rUkony)
                rUkony_o = rUkony.Where(Function(x) x.FAKULTATIVNI = Not True).Select(Function(x) x).ToList
                PridejUkonyWord(objDocument:=oAplikace.activedocument, TableName:="Úkony_O", R:=rUkony_o)
                rUkony_f = rUkony.Where(Function(x) x.FAKULTATIVNI = True).Select(Function(x) x).ToList
                PridejUkonyWord(objDocument:=oAplikace.activedocument, TableName:="Úkony_F", R:=rUkony_f)
            End If

            If SaveAs <> "" Then
                ' SaveAs is passed to Word as given. Unlike the LibreOffice path, it is not joined
                ' to the template folder and gets no extension added here.
                oAplikace.ActiveDocument.SaveAs(FileName:=SaveAs)
            End If

        End If  ' Není NULL

    End Sub


    ''' <summary>
    ''' Builds a UNO PropertyValue struct with Bridge_GetStruct on a newly created service manager.
    ''' Dispatch calls and loadComponentFromURL expect these structs inside their Object argument
    ''' arrays. Each call creates its own service manager object, and the one-element array only
    ''' holds the struct before it is returned.
    ''' </summary>
    Public Function MakePropertyValue(ByRef cName, ByRef uValue) As Object
        Dim oCoreReflection, oStruct(), oSimpleFileAccess

        ReDim oStruct(0)
        oCoreReflection = CreateObject("com.sun.star.ServiceManager")
        ' get the structure Property Value
        oStruct(0) = oCoreReflection.Bridge_GetStruct("com.sun.star.beans.PropertyValue")
        oStruct(0).Name = cName
        oStruct(0).Value = uValue
        MakePropertyValue = oStruct(0)

    End Function

    ''' <summary>
    ''' Opens the template file itself for editing in LibreOffice by passing AsTemplate False,
    ''' instead of a new document derived from it. Nazev is ByRef, so the caller's string comes back
    ''' with forward slashes.
    ''' </summary>
    Public Sub OtevritSablonuOOOProUpravy(ByRef Nazev As String)

        Dim objCore, objDesktop, objDocument, StoreProps()

        Try
            ReDim StoreProps(0)

            Nazev = Replace(Nazev, "\", "/")

            objCore = CreateObject("com.sun.star.ServiceManager")

            objDesktop = objCore.createInstance("com.sun.star.frame.Desktop")

            objDocument = objDesktop.loadComponentFromURL("file:///" & Nazev, "_blank", 0, New Object() {MakePropertyValue("AsTemplate", False)})

            If Err.Number <> 0 Then
                modul.ChyboveHlaseni("Nepodařilo se spojit se s LibreOffice. Možná, že je nemáte nainstalované. Poslední chyba byla č. " & Err.Number & ", '" & Err.Description & "'.")
            End If

        Catch ex As Exception
            modul.ChyboveHlaseni("Nepodařilo se otevřít šablonu v LibreOffice. " & ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Opens the file with Documents.Open, so a .dot or .dotx opens as the template file rather
    ''' than as a new document. Word stays visible for the user, and only the local reference is
    ''' cleared.
    ''' </summary>
    Public Sub OtevritSablonuWordProUpravy(ByRef Nazev As String)
        Dim oAplikace

        oAplikace = CreateObject("Word.Application")
        oAplikace.Visible = True
        oAplikace.Documents.Open(Filename:=Nazev)
        oAplikace = Nothing

    End Sub   '/Word  - Podpora

    ''' <summary>
    ''' Inserts R.Count rows at index 1, which keeps the header at row 0. Rows that were at index 1
    ''' and below move down. The new rows are filled from index 1 with KOD, NAZEV, POCET, PUJCOVNE
    ''' and DATUM through NTS, in columns 0 to 4. getCellByPosition takes the column first and the
    ''' row second, both zero-based. Every cell has its own Try, so a failure skips only that cell.
    ''' </summary>
    Public Sub PridejUkonyZapujcka(ByRef objDocument As Object, ByRef TableName As String, ByRef R As List(Of SpSmlouvaOZapujcceSubResult))

        Dim objCellText, objCellCursor
        Dim objCell, objTables, objTable, objRows As Object, cntCell As Short

        If objDocument.TextTables.hasByName(TableName) Then
            objTable = objDocument.TextTables.getByName(TableName)

            objRows = objTable.GetRows()
            Dim cntRow As Integer = R.Count

            objRows.InsertByIndex(1, R.Count)
            cntCell = 1
            For Each r1 As SpSmlouvaOZapujcceSubResult In R

                ' #1 sloupec
                Try
                    objCell = objTable.getCellByPosition(0, cntCell)
                    If Err.Number = 0 Then
                        objCellText = objCell.createTextCursor()
                        objCell.insertString(objCellText, NTS(r1.KOD), True)
                    End If
                Catch ex As Exception
                End Try

                ' #2 sloupec
                Try
                    objCell = objTable.getCellByPosition(1, cntCell)
                    If Err.Number = 0 Then
                        objCellText = objCell.createTextCursor()
                        objCell.insertString(objCellText, NTS(r1.NAZEV), True)
                    End If
                Catch ex As Exception
                End Try

                ' #3 sloupec
                Try
                    objCell = objTable.getCellByPosition(2, cntCell)
                    If Err.Number = 0 Then
                        objCellText = objCell.createTextCursor()
                        objCell.insertString(objCellText, NTS(r1.POCET), True)
                    End If
                Catch ex As Exception
                End Try

                ' #4 sloupec
                Try
                    objCell = objTable.getCellByPosition(3, cntCell)
                    If Err.Number = 0 Then
                        objCellText = objCell.createTextCursor()
                        objCell.insertString(objCellText, NTS(r1.PUJCOVNE), True)
                        ' Applies number format key 102 to the inserted price cell, the same key
                        ' PridejUkony uses for CENA.
                        objCell.setPropertyValue("NumberFormat", 102)
                    End If
                Catch ex As Exception
                End Try

                ' #5 sloupec
                Try
                    objCell = objTable.getCellByPosition(4, cntCell)
                    If Err.Number = 0 Then
                        objCellText = objCell.createTextCursor()
                        objCell.insertString(objCellText, NTS(r1.DATUM), True)
                    End If
                Catch ex As Exception
                End Try

                ' The row counter advances once per item, whatever happened to its cells, so the
                ' rows stay aligned with the items of R.
                cntCell += 1
            Next
        End If
    End Sub


    ''' <summary>
    ''' Expects the named table to have a single row and fills from row 0, so that row serves as the
    ''' first item row rather than a header. Inserting R.Count - 1 rows makes the row count equal
    ''' R.Count. For example, 4 items insert 3 rows and fill rows 0 to 3. An empty list inserts
    ''' nothing and leaves row 0 unchanged. Columns are NAZEV, CETNOST, CENA with format key 102,
    ''' and JEDNOTKA.
    ''' </summary>
    Public Sub PridejUkony(ByRef objDocument As Object, ByRef TableName As String, ByRef R As List(Of SpSeznamUkonuOOOResult))

        Dim objCellText, objCellCursor
        Dim objCell, objTables, objTable, objRows As Object, cntCell As Short

        If objDocument.TextTables.hasByName(TableName) Then
            objTable = objDocument.TextTables.getByName(TableName)

            objRows = objTable.GetRows()

            ' Only the three "Úkony" table names are filled here. Any other name is looked up but
            ' left untouched.
            If TableName = "Úkony" Or TableName = "Úkony_O" Or TableName = "Úkony_F" Then

                ' Přidávat až od druhého řádku zde. První řádek se defaultně vytvoří a je jen jeden. 
                ' Nerozšiřuje se. Kubicky tu vytvaří buňky. Funkční s tím, že se vitsuje první řádek.
                If R.Count > 1 Then
                    objRows.InsertByIndex(1, R.Count - 1)
                End If
                cntCell = 0
                For Each r1 As SpSeznamUkonuOOOResult In R

                    ' #1 sloupec
                    Try
                        objCell = objTable.getCellByPosition(0, cntCell)
                        If Err.Number = 0 Then
                            objCellText = objCell.createTextCursor()
                            objCell.insertString(objCellText, NTS(r1.NAZEV), True)
                        End If
                    Catch ex As Exception
                    End Try

                    ' #2 sloupec
                    Try
                        objCell = objTable.getCellByPosition(1, cntCell)
                        If Err.Number = 0 Then
                            objCellText = objCell.createTextCursor()
                            objCell.insertString(objCellText, NTS(r1.CETNOST), True)
                        End If
                    Catch ex As Exception
                    End Try

                    ' #3 sloupec
                    Try
                        objCell = objTable.getCellByPosition(2, cntCell)
                        If Err.Number = 0 Then
                            objCellText = objCell.createTextCursor()
                            objCell.insertString(objCellText, NTS(r1.CENA), True)
                            objCell.setPropertyValue("NumberFormat", 102)
                        End If
                    Catch ex As Exception
                    End Try

                    ' #4 sloupec
                    Try
                        objCell = objTable.getCellByPosition(3, cntCell)
                        If Err.Number = 0 Then
                            objCellText = objCell.createTextCursor()
                            objCell.insertString(objCellText, NTS(r1.JEDNOTKA), True)
                        End If
                    Catch ex As Exception
                    End Try

                    cntCell += 1
                Next
            End If
        End If

        objCellText = Nothing
        objCell = Nothing
        objRows = Nothing
        objTable = Nothing

    End Sub

    ''' <summary>
    ''' Removes every whitespace character, including spaces inside the text. The "\s*" pattern also
    ''' matches empty positions, but replacing those with "" changes nothing.
    ''' </summary>
    Function RemoveWhitespace(in_string As String) As String
        Dim r As New Regex("\s*")
        Return r.Replace(in_string, "")
    End Function
    ''' <summary>
    ''' Looks for the target Word table by its top-left cell text rather than by a name. Every table
    ''' whose first cell, stripped of whitespace, equals TableName is filled. Rows.Add(objRow)
    ''' inserts a copy before the first row, R.Count - 1 times, and rows 1 to R.Count are then
    ''' written. This overwrites the marker cell with the first item's NAZEV. An empty list adds no
    ''' rows and writes nothing, so the marker text stays.
    ''' </summary>
    Public Sub PridejUkonyWord(ByVal objDocument As Object, ByRef TableName As String, ByRef R As List(Of SpSeznamUkonuOOOResult))
        Dim objTable, objRow
        Dim iCount As Integer
        Dim text As String

        iCount = 1

        For Each objTable In objDocument.Content.Tables

            text = RemoveWhitespace(objTable.Cell(1, 1).Range.Text)
            ' A Word cell's text ends with Chr(13) and Chr(7). RemoveWhitespace strips the
            ' Chr(13), and Left drops the trailing Chr(7). A cell typed as "Úkony_O" therefore
            ' compares equal to "Úkony_O".
            If Left(text, Len(text) - 1).Equals(TableName) Then      ' prevedu objTable.Cell(1, 1).Range.Text na String, vymazu prazdne znaky, 
                objRow = objTable.rows.first      ' vymazu posledni znak "Chr(13)" z retezce
                For iCount = 2 To R.Count Step 1
                    objTable.Rows.Add(objRow)
                Next iCount

                iCount = 1
                For Each r1 As SpSeznamUkonuOOOResult In R
                    Try
                        objTable.Cell(iCount, 1).Range.Text = NTS(r1.NAZEV)
                    Catch ex As Exception
                    End Try
                    Try
                        objTable.Cell(iCount, 2).Range.Text = NTS(r1.CETNOST)
                    Catch ex As Exception
                    End Try
                    ' Pokud je uveden clen cetnosti, je potreba provest parse a doplnit hodnotu (pokud neni uvedena)
                    Try
                        ' CENA is parsed with Decimal.TryParse in the current culture and printed
                        ' with the "C" currency format of that culture. A value that fails to
                        ' parse leaves dcPrize at 0 and prints as a zero amount, while a CENA of
                        ' Nothing leaves the cell empty.
                        If r1.CENA IsNot Nothing Then
                            Dim dcPrize As Decimal = 0
                            Decimal.TryParse(r1.CENA, dcPrize)
                            objTable.Cell(iCount, 3).Range.Text = dcPrize.ToString("C")
                        Else
                            objTable.Cell(iCount, 3).Range.Text = ""
                        End If
                    Catch ex As Exception
                    End Try

                    Try
                        objTable.Cell(iCount, 4).Range.Text = NTS(r1.JEDNOTKA)
                    Catch ex As Exception
                    End Try
                    iCount = iCount + 1
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same collection loop as GenerujDokumentOO, run after the bookmark-template worker returns.
    ''' </summary>
    Public Sub ZalozkyOOO(ByVal R As Object, ByVal myUserSettings As clsKonfiguraceUser)
        ZalozkyOOOpriv(R, myUserSettings)
        Do
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Loop While Runtime.InteropServices.Marshal.AreComObjectsAvailableForCleanup()
    End Sub
    ''' <summary>
    ''' Produces a guide to the available bookmarks. It creates a new Writer document with a heading
    ''' and a two-column table holding one row per property plus a header. Each lowercased property
    ''' name goes in column A, and a bookmark of that name goes in column B. The document is stored
    ''' as __zalozky__.stw in the template folder, closed, and reopened through GenerujDokumentOO
    ''' with AFTNever, which fills column B with R's values. For example, 12 properties give 13
    ''' rows, with names in A2 to A13.
    ''' </summary>
    Private Sub ZalozkyOOOpriv(ByVal R As Object, ByVal myUserSettings As clsKonfiguraceUser)

        Dim objCore, objDokument, objDispatch, objRows, objController, StoreProps()
        Dim objCell, objFile, zaznamy, cntCell, objTables, objTable, objDocFrame, objCellCursor
        Dim objBookmark, objBookmark2, LucasoveCislo, i, DataTab()
        Dim j As Integer, objPomError, strResult
        Dim FileName As String, objMyDialog, objDesktop
        Dim objCellText
        Dim objText

        ReDim StoreProps(-1)

        If Not IsOOOInstalled() Then
            modul.ChyboveHlaseni("Program zjistil, že nemáte na počítači nainstalován kancelářský balík LibreOffice. Ten je třeba pro generování Smluv a karet klienta. LibreOffice najdete na instalačním CD k programu nebo jej můžete stáhnout z internetu na stránkách https://cs.libreoffice.org")
            Exit Sub
        End If

        Try
            objCore = CreateObject("com.sun.star.ServiceManager")

            objDesktop = objCore.createInstance("com.sun.star.frame.Desktop")

            ' private:factory/swriter creates an empty new Writer document, with no file behind
            ' it.
            objDokument = objDesktop.loadComponentFromURL("private:factory/swriter", "_blank", 0, StoreProps)
            objDocFrame = objDokument.getCurrentController().getFrame()

            objDispatch = objCore.createInstance("com.sun.star.frame.DispatchHelper")

            objText = objDokument.GetText()
            objCellCursor = objText.createTextCursor()
            ' Nadpis stránky jako nadpis, smooth lines
            objDispatch.executeDispatch(objDocFrame, ".uno:InsertText", "", 0, New Object() {MakePropertyValue("Text", "Aktuální záložky, které můžete použít")})

            ' přidáme tabulku a vyplníme hlavičku
            objTable = objDokument.createInstance("com.sun.star.text.TextTable")

            ' Initialize has to run before the table is inserted into the text. The row count is
            ' the number of properties plus the header row.
            objTable.Initialize(R.GetType().GetProperties.Count + 1, 2)
            objText.insertTextContent(objCellCursor, objTable, False)
            insertTextIntoCell("A1", "Záložka", objTable)
            insertTextIntoCell("B1", "Ukázka", objTable)

            i = 0
            For Each oProperty As System.Reflection.PropertyInfo In R.GetType().GetProperties
                Dim TextObchod As Object = oProperty.GetValue(R, Nothing)

                ' Cell names are built from the row number, which is offset by 2 because row 1 is
                ' the header.
                insertTextIntoCell("A" & CStr(i + 2), LCase(oProperty.Name), objTable)
                insertBookmarkIntoCell("B" & CStr(i + 2), LCase(oProperty.Name), objTable, objDokument)
                i = i + 1
            Next

            FileName = IO.Path.Combine(myUserSettings.cestaksablonam, "__zalozky__.stw")
            FileName = Replace(FileName, "\", "/")

            objDokument.storeToURL("file:///" & FileName, StoreProps)
            objDokument.Close(False)
            objCore = Nothing

            If Err.Number <> 0 Then
                modul.ChyboveHlaseni("Nepodařilo se spojit se s LibreOffice. Možná, že je nemáte nainstalované. Poslední chyba byla č. " & Err.Number & ", '" & Err.Description & "'.")
                Exit Sub
            End If  ' koec IF, znovu testuje Error a
        Catch ex As Exception
            ' Šablonu se nepodařilo vytvořit, dokument se zavře a generování se nespustí.
            modul.ChyboveHlaseni("Nepodařilo se vytvořit šablonu se záložkami. " & ex.Message)
            ' On failure the half-built document is closed without saving, and generation never
            ' starts.
            If objDokument IsNot Nothing Then
                Try
                    objDokument.Close(False)
                Catch ex2 As Exception
                End Try
            End If
            Exit Sub
        End Try

        ' The backslash path is fine here because GenerujDokumentOO converts the slashes itself.
        ' This call goes through the public wrapper, so its collection loop runs before
        ' ZalozkyOOO's own loop.
        GenerujDokumentOO(AskForTemplate:=clsKonfiguraceUser.AskForTemplateEnum.AFTNever, Template:=IO.Path.Combine(myUserSettings.cestaksablonam, "__zalozky__.stw"), R:=R)
    End Sub

    ''' <summary>
    ''' Word version of ZalozkyOOOpriv. It builds a visible new document with a property-name and
    ''' bookmark table, saves it as __zalozky__.dot in the template folder, and quits Word. It then
    ''' reopens the file with GenerujDokumentWord in AFTNever mode, which writes each value into its
    ''' bookmark.
    ''' </summary>
    Public Sub ZalozkyWord(ByVal R As Object, ByVal myuserSettings As clsKonfiguraceUser)
        If Not IsWordInstalled() Then
            modul.ChyboveHlaseni("Program zjistil, že nemáte na počítači nainstalován kancelářský balík Microsoft Office. Ten je třeba pro generování Smluv a karet klienta. Volitelně můžete použít LibreOffice.")
            Exit Sub
        End If

        Dim oAplikace, oDokument, oTabulky, oTabulka, oZaznamy, PomObject
        Dim cntCell As Integer
        Dim FileName As String

        oAplikace = CreateObject("Word.Application")

        With oAplikace
            .Visible = True
            oDokument = .Documents.Add
        End With

        ' Paragraphs.Add appends a paragraph at the end of the document, and the table is created
        ' at that paragraph's range.
        oZaznamy = oDokument.Content.Paragraphs.Add.range
        oTabulky = oDokument.Content.Tables
        ' Rows are the property count plus one header row, and Word cells are 1-based. That is why
        ' the loop writes to row cntCell + 1 starting from cntCell = 1.
        oTabulka = oTabulky.Add(oZaznamy, R.GetType().GetProperties.Count + 1, 2)

        With oTabulka.Cell(1, 1).Range
            .Text = "Záložka"
        End With

        With oTabulka.Cell(1, 2).Range
            .Text = "Ukázka"
        End With

        cntCell = 1

        For Each oProperty As System.Reflection.PropertyInfo In R.GetType().GetProperties
            Dim TextObchod As Object = oProperty.GetValue(R, Nothing)
            With oTabulka.cell(cntCell + 1, 1).range
                .text = LCase(oProperty.Name)
            End With

            PomObject = oTabulka.cell(cntCell + 1, 2).Range
            ' The bookmark spans the whole cell range, so GenerujDokumentWord later replaces the
            ' cell's content by setting that range's Text.
            oDokument.Bookmarks.Add(Range:=PomObject, Name:=LCase(oProperty.Name))
            cntCell = cntCell + 1
        Next
        FileName = IO.Path.Combine(myuserSettings.cestaksablonam, "__zalozky__.dot")

        oDokument.saveas(Filename:=FileName)
        oDokument.Close(False)
        oAplikace.quit()
        oDokument = Nothing
        oAplikace = Nothing

        If Err.Number <> 0 Then
            modul.ChyboveHlaseni("Nepodařilo se spojit se s MS Word. Možná, že jej nemáte nainstalován. Poslední chyba byla č. " & Err.Number & ", '" & Err.Description & "'.")
            Exit Sub
        End If  ' konec IF, znovu testuje Error a 

        GenerujDokumentWord(AskForTemplate:=clsKonfiguraceUser.AskForTemplateEnum.AFTNever, Template:=IO.Path.Combine(myuserSettings.cestaksablonam, "__zalozky__.dot"), R:=R)

    End Sub

    ''' <summary>
    ''' Generování sestavy DX grid widgetu do OOO archu. To je daleko
    ''' rychlejší než generovat pomocí AR
    ''' </summary>
    Public Sub ExportDxGrid_old(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView)

        ' Cell-by-cell spreadsheet export. Column captions go to sheet row 0 and grid rows start
        ' at sheet row 1. Integer and Decimal values are written as numbers. Dates get number
        ' format key 30 before their value, and everything else is written as a string. Each cell
        ' costs separate COM calls, and the new document stays open for the user.
        Dim objArg(), objCore, objDesktop, objDocument, objSheet, oCell, StoreProps()
        ReDim StoreProps(-1)

        If Not IsOOOInstalled() Then
            modul.ChyboveHlaseni("Program zjistil, že nemáte na počítači nainstalován kancelářský balík LibreOffice. Ten je třeba pro generování Smluv a karet klienta. LibreOffice najdete na instalačním CD k programu nebo jej můžete stáhnout z internetu na stránkách https://cs.libreoffice.org")
            Exit Sub
        End If

        objCore = CreateObject("com.sun.star.ServiceManager")
        objDesktop = objCore.createInstance("com.sun.star.frame.Desktop")
        objDocument = objDesktop.loadComponentFromURL("private:factory/scalc", "_blank", 0, StoreProps)
        objSheet = objDocument.Sheets.getByIndex(0)

        For j = 0 To grid.VisibleColumns.Count - 1
            objSheet.getCellByPosition(j, 0).string = grid.GetVisibleColumn(j).Caption
        Next

        For i As Integer = 0 To grid.DataRowCount
            For j = 0 To grid.VisibleColumns.Count - 1
                Dim cellvalue = grid.GetRowCellValue(i, grid.GetVisibleColumn(j))

                If TypeOf cellvalue Is Integer Then
                    objSheet.getCellByPosition(j, i + 1).value = cellvalue
                ElseIf TypeOf cellvalue Is Date Then
                    objSheet.getCellByPosition(j, i + 1).setpropertyvalue("NumberFormat", 30)
                    objSheet.getCellByPosition(j, i + 1).value = cellvalue
                ElseIf TypeOf cellvalue Is Decimal Then
                    objSheet.getCellByPosition(j, i + 1).value = cellvalue
                Else
                    objSheet.getCellByPosition(j, i + 1).string = cellvalue
                End If

            Next
        Next

    End Sub

    ''' <summary>
    ''' Generuje přehled z podaného dx-grid widgetu
    ''' </summary>
    Public Sub ExportDxGrid(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView, Optional vybrane As Boolean = False)
        ' Same collection loop as GenerujDokumentOO, wrapped around the bulk grid export.
        ExportDxGridPriv(grid, vybrane)
        Do
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Loop While Runtime.InteropServices.Marshal.AreComObjectsAvailableForCleanup()
    End Sub
    ''' <summary>
    ''' Exports in one bulk call. It takes a cell range of all visible columns by DataRowCount + 1
    ''' rows, reads its data array (an array of row arrays), fills it in memory, and writes it back
    ''' with SetDataArray. The heavy work therefore happens in one COM call rather than one per
    ''' cell. The resulting spreadsheet stays open for the user.
    ''' </summary>
    Public Sub ExportDxGridPriv(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView, Optional vybrane As Boolean = False)

        Dim objArg(), objCore, objDesktop, objDocument, StoreProps()
        ReDim StoreProps(-1)

        If Not IsOOOInstalled() Then
            modul.ChyboveHlaseni("Program zjistil, že nemáte na počítači nainstalován kancelářský balík LibreOffice. Ten je třeba pro generování Smluv a karet klienta. LibreOffice najdete na instalačním CD k programu nebo jej můžete stáhnout z internetu na stránkách https://cs.libreoffice.org")
            Exit Sub
        End If


        objCore = CreateObject("com.sun.star.ServiceManager")
        objDesktop = objCore.createInstance("com.sun.star.frame.Desktop")
        objDocument = objDesktop.loadComponentFromURL("private:factory/scalc", "_blank", 0, StoreProps)

        ' The range bounds are inclusive column and row positions. For example, 4 visible columns
        ' and 10 data rows give columns 0 to 3 and rows 0 to 10: one header row plus 10 data rows.
        Dim oRange = objDocument.Sheets.getByIndex(0).getCellRangeByPosition(0, 0, grid.VisibleColumns.Count - 1, grid.DataRowCount)
        Dim oDataArray = oRange.GetDataArray

        For i = 0 To grid.VisibleColumns.Count - 1
            oDataArray(0)(i) = grid.GetVisibleColumn(i).Caption
        Next

        Dim export_i As Integer = 0

        For i As Integer = 0 To grid.DataRowCount - 1
            ' With vybrane True, only selected rows are copied, and export_i packs them upward.
            ' For example, 5 rows with rows 1 and 3 selected fill sheet rows 1 and 2, and the rest
            ' of the range keeps what GetDataArray returned.
            If vybrane = False OrElse grid.IsRowSelected(i) Then

                For j = 0 To grid.VisibleColumns.Count - 1
                    Dim cellvalue = grid.GetRowCellValue(i, grid.GetVisibleColumn(j))

                    ' A Nothing value leaves the array entry as read from the empty range. Decimal
                    ' becomes Double, since the data array holds numbers as doubles. Dates are
                    ' written as short date text, so the cell holds a string rather than a date
                    ' value.
                    If cellvalue IsNot Nothing Then
                        If TypeOf cellvalue Is Integer Then
                            oDataArray(export_i + 1)(j) = cellvalue
                        ElseIf TypeOf cellvalue Is String Then
                            oDataArray(export_i + 1)(j) = cellvalue
                        ElseIf TypeOf cellvalue Is Date Then
                            oDataArray(export_i + 1)(j) = CDate(cellvalue).ToShortDateString
                        ElseIf TypeOf cellvalue Is Decimal Then
                            oDataArray(export_i + 1)(j) = CDbl(cellvalue)
                        Else
                            oDataArray(export_i + 1)(j) = cellvalue.ToString
                        End If
                    End If
                Next
                ' export_i counts only the rows actually copied, so it also marks where the next
                ' selected row is written.
                export_i += 1 ' Číslo exportovaného řádku tabulky
            End If
        Next

        ' Writing the modified array back is what fills the sheet. Changes to oDataArray have no
        ' effect before this call.
        oRange.SetDataArray(oDataArray)
        oDataArray = Nothing
        oRange = Nothing
    End Sub

End Module
