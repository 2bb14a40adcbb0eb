Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports ical.net
Imports System.Data.Linq.SqlClient
Imports System.IO
Imports System.Web
Imports GrapeCity.ActiveReports
Imports System.Math
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports DevExpress.XtraCharts
Imports PELVALIX.PSJ_System
Imports SinKien.IBAN4Net
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf

Partial Module modul

#Region "Dictionary"

    'vytvoreni dictionary pro sklady
    Function CreateSkladyDictionary(DB As DDataContext, Optional PridatVolbuVsechny As Boolean = False) As Dictionary(Of Integer, String)
        ' Rows are fetched sorted by name, but the dictionary is rebuilt further down in ascending
        ' ID order, so the name ordering does not survive into the result.
        Dim columnValueDictionarySklady As Dictionary(Of Integer, String) = (From s In DB.SKLADies Order By s.NAZEV Select s).ToDictionary(Of Integer, String)(Function(p) p.ID, Function(p) p.NAZEV)
        If PridatVolbuVsechny Then
            ' Key -100 is the "all stores" choice. Add throws if a store already uses that ID.
            columnValueDictionarySklady.Add(-100, "---všechny sklady---")
        End If
        Dim ordered = From elem In columnValueDictionarySklady Order By elem.Key
        ' Rebuilding from the key-ordered sequence inserts entries in ascending ID order, so -100
        ' goes in first, ahead of any positive store IDs.
        columnValueDictionarySklady = ordered.ToDictionary(Of Integer, String)(Function(p) p.Key, Function(p) p.Value)
        Return columnValueDictionarySklady
    End Function
    Function CreateStiznostiTypyDictionary(DB As DDataContext, Optional PridatVolbuVsechny As Boolean = False) As Dictionary(Of Integer, String)
        Dim dct As Dictionary(Of Integer, String) = (From s In DB.VwStiznostiTyps Select s).ToDictionary(Of Integer, String)(Function(p) p.ID, Function(p) p.NAZEV)
        If PridatVolbuVsechny Then
            ' Key 0 is the "all types" choice. Add throws if a complaint type already has ID 0,
            ' and the re-sort below inserts it ahead of positive IDs.
            dct.Add(0, "(všechny typy)")
            Dim ordered = From elem In dct Order By elem.Key
            dct = ordered.ToDictionary(Of Integer, String)(Function(p) p.Key, Function(p) p.Value)
            Return dct
        Else
            Return dct
        End If
    End Function
    Function CreateKssStatusDictionary() As Dictionary(Of Integer, String)
        Dim dct As New Dictionary(Of Integer, String)
        dct.Add(0, "všechny")
        dct.Add(1, "bývalé")
        dct.Add(2, "aktuální")
        Return dct
    End Function
    Function CreateKlientStatusDictionary() As Dictionary(Of Integer, String)
        Dim dct As New Dictionary(Of Integer, String)
        dct.Add(0, "S platnou smlouvou")
        dct.Add(1, "Bez platné smlouvy")
        dct.Add(2, "Všichni klienti")
        Return dct
    End Function
    Function CreatePracovnikStatusDictionary() As Dictionary(Of Integer, String)
        Dim dct As New Dictionary(Of Integer, String)
        dct.Add(0, "aktuální")
        dct.Add(1, "bývalí")
        dct.Add(2, "všichni")
        Return dct
    End Function
    Function CreateIPPStatusDictionary() As Dictionary(Of Integer, String)
        Dim dct As New Dictionary(Of Integer, String)
        dct.Add(0, "všechny IPP")
        dct.Add(1, "neaktuální IPP")
        dct.Add(2, "aktuální IPP")
        Return dct
    End Function
    Public Function CreatePracovniPomeryDictionary(DB As DDataContext) As Dictionary(Of Integer, String)
        ' Query
        Return (From s In DB.VwPracovniFormies).ToDictionary(Of Integer, String)(Function(f) f.ID, Function(f) f.FORMA)

    End Function
    Function CreateNeodpracDuvody() As Dictionary(Of Integer, String)
        Dim dct As New Dictionary(Of Integer, String)
        dct.Add(1, "Dovolená")
        dct.Add(2, "Nemoc")
        dct.Add(3, "Překážky v práci")
        dct.Add(4, "Jiné")
        dct.Add(5, "Přestávka")
        dct.Add(6, "Náhradní volno")
        dct.Add(7, "Lékař")
        dct.Add(8, "OČR")
        Return dct
    End Function
    Public Function Serializuj(obj As Object) As String
        If obj Is Nothing Then
            ' A Nothing object gives an empty string rather than XML.
            Return ""
        End If
        Try
            Dim serializer As XmlSerializer
            serializer = New XmlSerializer(obj.GetType())

            Dim writer As New StringWriter()
            serializer.Serialize(writer, obj)
            writer.Close()
            ' Any serialization failure also returns an empty string, so an empty result cannot
            ' tell a null input from a failed one.
            Return writer.ToString()
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function Deserializuj(Of T)(str As String) As T
        Dim serializer As XmlSerializer
        ' The serializer is built outside the Try, so a type XmlSerializer cannot handle throws to
        ' the caller instead of returning Nothing.
        serializer = New XmlSerializer(GetType(T))

        Try
            Dim reader As New StringReader(str)
            Dim result As T = CType(serializer.Deserialize(reader), T)
            reader.Close()
            Return result
        Catch ex As Exception
            ' Malformed XML, XML for a different root, or a Nothing input string all end here and
            ' give the default value of T.
            Return Nothing
        End Try
    End Function

    'pridani dictnoary do dictionary
    Public Sub AddRange(Of K, V)(ByRef baseDictionary As Dictionary(Of K, V), ByRef append As Dictionary(Of K, V))
        For Each item As KeyValuePair(Of K, V) In append
            ' Add throws on a key already present in baseDictionary. Pairs copied before that key
            ' stay in place.
            baseDictionary.Add(item.Key, item.Value)
        Next item
    End Sub
