' Removes, hides and restores the personal fields of BaseBusiness entities by reflection, and
' records each change as a GDPR row in a DDataContext. The three public Zacni… entry points check
' the GDPR right and ask the user to confirm. They then open one transaction, reset recursiveCount
' and call the matching recursive worker, committing only if it returns True. Each worker reads
' the entity's ID and its ANONYM/PSEUDO flags, processes the entity, descends into EntitySet
' children whose element type lists GDPR fields, and calls SaveToDB. Pseudonymization serializes
' the GDPR fields to DataGDPR XML, passes it through sifruj with key and stores the result;
' deanonymization runs desifruj and writes the values back. recursiveCount is the shared state
' that tells the first, user-chosen entity apart from the ones reached by recursion.
Imports System.Data.Linq
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization

Public Class clsGDPR

    ''' <summary>
    ''' Names of the Boolean flag properties that every processed entity must expose. They are read
    ''' and written by reflection, so an entity without them makes the worker return False from its
    ''' first Try block.
    ''' </summary>
    Private Const poleAnonymNazev = "ANONYM"
    Private Const polePseudoNazev = "PSEUDO"
    ''' <summary>
    ''' Stored as GDPR.DATA for full anonymization, so the log row keeps no personal data and the
    ''' entity cannot be restored from it.
    ''' </summary>
    Private Const voidText = "[plná anonymizace]"
    ''' <summary>
    ''' The same constant is passed to both sifruj and desifruj, so DATA written by pseudonymization
    ''' can only be read back with this value.
    ''' </summary>
    Private Const key = "<GDPR_DATA_KEY>"

    ''' <summary>
    ''' Compared verbatim with the text typed into frmGDPRDialog.txtKlic; any other text ends
    ''' deanonymization before a transaction is opened.
    ''' </summary>
    Private Const deanonymizaceKey = "<DEANONYMIZATION_KEY>"

    ''' <summary>
    ''' Name given to Údaj items built from GDPR_ENTITY objects; ObnovOsobniDataXML skips items with
    ''' this name, so they are shown and stored but never written back.
    ''' </summary>
    Private Const neanonymizovanaOsobniData = "OS_DATA"

    ''' <summary>
    ''' Incremented by every worker call and never decremented, so only the first call after an
    ''' entry point's reset sees 1; sibling and child entities all see larger values.
    ''' </summary>
    Private recursiveCount As Integer = 0

#Region "Rekurzivita"

    ''' <summary>
    ''' Stops the workers from descending into the child collections of a type named PRACOVNIK; the
    ''' PRACOVNIK entity itself is still processed.
    ''' </summary>
    Private Function PovolenaRekurze(ByRef typ As Type) As Boolean
        If typ.Name = "PRACOVNIK" Then
            Return False
        Else
            Return True
        End If
    End Function


#End Region


#Region "Souborový systém"
    Public Sub ZacniAnonymizovatEntitu(entita As BaseBusiness, DB As DDataContext)
        If JePravo(PravaEnum.GDPR, "") = False Then
            ChyboveHlaseni("Nemáte oprávnění pro agendu GDPR. Požádejte administrátora o přidělení oprávnění ke GDPR.")
            Return
        End If

        ' Both prompts must be answered Yes; any other answer leaves without touching the
        ' connection.
        If DotazovaciHlaseni("Opravdu chcete provést anonymizaci? Výsledná operace NEBUDE vratná. Pokud nevíte, co přesně anonymizace nebo GDPR je, klikněte na tlačítko 'Ne' a poté klikněte na tlačítko 'Nápověda k anonymizaci'.") = MsgBoxResult.Yes Then
            If DotazovaciHlaseni("Skutečně chcete provést anonymizaci? Výsledná operace se NEDÁ vrátit zpět.") = MsgBoxResult.Yes Then
                If DB.Connection.State <> ConnectionState.Open Then
                    DB.Connection.Open()
                End If

                ' Assigning the transaction to DB.Transaction makes the context's submits run
                ' inside it, so one Commit or Rollback covers every level of the recursion.
                Dim realTransaction = DB.Connection.BeginTransaction
                DB.Transaction = realTransaction
                ' Reset so the entity passed in is recognized as the first call and gets the
                ' strict flag checks.
                recursiveCount = 0

                If AnonymizujEntitu(entita, DB) = True Then
                    realTransaction.Commit()
                    InformacniHlaseni("Anonymizace entity byla úspěšná.")
                Else
                    ' Rollback only undoes database work; the in-memory entities still hold the
                    ' scrubbed values and flags, so the transaction is detached and
                    ' ZahodNeulozeneZmeny reverts the context.
                    realTransaction.Rollback()
                    DB.Transaction = Nothing
                    ZahodNeulozeneZmeny(DB)
                    ChyboveHlaseni("Při anonymizování entity nastala chyba.")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Drops pending inserts from the context and reloads pending updates from the database.
    ''' </summary>
    Private Sub ZahodNeulozeneZmeny(DB As DDataContext)
        ' The change set is taken once; pending inserts such as unsaved GDPR rows are removed from
        ' their tables by their runtime type.
        Dim zmeny = DB.GetChangeSet
        For Each o In zmeny.Inserts
            DB.GetTable(o.GetType).DeleteOnSubmit(o)
        Next
        ' Pending updates get their values overwritten from the database, undoing the "X"/0
        ' replacements and flag changes on those objects.
        DB.Refresh(RefreshMode.OverwriteCurrentValues, zmeny.Updates)
    End Sub
    Public Sub ZacniPseudomizovatEntitu(entita As BaseBusiness, DB As DDataContext)
        If JePravo(PravaEnum.GDPR, "") = False Then
            ChyboveHlaseni("Nemáte oprávnění pro agendu GDPR. Požádejte administrátora o přidělení oprávnění ke GDPR.")
            Return
        End If

        If DotazovaciHlaseni("Opravdu chcete provést pseudomizaci? Výsledná operace NEBUDE lehce vratná. Pokud nevíte, co přesně pseudomizace nebo GDPR je, klikněte na tlačítko 'Ne' a poté klikněte na tlačítko 'Nápověda k anonymizaci'.") = MsgBoxResult.Yes Then
            If DotazovaciHlaseni("Skutečně chcete provést pseudomizaci? Výsledná operace se NEDÁ lehce vrátit zpět.") = MsgBoxResult.Yes Then
                If DB.Connection.State <> ConnectionState.Open Then
                    DB.Connection.Open()
                End If

                Dim realTransaction = DB.Connection.BeginTransaction
                DB.Transaction = realTransaction
                recursiveCount = 0

                If PseudomizujEntitu(entita, DB) = True Then
                    realTransaction.Commit()
                    InformacniHlaseni("Pseudomizace entity byla úspěšná.")
                Else
                    realTransaction.Rollback()
                    ChyboveHlaseni("Při pseudomizování entity nastala chyba.")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Needs one confirmation plus the key dialog; cancelling the dialog or entering a wrong key
    ''' returns before the connection is opened.
    ''' </summary>
    Public Sub ZacniDeanonymizovatEntitu(entita As BaseBusiness, DB As DDataContext)
        If JePravo(PravaEnum.GDPR, "") = False Then
            ChyboveHlaseni("Nemáte oprávnění pro agendu GDPR. Požádejte administrátora o přidělení oprávnění ke GDPR.")
            Return
        End If

        If DotazovaciHlaseni("Opravdu chcete provést deanonymizaci?") = MsgBoxResult.Yes Then
            Dim dialog As New frmGDPRDialog
            Dim result = dialog.ShowDialog
            If result = DialogResult.OK Then
                If dialog.txtKlic.Text <> deanonymizaceKey Then
                    InformacniHlaseni("Bez správného klíče není možné deanonymizovat entitu.")
                    Exit Sub
                End If

                If DB.Connection.State <> ConnectionState.Open Then
                    DB.Connection.Open()
                End If

                Dim realTransaction = DB.Connection.BeginTransaction
                DB.Transaction = realTransaction
                recursiveCount = 0

                If DeanonymizujEntitu(entita, DB) = True Then
                    realTransaction.Commit()
                    InformacniHlaseni("Deanonymizace entity byla úspěšná.")
                Else
                    realTransaction.Rollback()
                    ChyboveHlaseni("Při deanonymizaci entity nastala chyba.")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Logs and scrubs one entity, then recurses into its children. It returns False on the first
    ''' failure anywhere below, which makes the entry point roll back.
    ''' </summary>
    Private Function AnonymizujEntitu(entita As BaseBusiness, DB As DDataContext) As Boolean
        recursiveCount += 1

        Dim g As New GDPR
        Dim isAnonymized As Boolean

        Try
            ' The user name is cut to 128 characters; a 200-character name keeps its first 128.
            g.UZIVATEL = Left(UserName(), 128)
            g.ENTITA = entita.GetType.Name
            g.ENTITA_ID = entita.GetType.GetProperty("ID").GetValue(entita)
            isAnonymized = entita.GetType.GetProperty(poleAnonymNazev).GetValue(entita)
        Catch ex As Exception
            ChyboveHlaseni("Nepodařilo se získat data z entity.")
            Return False
        End Try

        ' On the first call an already anonymized entity is an error. A child that is already
        ' anonymized returns True with no log row and no descent, so re-running over a partly
        ' processed tree skips finished branches.
        If recursiveCount = 1 And isAnonymized = True Then
            ChyboveHlaseni("Anonymizace byla neúspěšná. Entita již byla anonymizována.")
            Return False
        ElseIf isAnonymized Then
            Return True
        End If

        g.DATA = voidText
        g.DATUM = Now()

        Try
            DB.GDPRs.InsertOnSubmit(g)

            ' The Boolean argument selects the scrubbing overload; False sets only ANONYM, leaving
            ' PSEUDO unchanged.
            If AnonymizujEntitu(entita, False) = False Then
                ChyboveHlaseni("Nepodařilo se anonymizovat entitu.")
                Return False
            End If

            'rekurze
            If PovolenaRekurze(entita.GetType) Then
                ' Only readable and writable properties whose type name contains EntitySet are
                ' followed. A throwaway instance of the element type is created (non-public
                ' constructors allowed) just to read its GDPR list, and types with no GDPR fields
                ' are skipped.
                For Each p In entita.GetType.GetProperties.Where(Function(F) F.CanRead).Where(Function(F) F.CanWrite)
                    If p.PropertyType.Name.Contains("EntitySet") = True Then
                        Dim X As BaseBusiness
                        X = TryCast(Activator.CreateInstance(p.PropertyType.GetGenericArguments(0), True), BaseBusiness)
                        If X IsNot Nothing AndAlso X.GDPR.Count > 0 Then
                            X = Nothing
                            Dim value As IList = p.GetValue(entita)
                            For Each v In value
                                If AnonymizujEntitu(v, DB) = False Then Return False
                            Next
                        End If
                    End If
                Next
            End If

            ' Runs after the children have been processed, so nested calls save before their
            ' parent does.
            If SaveToDB(DB, True, False) = False Then
                ChyboveHlaseni("Během ukládání dat o anonymizaci nastala chyba.")
                Return False
            End If
        Catch ex As Exception
            ' The exception text is shown only when IsIDE() is True; the entry point still shows
            ' its own generic error.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Same flow as AnonymizujEntitu, but the log row holds the entity's encrypted personal data
    ''' and both ANONYM and PSEUDO are set.
    ''' </summary>
    Private Function PseudomizujEntitu(entita As BaseBusiness, DB As DDataContext) As Boolean
        recursiveCount += 1

        Dim g As New GDPR
        Dim isAnonymized As Boolean
        Dim isPseudoed As Boolean

        Try
            g.UZIVATEL = Left(UserName(), 128)
            g.ENTITA = entita.GetType.Name
            g.ENTITA_ID = entita.GetType.GetProperty("ID").GetValue(entita)
            isAnonymized = entita.GetType.GetProperty(poleAnonymNazev).GetValue(entita)
            isPseudoed = entita.GetType.GetProperty(polePseudoNazev).GetValue(entita)
        Catch ex As Exception
            ChyboveHlaseni("Nepodařilo se získat data z entity.")
            Return False
        End Try

        ' The anonymized check comes first, so an entity carrying both flags is reported as
        ' anonymized.
        If recursiveCount = 1 And isAnonymized = True Then
            ChyboveHlaseni("Pseudomizace byla neúspěšná. Entita již byla anonymizována.")
            Return False
        ElseIf isAnonymized Then
            Return True
        End If
        If recursiveCount = 1 And isPseudoed = True Then
            ChyboveHlaseni("Pseudomizace byla neúspěšná. Entita již byla pseudomizována.")
            Return False
        ElseIf isPseudoed Then
            Return True
        End If

        ' Must run before the scrubbing at AnonymizujEntitu(entita, True); afterwards the fields
        ' would already hold "X", 0 or the year start.
        Dim data = ZiskejOsobniDataXML(entita)
        ' ZiskejOsobniDataXML returns Nothing when ID cannot be read and "" when serialization
        ' fails; both abort here.
        If String.IsNullOrEmpty(data) = True Then
            ChyboveHlaseni("Nepodařilo se získat osobní data z entity.")
            Return False
        End If

        data = sifruj(data, key)

        g.DATA = data
        g.DATUM = Now()

        Try
            DB.GDPRs.InsertOnSubmit(g)

            If AnonymizujEntitu(entita, True) = False Then
                ChyboveHlaseni("Nepodařilo se pseudomizovat entitu.")
                Return False
            End If

            'rekurze
            If PovolenaRekurze(entita.GetType) Then
                For Each p In entita.GetType.GetProperties.Where(Function(F) F.CanRead).Where(Function(F) F.CanWrite)
                    If p.PropertyType.Name.Contains("EntitySet") = True Then
                        Dim X As BaseBusiness
                        X = TryCast(Activator.CreateInstance(p.PropertyType.GetGenericArguments(0), True), BaseBusiness)
                        If X IsNot Nothing AndAlso X.GDPR.Count > 0 Then
                            X = Nothing
                            Dim value As IList = p.GetValue(entita)
                            For Each v In value
                                If PseudomizujEntitu(v, DB) = False Then Return False
                            Next
                        End If
                    End If
                Next
            End If

            If SaveToDB(DB, True, False) = False Then
                ChyboveHlaseni("Během ukládání dat o pseudomizaci nastala chyba.")
                Return False
            End If
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Restores one entity from its GDPR row, deletes the row, clears both flags and recurses into
    ''' the children.
    ''' </summary>
    Private Function DeanonymizujEntitu(entita As BaseBusiness, DB As DDataContext) As Boolean
        recursiveCount += 1

        Dim entityId As Integer
        Dim entityName As String
        Dim isAnonymized As Boolean
        Dim entityPseudo As Boolean

        Try
            entityId = entita.GetType.GetProperty("ID").GetValue(entita)
            entityName = entita.GetType.Name
            isAnonymized = entita.GetType.GetProperty(poleAnonymNazev).GetValue(entita)
            entityPseudo = entita.GetType.GetProperty(polePseudoNazev).GetValue(entita)
        Catch ex As Exception
            ChyboveHlaseni("Deanonymizace byla neúspěšná. Nebyly získány základní informace o entitě.")
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try

        ' The first entity must carry both ANONYM and PSEUDO. A child missing either flag returns
        ' True untouched, so children anonymized without pseudonymization stay anonymized.
        If recursiveCount = 1 And isAnonymized = False Then
            ChyboveHlaseni("Deanonymizace byla neúspěšná. Entita ještě nebyla anonymizována.")
            Return False
        ElseIf isAnonymized = False Then
            Return True
        End If
        If recursiveCount = 1 And entityPseudo = False Then
            If isAnonymized Then
                ChyboveHlaseni("Deanonymizace byla neúspěšná. Entita byla anonymizována, ale nebyla pseudomizována. Není tak možné deanonymizovat entitu.")
            Else
                ChyboveHlaseni("Deanonymizace byla neúspěšná. Entita nebyla pseudomizována.")
            End If
            Return False
        ElseIf entityPseudo = False Then
            Return True
        End If

        ' Matches on type name and ID; the first row found is used.
        Dim g As GDPR = (From x In DB.GDPRs Where x.ENTITA = entityName And x.ENTITA_ID = entityId).FirstOrDefault
        If g Is Nothing OrElse g.DATA Is Nothing Then
            ChyboveHlaseni("Deanonymizace byla neúspěšná. Záznam GDPR nebyl nalezen nebo byl poškozen. Pravděpodobně byl smazán z databáze.")
            Return False
        End If

        Dim gdprString = desifruj(g.DATA, key)
        ' CreateObjectFromXML returns Nothing on any parse failure, including text that desifruj
        ' did not turn back into valid DataGDPR XML.
        Dim gdprData = CreateObjectFromXML(gdprString)

        If gdprData Is Nothing Then
            ChyboveHlaseni("Deanonymizace byla neúspěšná. Záznam GDPR byl nalezen, ale data nebyla správně dekódována.")
            Return False
        End If

        Try

            ' ObnovOsobniDataXML returns True if at least one field was restored. Only then are
            ' the row deleted and both flags cleared, before the children are handled.
            If ObnovOsobniDataXML(entita, entityId, entityName, gdprData) Then
                DB.GDPRs.DeleteOnSubmit(g)
                entita.GetType.GetProperty(poleAnonymNazev).SetValue(entita, False)
                entita.GetType.GetProperty(polePseudoNazev).SetValue(entita, False)

                'rekurze
                If PovolenaRekurze(entita.GetType) Then
                    For Each p In entita.GetType.GetProperties.Where(Function(F) F.CanRead).Where(Function(F) F.CanWrite)
                        If p.PropertyType.Name.Contains("EntitySet") = True Then
                            Dim X As BaseBusiness
                            X = TryCast(Activator.CreateInstance(p.PropertyType.GetGenericArguments(0), True), BaseBusiness)
                            If X IsNot Nothing AndAlso X.GDPR.Count > 0 Then
                                X = Nothing
                                Dim value As IList = p.GetValue(entita)
                                For Each v In value
                                    If DeanonymizujEntitu(v, DB) = False Then Return False
                                Next
                            End If
                        End If
                    Next
                End If
            Else
                Return False
            End If

            If SaveToDB(DB, True, False) = False Then
                ChyboveHlaseni("Během ukládání dat o deanonymizaci nastala chyba.")
                Return False
            End If
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Replaces each field listed in entita.GDPR by type. String becomes "X", Integer and Integer?
    ''' become 0, and Binary becomes Nothing. A Date keeps only its year, so 14 July 1985 becomes 1
    ''' January 1985. Any other type throws, so the whole operation fails.
    ''' </summary>
    Private Function AnonymizujEntitu(entita As BaseBusiness, Optional pseudomizace As Boolean = False) As Boolean
        Try
            Dim p As PropertyInfo
            For Each gdprP In entita.GDPR
                ' A name in GDPR with no matching property leaves p as Nothing, and the next line
                ' throws into the Catch.
                p = entita.GetType.GetProperty(gdprP)

                If p.PropertyType Is GetType(String) Then
                    p.SetValue(entita, "X")
                ElseIf p.PropertyType Is GetType(Integer) OrElse p.PropertyType Is GetType(Integer?) Then
                    p.SetValue(entita, 0)
                ElseIf p.PropertyType Is GetType(Date) OrElse p.PropertyType Is GetType(Date?) Then
                    Dim d As Date? = p.GetValue(entita)
                    ' A null date stays null, since there is no year to keep.
                    If d.HasValue Then
                        d = New Date(d.Value.Year, 1, 1)
                        p.SetValue(entita, d)
                    End If
                ElseIf p.PropertyType Is GetType(Binary) Then
                    p.SetValue(entita, Nothing)
                Else
                    Throw New Exception("Neznám datový typ" & p.PropertyType.Name)
                End If
            Next

            p = entita.GetType.GetProperty(poleAnonymNazev)
            p.SetValue(entita, True)

            If pseudomizace Then
                p = entita.GetType.GetProperty(polePseudoNazev)
                p.SetValue(entita, True)
            End If

            Return True
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shows the same XML that pseudonymization would encrypt, without changing the entity.
    ''' </summary>
    Public Sub ZobrazOsobniData(entita As BaseBusiness)
        If JePravo(PravaEnum.GDPR, "") = False Then
            ChyboveHlaseni("Nemáte oprávnění pro agendu GDPR. Požádejte administrátora o přidělení oprávnění ke GDPR.")
            Return
        End If

        Dim str As String = ZiskejOsobniDataXML(entita)

        If String.IsNullOrEmpty(str) = True Then
            ChyboveHlaseni("Nepodařilo se získat osobní data z entity.")
            Exit Sub
        End If

        ' The file is named after the entity type and resolved against the current directory, so
        ' it overwrites an earlier export of the same type. Process.Start then opens it with the
        ' program the shell associates with .txt.
        File.WriteAllText(entita.GetType.Name & ".txt", str)
        System.Diagnostics.Process.Start(entita.GetType.Name & ".txt")
    End Sub

    Private Function ZiskejOsobniDataXML(entita As BaseBusiness) As String
        Dim entID As Integer
        Dim entName As String
        Try
            entID = entita.GetType.GetProperty("ID").GetValue(entita)
            entName = entita.GetType.Name
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return Nothing
        End Try

        Dim data As New DataGDPR
        data.ID = entID
        data.Entita = entName

        ' Each GDPR field becomes one Údaj. A null is stored with its name only, Binary is
        ' converted to a byte array the serializer can write, and unknown types are stored as
        ' ToString text.
        For Each p In entita.GDPR
            Dim value As Object

            Try
                value = entita.GetType.GetProperty(p).GetValue(entita)
                If value Is Nothing Then
                    data.Údaj.Add(New Údaj With {.Název = p})
                ElseIf TypeOf value Is Integer Then
                    data.Údaj.Add(New Údaj With {.Název = p, .Item = value})
                ElseIf TypeOf value Is Date Then
                    data.Údaj.Add(New Údaj With {.Název = p, .Item = value})
                ElseIf TypeOf value Is String Then
                    data.Údaj.Add(New Údaj With {.Název = p, .Item = value})
                ElseIf TypeOf value Is Binary Then
                    Dim value2 = DirectCast(value, Binary)
                    data.Údaj.Add(New Údaj With {.Název = p, .Item = value2.ToArray})
                Else
                    data.Údaj.Add(New Údaj With {.Název = p, .Item = value.ToString})
                End If
            Catch ex As Exception
                ' A field that cannot be read is left out of the XML, and the loop continues with
                ' the next field.
                If IsIDE() Then ChyboveHlaseni(ex.Message)
            End Try
        Next

        ' Each GDPR_ENTITY object is flattened into one string of its non-null public properties.
        ' For example, properties A=1, B=Nothing and C="x" give "A: 1, C: x", stored under
        ' OS_DATA.
        For Each o In entita.GDPR_ENTITY
            Dim outputList As List(Of Object) = New List(Of Object)
            For Each poleInfo In o.GetType.GetProperties
                Dim value = poleInfo.GetValue(o)
                If value IsNot Nothing Then
                    outputList.Add(poleInfo.Name & ": " & value.ToString)
                End If
            Next
            data.Údaj.Add(New Údaj With {.Název = neanonymizovanaOsobniData, .Item = Join(outputList.ToArray, ", ")})
        Next

        ' Returns "" if serialization fails, which callers treat like Nothing through
        ' IsNullOrEmpty.
        Return CreateXMLFromObject(data)
    End Function
    Private Function ObnovOsobniDataXML(
                                        entita As BaseBusiness,
                                        entitaID As Integer,
                                        entitaNazev As String,
                                        data As DataGDPR
                                        ) As Boolean
        ' The stored ID and type name must both match the entity being restored, so a row cannot
        ' be applied to a different entity.
        If entitaID <> data.ID Or entitaNazev <> data.Entita Then
            ChyboveHlaseni("ID nebo název entity nesouhlasí.")
            Return False
        End If

        Dim output As New StringBuilder
        Dim anyDone As Boolean = False
        Dim p As PropertyInfo
        For Each u In data.Údaj
            Try
                p = entita.GetType.GetProperty(u.Název)
                ' The OS_DATA check comes after the lookup, so the null p returned for that name
                ' is never used.
                If u.Název = neanonymizovanaOsobniData Then Continue For

                ' Byte arrays are wrapped back into Binary; other values are set as deserialized,
                ' and a type mismatch throws and is caught for that item only.
                If TypeOf u.Item Is Byte() Then
                    p.SetValue(entita, New Data.Linq.Binary(DirectCast(u.Item, Byte())))
                Else
                    p.SetValue(entita, u.Item)
                End If

                output.AppendLine(String.Format("Položka: {0}, hodnota: {1}; OBNOVENO: ANO.", u.Název, u.Item))
                anyDone = True
            Catch ex As Exception
                ' A failed item is recorded in the report and does not stop the remaining items.
                output.AppendLine(String.Format("Položka: {0}, hodnota: {1}; OBNOVENO: NE, Chyba: '{2}'.", u.Název, u.Item, ex.Message))
            End Try
        Next
        InformacniHlaseni(output.ToString)

        ' True if any item was restored, even when others failed.
        Return anyDone
    End Function

    Private Function CreateXMLFromObject(obj As DataGDPR) As String
        Try
            Dim serializer = New XmlSerializer(GetType(DataGDPR))

            ' The serialized bytes are decoded as UTF-8 to give the string that is later encrypted
            ' or written to a file.
            Dim stream = New MemoryStream()
            serializer.Serialize(stream, obj)

            Dim output As String = Encoding.UTF8.GetString(stream.ToArray)
            stream.Close()

            Return output
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Turns any deserialization error into Nothing instead of throwing; DeanonymizujEntitu checks
    ''' for that.
    ''' </summary>
    Private Function CreateObjectFromXML(xml As String) As DataGDPR
        Dim xmlserializer As XmlSerializer = New XmlSerializer(GetType(DataGDPR))
        Dim reader As StringReader
        Dim result As DataGDPR
        Try
            reader = New StringReader(xml)
            result = DirectCast(xmlserializer.Deserialize(reader), DataGDPR)
            reader.Close()
        Catch ex As Exception
            result = Nothing
        End Try

        Return result
    End Function
#End Region

End Class
