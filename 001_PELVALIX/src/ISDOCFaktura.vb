' Builds an ISDOC invoice document from a FAKTURA object and writes it as an .isdoc file in an
' ISDOC folder under the user's Documents folder. GenerateXML is the entry point: it needs faktura
' to be set, calls FillXML, validates the written file with CheckValid, and can report the file
' path. FillXML maps the header, supplier, customer, lines, VAT summary, monetary totals and
' payment details onto an Invoice object, then serializes it through ToXML. Each required value
' that is missing raises an ISDOCException before anything is written. The configuration loaded in
' the constructor selects the customer identifier and how the payable amount is rounded.
Imports PELVALIX.ISDOC
Imports System.IO
Imports System.Xml.Serialization

Public Class ISDOCFaktura
    Private uspech As Boolean = False
    ''' <summary>
    ''' Invoice to export. It must be set, by the constructor or directly, before GenerateXML is
    ''' called, and it can be replaced between calls so that one instance exports several invoices,
    ''' as ISDOCFaktury does.
    ''' </summary>
    Public faktura As FAKTURA
    ''' <summary>
    ''' Loaded once per instance. FakturaPrijemceID chooses what goes into the customer's
    ''' PartyIdentification, and ZpusobZaokrouhlovani chooses how the payable amount is rounded.
    ''' </summary>
    Private myKonfigurace As clsKonfigurace

    Public Sub New()
        myKonfigurace = LoadDBConfig(GetContext)
    End Sub
    Public Sub New(faktura As FAKTURA)
        Me.faktura = faktura
        myKonfigurace = LoadDBConfig(GetContext)
    End Sub

    ''' <summary>
    ''' Returns the written file. Pass showMessage = False to suppress the per-file message when a
    ''' caller reports many files at once. ISDOCException from FillXML propagates to the caller
    ''' unchanged.
    ''' </summary>
    Public Function GenerateXML(Optional showMessage As Boolean = True) As FileInfo
        If faktura Is Nothing Then
            Throw New ISDOCException("Faktura nebyla zadána")
        End If
        Dim myFileInfo As FileInfo = Nothing
        ' Zavola export ke xml
        myFileInfo = FillXML()
        If myFileInfo IsNot Nothing Then
            ' Validation runs only after the file is on disk, because clsValidaceXML is given the
            ' file path and not the Invoice object.
            CheckValid(myFileInfo)
            If myFileInfo IsNot Nothing And showMessage Then
                InformacniHlaseni(String.Format("Soubor ISDOC faktury byl exportován na disk jako '{0}'", myFileInfo.FullName))
            End If
        End If
        GenerateXML = myFileInfo

    End Function

    ''' <summary>
    ''' Fills the Invoice in document order: header, supplier, customer, lines, VAT summary,
    ''' monetary totals, payment. It then writes the file and returns it. All checks come before
    ''' ToXML, so an invalid invoice leaves no new file behind.
    ''' </summary>
    Private Function FillXML() As FileInfo
        ' <Invoice xmlns="http://isdoc.cz/namespace/2013" version="6.0.1">
        Dim xinv As New Invoice
        With xinv
            .version = "6.0.1"
            .DocumentType = DocumentTypeType.Item1
            ' The numeric ID is required even though the document ID below is taken from VS.
            If faktura.ID = 0 Then
                Throw New ISDOCException("Chybí číslo dokladu faktury")
            End If
            ' In VB, comparing a String with = Nothing is also true for an empty string, so both a
            ' missing VS and an empty VS stop the export here.
            If faktura.VS = Nothing Then
                Throw New ISDOCException("Chybí variabilní symbol faktury. VS se používá jako číslo dokladu na faktuře ISDOC.")
            End If

            .ID = faktura.VS
            ' A new GUID is generated on each call, so exporting the same invoice twice gives two
            ' documents with different UUIDs.
            .UUID = System.Guid.NewGuid.ToString
            .IssuingSystem = AplikaceVerze
            .IssueDate = faktura.DVYSTAVENI
            .VATApplicable = True
            .ElectronicPossibilityAgreementReference = New NoteType
            If Not String.IsNullOrEmpty(faktura.Zneni) Then
                Dim NoteType As New NoteType
                NoteType.languageID = "cs"
                NoteType.Value = Me.faktura.Zneni
                .Note = NoteType
            End If
            ' The currency is fixed to CZK with both rates set to 1, so every amount below is
            ' taken to be in CZK.
            .LocalCurrencyCode = "CZK"
            .CurrRate = 1
            .RefCurrRate = 1
        End With

        Dim isdocSupplier As New AccountingSupplierPartyType
        Dim isdocParty As New PartyType
        ' Each missing supplier value has its own message, which points the user to the settings
        ' page where it is entered.
        If String.IsNullOrEmpty(faktura.DICO) Then
            Throw New ISDOCException("Neznám IČO Dodavatele. Jděte do Nastavení / Možnosti na záložku Fakturace a tam údaj nastavte v oddíle 'Údaje pro ISDOC'.")
        End If
        isdocParty.PartyIdentification = New PartyIdentificationType With {.ID = faktura.DICO}
        If String.IsNullOrEmpty(faktura.DNAZEV) Then
            Throw New ISDOCException("Neznám název Dodavatele. Jděte do Nastavení / Možnosti na záložku Fakturace a tam údaj nastavte v oddíle 'Údaje pro ISDOC'.")
        End If
        isdocParty.PartyName = New PartyNameType With {.Name = faktura.DNAZEV}
        Dim isdocAddress As New PostalAddressType
        With isdocAddress
            If String.IsNullOrEmpty(faktura.DULICE) Then
                Throw New ISDOCException("Neznám ulici Dodavatele. Jděte do Nastavení / Možnosti na záložku Fakturace a tam údaj nastavte v oddíle 'Údaje pro ISDOC'.")
            End If
            .StreetName = faktura.DULICE
            .BuildingNumber = ""
            If String.IsNullOrEmpty(faktura.DMESTO) Then
                Throw New ISDOCException("Neznám město Dodavatele. Jděte do Nastavení / Možnosti na záložku Fakturace a tam údaj nastavte v oddíle 'Údaje pro ISDOC'.")
            End If
            .CityName = faktura.DMESTO
            If String.IsNullOrEmpty(faktura.DPSC2) Then
                Throw New ISDOCException("Neznám PSČ Dodavatele. Jděte do Nastavení / Možnosti na záložku Fakturace a tam údaj nastavte v oddíle 'Údaje pro ISDOC'.")
            End If
            .PostalZone = faktura.DPSC2  ' vyzaduje se VAlLeft(faktura.DPSC, 5)
            ' The country is fixed to the Czech Republic for the supplier and, further down, for
            ' the customer.
            .Country = New CountryType With {.IdentificationCode = "203", .Name = "Česká republika"}
        End With
        isdocParty.PostalAddress = isdocAddress
        ' PartyTaxScheme is set only when a supplier DIČ exists. Otherwise the element stays
        ' unset.
        If Not String.IsNullOrEmpty(faktura.DDIC) Then
            Dim extension As New PartyTaxSchemeType
            extension.CompanyID = faktura.DDIC  ' daňové DIC
            extension.TaxScheme = "VAT"
            isdocParty.PartyTaxScheme = {extension}
        End If
        Dim contact As New ContactType
        With contact
            ' If(x, "") turns a Nothing contact name into an empty string.
            .Name = If(faktura.DPRAJM, "")
            .Telephone = ""
            .ElectronicMail = ""
        End With
        isdocParty.Contact = contact

        isdocSupplier.Party = isdocParty
        xinv.AccountingSupplierParty = isdocSupplier

        Dim isdocCustomer As New AccountingCustomerPartyType
        Dim isdocCustomerParty As New PartyType
        Dim prijemceID As String


        ' The configured mode decides the customer ID. NIC, and any value not listed, give an
        ' empty ID. PRIJMENI_ULICE formats surname S and street U as "S - U". OSCIS and RC require
        ' their field to be filled. ID uses the invoice's numeric ID as text.
        Select Case CType(myKonfigurace.FakturaPrijemceID, ISDOC_PRIJEMCEID)
            Case ISDOC_PRIJEMCEID.NIC
                prijemceID = ""
            Case ISDOC_PRIJEMCEID.PRIJMENI_ULICE
                ' Only the street is checked here. An empty surname still produces " - U".
                If String.IsNullOrEmpty(faktura.OULICE) Then
                    Throw New ISDOCException("Neznám ulici Odběratele")
                End If
                prijemceID = String.Format("{0} - {1}", faktura.OPRIJMENI, faktura.OULICE)
            Case ISDOC_PRIJEMCEID.OSCIS
                If String.IsNullOrEmpty(faktura.OSCIS) Then
                    Throw New ISDOCException("Neznám osobní číslo Odběratele")
                End If
                prijemceID = faktura.OSCIS
            Case ISDOC_PRIJEMCEID.RC
                If String.IsNullOrEmpty(faktura.RODNE) Then
                    Throw New ISDOCException("Neznám rodné číslo Odběratele")
                End If
                prijemceID = faktura.RODNE
            Case ISDOC_PRIJEMCEID.ID
                prijemceID = CStr(faktura.ID)
            Case Else
                prijemceID = ""
        End Select
        isdocCustomerParty.PartyIdentification = New PartyIdentificationType With {
            .ID = prijemceID
        }

        ' The customer name is required whatever the identifier mode is, and it is reused as the
        ' contact name below.
        If String.IsNullOrEmpty(faktura.ONAZEV) Then
            Throw New ISDOCException("Neznám název Odběratele")
        End If
        isdocCustomerParty.PartyName = New PartyNameType With {.Name = faktura.ONAZEV}
        Dim isdocCustomerAddress As New PostalAddressType
        With isdocCustomerAddress
            If String.IsNullOrEmpty(faktura.OULICE) Then
                Throw New ISDOCException("Neznám ulici Odběratele")
            End If
            .StreetName = faktura.OULICE
            .BuildingNumber = ""
            If String.IsNullOrEmpty(faktura.OMESTO) Then
                Throw New ISDOCException("Neznám město Odběratele")
            End If
            .CityName = faktura.OMESTO
            If String.IsNullOrEmpty(faktura.OPSC2) Then
                Throw New ISDOCException("Neznám PSČ Odběratele")
            End If
            .PostalZone = faktura.OPSC2
            .Country = New CountryType With {.IdentificationCode = "203", .Name = "Česká republika"}
        End With
        isdocCustomerParty.PostalAddress = isdocCustomerAddress
        If Not String.IsNullOrEmpty(faktura.ODIC) Then
            Dim extension As New PartyTaxSchemeType
            extension.CompanyID = faktura.ODIC  ' daňové DIC
            extension.TaxScheme = "VAT"
            isdocCustomerParty.PartyTaxScheme = {extension}
        End If
        Dim contactParty As New ContactType
        With contactParty
            .Name = If(faktura.ONAZEV, "")
            .Telephone = ""
            .ElectronicMail = ""
        End With
        isdocCustomerParty.Contact = contactParty

        isdocCustomer.Party = isdocCustomerParty
        ' Items carries the customer party as its only element.
        xinv.Items = New Object() {isdocCustomer}

        ' radky
        Dim ZakladSum As Decimal = 0
        ' These three sums feed the VAT total, the monetary totals and the payment. The VAT summary
        ' has one subtotal per line rate (DPHPROCENT), holding that rate's base, VAT and total.
        Dim DphSum As Decimal = 0
        Dim CelkemSum As Decimal = 0

        Dim isdocLines As New List(Of InvoiceLineType)
        ' An invoice without lines is rejected, so the VAT summary below always has at least one
        ' group.
        If faktura.FAKDETAILs.Count = 0 Then
            Throw New ISDOCException("Faktura nemá žádné fakturované položky")
        End If
        Dim n As Integer = 0
        For Each fakDetail In faktura.FAKDETAILs
            Dim isdocLine As New InvoiceLineType

            With isdocLine
                ' Line IDs are the zero-based position as text ("0", "1", …), and Left caps them
                ' at 36 characters.
                .ID = Left(CStr(n), 36)
                ' InvoicedQuantity is set only for a positive POCET. A line with zero or negative
                ' quantity has none, and JEDNOTKA is ignored for it.
                If fakDetail.POCET > 0 Then
                    Dim quantity As New QuantityType
                    quantity.Value = fakDetail.POCET
                    If Not String.IsNullOrEmpty(fakDetail.JEDNOTKA) Then
                        quantity.unitCode = fakDetail.JEDNOTKA
                    End If
                    .InvoicedQuantity = quantity
                End If
                ' Line amounts are copied as stored and never recomputed. For example, lines with
                ' BEZDPH 5000 and 2000 and DPH 1050 and 420 give ZakladSum 7000, DphSum 1470 and
                ' CelkemSum 8470, which are the sample values used in the totals below.
                .LineExtensionAmount = fakDetail.BEZDPH
                ZakladSum += fakDetail.BEZDPH
                .LineExtensionAmountTaxInclusive = fakDetail.SDPH
                CelkemSum += fakDetail.SDPH
                .LineExtensionTaxAmount = fakDetail.DPH
                DphSum += fakDetail.DPH
                .UnitPrice = fakDetail.BEZDPH1
                .UnitPriceTaxInclusive = fakDetail.SDPH1
                Dim taxSum As New ClassifiedTaxCategoryType
                taxSum.Percent = fakDetail.DPHPROCENT
                taxSum.VATCalculationMethod = VATCalculationMethodType.Item0
                .ClassifiedTaxCategory = taxSum
                If Not String.IsNullOrEmpty(fakDetail.POPIS) Then
                    Dim lineDescription As New ItemType
                    lineDescription.Description = fakDetail.POPIS
                    .Item = lineDescription
                End If
                ' Lines flagged FAKULTATIVNI get the note "Fakultativní". Every other line gets
                ' "Základní".
                If fakDetail.FAKULTATIVNI = True AndAlso fakDetail.FAKULTATIVNI = True Then
                    .Note = New NoteType With {.languageID = "cs", .Value = "Fakultativní"}
                Else
                    .Note = New NoteType With {.languageID = "cs", .Value = "Základní"}
                End If
            End With
            isdocLines.Add(isdocLine)
            n += 1
        Next
        xinv.InvoiceLines = isdocLines.ToArray

        ' souhrn dph
        ' <TaxTotal>
        Dim isdocTaxTotal As New TaxTotalType
        Dim isdocSubTotals As New List(Of TaxSubTotalType)
        ' LINQ GroupBy keeps the order in which each rate first appears, so lines at 21, 12, 21
        ' percent give two subtotals, with 21 first. Nothing is recorded as already claimed, so
        ' each Difference amount equals its total.
        For Each sazbaDph In faktura.FAKDETAILs.GroupBy(Function(d) d.DPHPROCENT)
            ' <TaxSubTotal>
            Dim isDocTaxSubTotal As New TaxSubTotalType
            ' <TaxableAmount>7000</TaxableAmount>
            isDocTaxSubTotal.TaxableAmount = sazbaDph.Sum(Function(d) d.BEZDPH)
            ' <TaxAmount>1470</TaxAmount>
            isDocTaxSubTotal.TaxAmount = sazbaDph.Sum(Function(d) d.DPH)
            ' <TaxInclusiveAmount>8470</TaxInclusiveAmount>
            isDocTaxSubTotal.TaxInclusiveAmount = sazbaDph.Sum(Function(d) d.SDPH)
            ' <AlreadyClaimedTaxableAmount>0</AlreadyClaimedTaxableAmount>
            isDocTaxSubTotal.AlreadyClaimedTaxableAmount = 0
            ' <AlreadyClaimedTaxAmount>0</AlreadyClaimedTaxAmount>
            isDocTaxSubTotal.AlreadyClaimedTaxAmount = 0
            ' <AlreadyClaimedTaxInclusiveAmount>0</AlreadyClaimedTaxInclusiveAmount>
            isDocTaxSubTotal.AlreadyClaimedTaxInclusiveAmount = 0
            ' <DifferenceTaxableAmount>7000</DifferenceTaxableAmount>
            isDocTaxSubTotal.DifferenceTaxableAmount = isDocTaxSubTotal.TaxableAmount
            ' <DifferenceTaxAmount>1470</DifferenceTaxAmount>
            isDocTaxSubTotal.DifferenceTaxAmount = isDocTaxSubTotal.TaxAmount
            ' <DifferenceTaxInclusiveAmount>8470</DifferenceTaxInclusiveAmount>
            isDocTaxSubTotal.DifferenceTaxInclusiveAmount = isDocTaxSubTotal.TaxInclusiveAmount
            ' <TaxCategory>
            isDocTaxSubTotal.TaxCategory = New TaxCategoryType With {
                .Percent = sazbaDph.Key,
                .VATApplicableSpecified = False,
                .LocalReverseChargeFlagSpecified = False
            }
            isdocSubTotals.Add(isDocTaxSubTotal)
        Next
        isdocTaxTotal.TaxSubTotal = isdocSubTotals.ToArray
        ' The overall VAT comes from the line loop and equals the sum of the subtotals' TaxAmount
        ' values, since both add up the same DPH values.
        isdocTaxTotal.TaxAmount = DphSum
        isdocTaxTotal.TaxAmountCurrSpecified = False
        xinv.TaxTotal = isdocTaxTotal
        ' konec souhrnu dph
        ' legal monetary <LegalMonetaryTotal>
        Dim legalMonetaryTotal As New LegalMonetaryTotalType
        ' <TaxExclusiveAmount>7000</TaxExclusiveAmount>
        legalMonetaryTotal.TaxExclusiveAmount = ZakladSum
        ' <TaxExclusiveAmountCurrSpecified>False</TaxExclusiveAmountCurrSpecified>
        legalMonetaryTotal.TaxExclusiveAmountCurrSpecified = False
        ' <TaxInclusiveAmount>8470</TaxInclusiveAmount>
        legalMonetaryTotal.TaxInclusiveAmount = CelkemSum
        ' <TaxInclusiveAmountCurrSpecified>False</TaxInclusiveAmountCurrSpecified>
        legalMonetaryTotal.TaxInclusiveAmountCurrSpecified = False
        ' <AlreadyClaimedTaxExclusiveAmount>0</AlreadyClaimedTaxExclusiveAmount>
        legalMonetaryTotal.AlreadyClaimedTaxExclusiveAmount = 0
        ' <AlreadyClaimedTaxExclusiveAmountCurrSpecified>False</AlreadyClaimedTaxExclusiveAmountCurrSpecified>
        legalMonetaryTotal.AlreadyClaimedTaxExclusiveAmountCurrSpecified = False
        ' <AlreadyClaimedTaxInclusiveAmount>0</AlreadyClaimedTaxInclusiveAmount>
        legalMonetaryTotal.AlreadyClaimedTaxInclusiveAmount = 0
        ' <AlreadyClaimedTaxInclusiveAmountCurrSpecified>False</AlreadyClaimedTaxInclusiveAmountCurrSpecified>
        legalMonetaryTotal.AlreadyClaimedTaxInclusiveAmountCurrSpecified = False
        ' <DifferenceTaxExclusiveAmount>7000</DifferenceTaxExclusiveAmount>
        legalMonetaryTotal.DifferenceTaxExclusiveAmount = ZakladSum
        ' <DifferenceTaxExclusiveAmountCurrSpecified>False</DifferenceTaxExclusiveAmountCurrSpecified>
        legalMonetaryTotal.DifferenceTaxExclusiveAmountCurrSpecified = False
        ' <DifferenceTaxInclusiveAmount>8470</DifferenceTaxInclusiveAmount>
        legalMonetaryTotal.DifferenceTaxInclusiveAmount = CelkemSum
        ' <DifferenceTaxInclusiveAmountCurrSpecified>False</DifferenceTaxInclusiveAmountCurrSpecified>
        legalMonetaryTotal.DifferenceTaxInclusiveAmountCurrSpecified = False
        ' <PayableRoundingAmountCurrSpecified>False</PayableRoundingAmountCurrSpecified>
        legalMonetaryTotal.PayableRoundingAmountCurrSpecified = False
        ' <PaidDepositsAmount>0</PaidDepositsAmount>
        legalMonetaryTotal.PaidDepositsAmount = 0
        ' <PaidDepositsAmountCurrSpecified>False</PaidDepositsAmountCurrSpecified>
        legalMonetaryTotal.PaidDepositsAmountCurrSpecified = False
        ' Only the payable amount is rounded. The rounding amount is the signed difference: if the
        ' configured mode rounds 8470.40 to 8470, PayableRoundingAmount is -0.40.
        legalMonetaryTotal.PayableAmount = Zaokrouhlit(CelkemSum, myKonfigurace.ZpusobZaokrouhlovani)
        legalMonetaryTotal.PayableRoundingAmount = legalMonetaryTotal.PayableAmount - CelkemSum
        ' XmlSerializer writes a value that has an xxxSpecified partner only when that flag is
        ' True, so this forces PayableRoundingAmount out even when it is 0.
        legalMonetaryTotal.PayableRoundingAmountSpecified = True
        legalMonetaryTotal.PayableAmountCurrSpecified = False
        xinv.LegalMonetaryTotal = legalMonetaryTotal
        ' konec legal monetary

        ' podklad pro faktu na prevod na ucet
        ' <PaymentMeans>
        Dim ucet As clsBankovniUcet = Nothing
        ' The supplier account is parsed only when it is filled in. A parse failure is rethrown as
        ' ISDOCException so that batch export records it for this invoice instead of aborting.
        If Not String.IsNullOrEmpty(faktura.DUCET) Then
            Try
                ucet = New clsBankovniUcet(faktura.DUCET)
            Catch ex As UcetException
                Throw New ISDOCException(ex.Message)
            End Try
        End If
        ' <PaymentMeansCode>42</PaymentMeansCode>
        Dim certifikat As PaymentMeansCodeType
        ' The payment means code depends only on whether an account was parsed: Item42 with an
        ' account, Item10 without one.
        If ucet IsNot Nothing Then
            certifikat = PaymentMeansCodeType.Item42
        Else
            certifikat = PaymentMeansCodeType.Item10
        End If

        Dim isdocPayment As New PaymentType
        ' <Payment>
        isdocPayment.partialPayment = False
        ' <PaidAmount>11374</PaidAmount>
        isdocPayment.PaidAmount = CelkemSum
        ' <PaymentMeansCode>42</PaymentMeansCode>
        isdocPayment.PaymentMeansCode = certifikat
        ' <Details>
        Dim isdocDetails As New DetailsType
        ' The dictionary is turned into the parallel ItemsElementName and Items arrays. Keys and
        ' Values of one Dictionary enumerate in matching order, so each element name stays paired
        ' with its value. Adding the same choice twice would throw ArgumentException.
        Dim isdocDetailsValues As New Dictionary(Of ItemsChoiceType1, Object)
        ' <PaymentDueDate>2018-02-05</PaymentDueDate>
        isdocDetailsValues.Add(ItemsChoiceType1.PaymentDueDate, faktura.DSPLATNOSTI)
        ' Without a parsed account, ID and BankCode are still written, as empty strings.
        If ucet Is Nothing Then
            ' <ID>
            isdocDetailsValues.Add(ItemsChoiceType1.ID, "")
            ' <BankCode>
            isdocDetailsValues.Add(ItemsChoiceType1.BankCode, "")
        Else
            isdocDetailsValues.Add(ItemsChoiceType1.ID, ucet.CisloUctu)
            ' <BankCode>
            isdocDetailsValues.Add(ItemsChoiceType1.BankCode, ucet.kodBanky)
        End If

        ' <Name>
        isdocDetailsValues.Add(ItemsChoiceType1.Name, If(faktura.DBANKA, ""))
        ' <IBAN>
        isdocDetailsValues.Add(ItemsChoiceType1.IBAN, "")
        ' <BIC>
        isdocDetailsValues.Add(ItemsChoiceType1.BIC, "")

        ' <VariableSymbol>
        If Not String.IsNullOrEmpty(faktura.VS) Then
            ' VS is always non-empty here because of the check at the start, so VariableSymbol is
            ' always present. SpecificSymbol is optional.
            isdocDetailsValues.Add(ItemsChoiceType1.VariableSymbol, faktura.VS)
        End If
        ' <SpecificSymbol>
        If Not String.IsNullOrEmpty(faktura.SS) Then
            isdocDetailsValues.Add(ItemsChoiceType1.SpecificSymbol, faktura.SS)
        End If
        ' </Details>
        isdocDetails.Items = isdocDetailsValues.Values.ToArray
        isdocDetails.ItemsElementName = isdocDetailsValues.Keys.ToArray
        isdocPayment.Details = isdocDetails
        ' </Payment>

        ' </PaymentMeans>
        xinv.PaymentMeans = New PaymentMeansType With {.Payment = {isdocPayment}}
        ' </Invoice>

        ' export souboru
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' MkDir throws when the folder already exists, so every error is ignored here. A folder
        ' that truly cannot be created shows up as a failure when the file is written.
        Try
            MkDir(System.IO.Path.Combine(path, "ISDOC"))
        Catch ex As Exception
        End Try
        ' The name is built from VS and today's date, e.g. VS 123 gives
        ' ISDOC\Faktura_123_<ddMMyyyy>.isdoc. Exporting the same VS twice on one day overwrites
        ' the earlier file.
        Dim myfile As New IO.FileInfo(path & String.Format("\ISDOC\Faktura_{1}_{0:ddMMyyyy}.isdoc", Now, faktura.VS))
        ToXML(xinv, myfile)
        Return myfile
    End Function

    ''' <summary>
    ''' Does nothing for Nothing. Otherwise it runs ISDOC validation on the file at that path.
    ''' </summary>
    Private Sub CheckValid(myFileInfo As FileInfo)
        If myFileInfo Is Nothing Then
            Exit Sub
        End If
        Dim validace As New clsValidaceXML(myFileInfo.FullName)
        validace.ValidaceISDOC()
    End Sub

    ''' <summary>
    ''' Given Nothing, it deletes the target file and ignores a failed delete. Otherwise it
    ''' serializes with an XmlSerializer built for the object's runtime type.
    ''' </summary>
    Private Sub ToXML(obj As Object, myFile As FileInfo)
        If obj Is Nothing Then
            Try
                Kill(myFile.FullName)
            Catch
            End Try
            Exit Sub
        End If
        Dim FileStream As StreamWriter
        Dim soap As New XmlSerializer(obj.GetType)
        ' A StreamWriter opened on a path creates the file or overwrites an existing one.
        FileStream = New StreamWriter(myFile.FullName)
        soap.Serialize(FileStream, obj)
        FileStream.Close()
    End Sub

End Class

''' <summary>
''' Marks invoice data problems with a user-readable message. ISDOCFaktury catches this type to
''' collect per-invoice errors and treats every other exception as fatal.
''' </summary>
Friend Class ISDOCException
    Inherits Exception
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class