#End Region 'Dictionary

#Region "Graficke zalezitosti"
    'prevod centimetry na palce
    Public Function VratPalce(Centimetry As Single) As Single
        ' The factor is 1 / 2.54, so 2.54 cm gives 1 inch and 10 cm gives about 3.937.
        Return Centimetry * 0.39370078740157477 'ziskano z https://www.ivkhconsultants.com/cm-inches-converter/
    End Function

    'zobrazeni informace ve forme bubliny
    Private mBalonToolTip As ToolTip
    Public Sub ZobrazChybuVBalonu(Chyba As String, myControl As Control)
        ' Only one balloon is kept alive: the previous tooltip is disposed before a new one
        ' replaces it in the shared field.
        If mBalonToolTip IsNot Nothing Then mBalonToolTip.Dispose()
        Dim toolTip As New ToolTip()
        mBalonToolTip = toolTip
        toolTip.ToolTipTitle = "Je třeba doplnit údaje"
        toolTip.UseFading = True
        toolTip.UseAnimation = True
        toolTip.IsBalloon = True
        toolTip.ShowAlways = True
        toolTip.IsBalloon = True

        toolTip.ToolTipIcon = ToolTipIcon.Warning
        ' The position is relative to the control, with x set to its width (its right edge) and y
        ' to its Top value. The balloon stays for 10000 ms, that is 10 seconds.
        toolTip.Show(Chyba, myControl, myControl.Width, myControl.Top, 10000)

    End Sub
#End Region

    ' Encrypts a string
    Function sifruj(ByVal strText As String, ByVal strEncrKey As String) As String
        Dim byKey() As Byte = {}
        Dim IV() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        Try
            ' Only the first 8 characters become the key. If they do not encode to exactly 8 UTF-8
            ' bytes, DES rejects the key and the exception message is returned.
            byKey = System.Text.Encoding.UTF8.GetBytes(Left(strEncrKey, 8))
            Dim byInput() As Byte = System.Text.Encoding.UTF8.GetBytes(strText)

            Dim des As New DESCryptoServiceProvider
            Dim ms As New System.IO.MemoryStream
            Dim cs As New CryptoStream(ms, des.CreateEncryptor(byKey, IV), CryptoStreamMode.Write)

            cs.Write(byInput, 0, byInput.Length)
            cs.FlushFinalBlock()

            ' The cipher bytes are Base64-encoded so the result can be stored as text. desifruj
            ' expects this form with the same key.
            Return Convert.ToBase64String(ms.ToArray())
        Catch ex As Exception
            ' On failure the exception text is returned in place of the encrypted value.
            Return ex.Message
        End Try

    End Function

    ' Decrypts a string
    Function desifruj(ByVal strText As String, ByVal sDecrKey As String) As String
        Dim byKey() As Byte = {}
        Dim IV() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        Dim inputByteArray(strText.Length) As Byte

        Try
            byKey = System.Text.Encoding.UTF8.GetBytes(Left(sDecrKey, 8))

            Dim des As New DESCryptoServiceProvider
            ' Input that is not valid Base64 throws here and comes back as the exception message.
            inputByteArray = Convert.FromBase64String(strText)

            Dim ms As New System.IO.MemoryStream
            Dim cs As New CryptoStream(ms, des.CreateDecryptor(byKey, IV), CryptoStreamMode.Write)
            cs.Write(inputByteArray, 0, inputByteArray.Length)
            cs.FlushFinalBlock()

            Dim encoding As System.Text.Encoding = System.Text.Encoding.UTF8

            ' The decrypted bytes are read as UTF-8, matching the encoding used by sifruj.
            Return encoding.GetString(ms.ToArray)

        Catch ex As Exception
            Return ex.Message
        End Try

    End Function
    'funkce slouzi ke zjisteni, zda atributy objektu obsahuji funkci & naplni prazdne retezce prazdnymi retezci
    ' Error - aby funkce nezkoumala atribut Error
    ' Item - aby funkce nezkoumala atribut Item (pro komponenty objektu s aktivni vazbou na databazi)
    Public Sub InicializujRetezce(ByVal obj As Object)
        Try
            ' Only public properties are visited. Any exception ends the loop quietly, and strings
            ' already set to "" stay set.
            For Each pi As System.Reflection.PropertyInfo In obj.GetType().GetProperties()
                If pi.PropertyType.Name = "String" Then
                    If pi.CanWrite AndAlso pi.GetValue(obj, Nothing) Is Nothing And pi.Name <> "Error" And pi.Name <> "Item" Then
                        ' Only writable String properties that are currently Nothing are changed.
                        ' Existing values, including empty ones, are left as they are.
                        pi.SetValue(obj, "", Nothing)
                    End If
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    Function GetEmptyDataSource() As GrapeCity.ActiveReports.Data.SqlDBDataSource
        Dim ds As New GrapeCity.ActiveReports.Data.SqlDBDataSource

        ds.ConnectionString = myConnection.ConnectionString
        ' "select 1" returns one row from the shared connection, giving a report a valid but
        ' content-free data source.
        ds.SQL = "select 1"

        Return ds
    End Function

    'funkce upravi velikost okna, umisti ho do stredu obrazovky a da mu fokus
    Sub ResizeForm(ByRef okno As System.Windows.Forms.Form, ByVal width As Integer, ByVal height As Integer)
        okno.Width = width
        okno.Height = height
        ' Center places the window in the middle of frmStart's client area, not the screen.
        Center(okno)
    End Sub

    Public Function IsNullOrWhiteSpace(ByVal value As String) As Boolean
        If value Is Nothing Then
            Return True
        End If

        ' An empty string skips the loop and yields True. For example, "  " gives True and " a"
        ' stops at "a" and gives False.
        For i As Integer = 0 To value.Length - 1
            If Not [Char].IsWhiteSpace(value(i)) Then
                Return False
            End If
        Next

        Return True
    End Function

#Region "Barvy v dictionary"
    ''' <summary>
    ''' vraci barevne kody do dictionary
    ''' </summary>
    ''' <returns>vraci barevne kody do dictionary</returns>
    ''' <remarks>kombo barev se pouziva ve vsech formularich, kde se pracuje s barvami objektu</remarks>
    Public Function CreateBarvyDictionary() As Dictionary(Of Integer, String)
        Dim lst As New clsBarvicky
        ' The mapping itself comes from clsBarvicky.GetDictionary.
        Return lst.GetDictionary
    End Function
    ''' <summary>
    ''' vraci imagelist barev
    ''' </summary>
    ''' <returns>vraci imagelist barev</returns>
    Public Function CreateBarvyImageList() As ImageList
        Dim barvy As New ImageList
        barvy.ImageSize = New Size(16, 16)
        barvy.ColorDepth = ColorDepth.Depth16Bit
        Dim lst As New clsBarvicky
        For Each b As clsBarva In lst.GetList
            ' Each colour swatch is keyed by the colour's NAZEV, so an editor can find its image
            ' by that name.
            barvy.Images.Add(b.NAZEV, CType(modBarvy.VytvorBarevnyCtverec(b.BARVA), Image))
        Next
        Return barvy
    End Function
#End Region

#Region "Okrsky v dictionary"
    Public Function CreatePohlaviDictionary() As Dictionary(Of Boolean, String)
        Dim dct As New Dictionary(Of Boolean, String)
        ' False means female and True means male.
        dct.Add(False, "Žena")
        dct.Add(True, "Muž")
        Return dct
    End Function
    Public Function CreatePohlaviImageList() As ImageList
        Dim imgLst As New ImageList With {
         .ImageSize = New Size(16, 16),
         .ColorDepth = ColorDepth.Depth16Bit}
        ' Image keys equal the display texts from CreatePohlaviDictionary, so a lookup by text
        ' finds the icon.
        imgLst.Images.Add("Žena", My.Resources.zena16x16)
        imgLst.Images.Add("Muž", My.Resources.muz16x16)
        Return imgLst
    End Function
    Public Function CreateOkrsekDictionary(DB As DDataContext, Optional aVsechny As Boolean = False) As Dictionary(Of Integer, String)
        If aVsechny Then
            ' Names are sorted before the dictionary is built. ToDictionary throws on a repeated
            ' ID.
            Dim d As Dictionary(Of Integer, String) = (From o In DB.OKRSEKs Order By o.NAZEV).Select(Function(o) New With {.ID = o.ID, .NAZEV = o.NAZEV}).ToDictionary(Of Integer, String)(Function(f) f.ID, Function(f) f.NAZEV)
            ' Key 0 is the "all districts" choice, and Add throws if a district already has ID 0.
            d.Add(0, "(všechny okrsky)")
            Return d
        Else
            Return (From o In DB.OKRSEKs Order By o.NAZEV).Select(Function(o) New With {.ID = o.ID, .NAZEV = o.NAZEV}).ToDictionary(Of Integer, String)(Function(f) f.ID, Function(f) f.NAZEV)
        End If
    End Function

    Public Function CreateOkrsekTextDictionary(DB As DDataContext, Optional aVsechny As Boolean = False) As Dictionary(Of String, String)
        If aVsechny Then
            ' The name serves as both key and value, so two districts with the same name make
            ' ToDictionary throw.
            Dim d As Dictionary(Of String, String) = (From o In DB.OKRSEKs Order By o.NAZEV Select o.NAZEV).ToDictionary(Of String, String)(Function(f) f, Function(f) f)
            ' The empty-string key is the "all districts" entry. It matches the blank-keyed image
            ' from CreateOkrsekImageList.
            d.Add("", "(všechny okrsky)")
            Return d
        Else
            Return (From o In DB.OKRSEKs Order By o.NAZEV Select o.NAZEV).ToDictionary(Of String, String)(Function(f) f, Function(f) f)
        End If
    End Function

    Public Function CreateOkrsekImageList(DB As DDataContext, Optional aVsechny As Boolean = False) As ImageList
        Dim qry = (From o In DB.OKRSEKs Order By o.NAZEV).Select(Function(o) New With {o.NAZEV, o.BARVA})
        Dim imgLst As New ImageList With {
         .ImageSize = New Size(16, 16),
         .ColorDepth = ColorDepth.Depth16Bit}
        For Each o In qry
            If o.BARVA.HasValue Then
                ' OR-ing in &HFF000000 sets full alpha, so a stored value such as &H0000FF becomes
                ' opaque blue instead of invisible.
                imgLst.Images.Add(o.NAZEV, CType(modBarvy.VytvorBarevnyKolecko(Color.FromArgb(CInt(o.BARVA) Or &HFF000000)), Image))
            Else
                ' A district without a colour still gets an image under its name, so every name in
                ' the text dictionary has an icon.
                imgLst.Images.Add(o.NAZEV, My.Resources.void16x16)
            End If
        Next
        If aVsechny Then
            ' The blank entry is added last, so its index equals the number of districts.
            imgLst.Images.Add("", My.Resources.void16x16)
        End If
        Return imgLst
    End Function

    Public Function CreateOkrsekDictionaryPrava(DB As DDataContext) As Dictionary(Of Integer, String)
        ' Like with a trailing "*" keeps only districts whose name starts with the text from
        ' PravaNaOkrsek(). The results are then ordered by name and keyed by ID.
        Return (From o In DB.OKRSEKs Where o.NAZEV Like PravaNaOkrsek() & "*" Order By o.NAZEV).Select(Function(o) New With {.ID = o.ID, .NAZEV = o.NAZEV}).ToDictionary(Of Integer, String)(Function(f) f.ID, Function(f) f.NAZEV)
    End Function
#End Region

End Module
