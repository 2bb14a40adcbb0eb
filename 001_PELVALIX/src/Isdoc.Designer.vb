Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://isdoc.cz/namespace/2013"),
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://isdoc.cz/namespace/2013", IsNullable:=False)>
Public Class Invoice

    Private documentTypeField As DocumentTypeType

    Private subDocumentTypeField As String

    Private subDocumentTypeOriginField As String

    Private targetConsolidatorField As String

    Private clientOnTargetConsolidatorField As String

    Private clientBankAccountField As String

    Private idField As String

    Private uUIDField As String

    Private egovFlagField As Boolean

    Private egovFlagFieldSpecified As Boolean

    Private iSDS_IDField As String

    Private fileReferenceField As String

    Private referenceNumberField As String

    Private egovClassifiersField() As String

    Private issuingSystemField As String

    Private issueDateField As Date

    Private taxPointDateField As Date

    Private taxPointDateFieldSpecified As Boolean

    Private vATApplicableField As Boolean

    Private electronicPossibilityAgreementReferenceField As NoteType

    Private noteField As NoteType

    Private localCurrencyCodeField As String

    Private foreignCurrencyCodeField As String

    Private currRateField As Decimal

    Private refCurrRateField As Decimal

    Private extensionsField As ExtensionsType

    Private accountingSupplierPartyField As AccountingSupplierPartyType

    Private sellerSupplierPartyField As SellerSupplierPartyType

    Private itemsField() As Object

    Private buyerCustomerPartyField As BuyerCustomerPartyType

    Private orderReferencesField() As OrderReferenceType

    Private deliveryNoteReferencesField() As DeliveryNoteReferenceType

    Private originalDocumentReferencesField() As OriginalDocumentReferenceType

    Private contractReferencesField() As ContractReferenceType

    Private deliveryField As DeliveryType

    Private invoiceLinesField() As InvoiceLineType

    Private nonTaxedDepositsField() As NonTaxedDepositType

    Private taxedDepositsField() As TaxedDepositType

    Private taxTotalField As TaxTotalType

    Private legalMonetaryTotalField As LegalMonetaryTotalType

    Private paymentMeansField As PaymentMeansType

    Private supplementsListField() As SupplementType

    Private anyField As System.Xml.XmlElement

    Private versionField As String

    Public Property DocumentType() As DocumentTypeType
        Get
            Return Me.documentTypeField
        End Get
        Set(ByVal value As DocumentTypeType)
            Me.documentTypeField = value
        End Set
    End Property

    Public Property SubDocumentType() As String
        Get
            Return Me.subDocumentTypeField
        End Get
        Set(ByVal value As String)
            Me.subDocumentTypeField = value
        End Set
    End Property

    Public Property SubDocumentTypeOrigin() As String
        Get
            Return Me.subDocumentTypeOriginField
        End Get
        Set(ByVal value As String)
            Me.subDocumentTypeOriginField = value
        End Set
    End Property

    Public Property TargetConsolidator() As String
        Get
            Return Me.targetConsolidatorField
        End Get
        Set(ByVal value As String)
            Me.targetConsolidatorField = value
        End Set
    End Property

    Public Property ClientOnTargetConsolidator() As String
        Get
            Return Me.clientOnTargetConsolidatorField
        End Get
        Set(ByVal value As String)
            Me.clientOnTargetConsolidatorField = value
        End Set
    End Property

    Public Property ClientBankAccount() As String
        Get
            Return Me.clientBankAccountField
        End Get
        Set(ByVal value As String)
            Me.clientBankAccountField = value
        End Set
    End Property

    Public Property [ID]() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property

    Public Property UUID() As String
        Get
            Return Me.uUIDField
        End Get
        Set(ByVal value As String)
            Me.uUIDField = value
        End Set
    End Property

    Public Property EgovFlag() As Boolean
        Get
            Return Me.egovFlagField
        End Get
        Set(ByVal value As Boolean)
            Me.egovFlagField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property EgovFlagSpecified() As Boolean
        Get
            Return Me.egovFlagFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.egovFlagFieldSpecified = value
        End Set
    End Property

    Public Property ISDS_ID() As String
        Get
            Return Me.iSDS_IDField
        End Get
        Set(ByVal value As String)
            Me.iSDS_IDField = value
        End Set
    End Property

    Public Property FileReference() As String
        Get
            Return Me.fileReferenceField
        End Get
        Set(ByVal value As String)
            Me.fileReferenceField = value
        End Set
    End Property

    Public Property ReferenceNumber() As String
        Get
            Return Me.referenceNumberField
        End Get
        Set(ByVal value As String)
            Me.referenceNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("EgovClassifier", IsNullable:=False)>
    Public Property EgovClassifiers() As String()
        Get
            Return Me.egovClassifiersField
        End Get
        Set(ByVal value As String())
            Me.egovClassifiersField = value
        End Set
    End Property

    Public Property IssuingSystem() As String
        Get
            Return Me.issuingSystemField
        End Get
        Set(ByVal value As String)
            Me.issuingSystemField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property IssueDate() As Date
        Get
            Return Me.issueDateField
        End Get
        Set(ByVal value As Date)
            Me.issueDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property TaxPointDate() As Date
        Get
            Return Me.taxPointDateField
        End Get
        Set(ByVal value As Date)
            Me.taxPointDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property TaxPointDateSpecified() As Boolean
        Get
            Return Me.taxPointDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxPointDateFieldSpecified = value
        End Set
    End Property

    Public Property VATApplicable() As Boolean
        Get
            Return Me.vATApplicableField
        End Get
        Set(ByVal value As Boolean)
            Me.vATApplicableField = value
        End Set
    End Property

    Public Property ElectronicPossibilityAgreementReference() As NoteType
        Get
            Return Me.electronicPossibilityAgreementReferenceField
        End Get
        Set(ByVal value As NoteType)
            Me.electronicPossibilityAgreementReferenceField = value
        End Set
    End Property

    Public Property Note() As NoteType
        Get
            Return Me.noteField
        End Get
        Set(ByVal value As NoteType)
            Me.noteField = value
        End Set
    End Property

    Public Property LocalCurrencyCode() As String
        Get
            Return Me.localCurrencyCodeField
        End Get
        Set(ByVal value As String)
            Me.localCurrencyCodeField = value
        End Set
    End Property

    Public Property ForeignCurrencyCode() As String
        Get
            Return Me.foreignCurrencyCodeField
        End Get
        Set(ByVal value As String)
            Me.foreignCurrencyCodeField = value
        End Set
    End Property

    Public Property CurrRate() As Decimal
        Get
            Return Me.currRateField
        End Get
        Set(ByVal value As Decimal)
            Me.currRateField = value
        End Set
    End Property

    Public Property RefCurrRate() As Decimal
        Get
            Return Me.refCurrRateField
        End Get
        Set(ByVal value As Decimal)
            Me.refCurrRateField = value
        End Set
    End Property

    Public Property Extensions() As ExtensionsType
        Get
            Return Me.extensionsField
        End Get
        Set(ByVal value As ExtensionsType)
            Me.extensionsField = value
        End Set
    End Property

    Public Property AccountingSupplierParty() As AccountingSupplierPartyType
        Get
            Return Me.accountingSupplierPartyField
        End Get
        Set(ByVal value As AccountingSupplierPartyType)
            Me.accountingSupplierPartyField = value
        End Set
    End Property

    Public Property SellerSupplierParty() As SellerSupplierPartyType
        Get
            Return Me.sellerSupplierPartyField
        End Get
        Set(ByVal value As SellerSupplierPartyType)
            Me.sellerSupplierPartyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("AccountingCustomerParty", GetType(AccountingCustomerPartyType)),
     System.Xml.Serialization.XmlElementAttribute("AnonymousCustomerParty", GetType(AnonymousCustomerPartyType))>
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set(ByVal value As Object())
            Me.itemsField = value
        End Set
    End Property

    Public Property BuyerCustomerParty() As BuyerCustomerPartyType
        Get
            Return Me.buyerCustomerPartyField
        End Get
        Set(ByVal value As BuyerCustomerPartyType)
            Me.buyerCustomerPartyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("OrderReference", IsNullable:=False)>
    Public Property OrderReferences() As OrderReferenceType()
        Get
            Return Me.orderReferencesField
        End Get
        Set(ByVal value As OrderReferenceType())
            Me.orderReferencesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("DeliveryNoteReference", IsNullable:=False)>
    Public Property DeliveryNoteReferences() As DeliveryNoteReferenceType()
        Get
            Return Me.deliveryNoteReferencesField
        End Get
        Set(ByVal value As DeliveryNoteReferenceType())
            Me.deliveryNoteReferencesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("OriginalDocumentReference", IsNullable:=False)>
    Public Property OriginalDocumentReferences() As OriginalDocumentReferenceType()
        Get
            Return Me.originalDocumentReferencesField
        End Get
        Set(ByVal value As OriginalDocumentReferenceType())
            Me.originalDocumentReferencesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ContractReference", IsNullable:=False)>
    Public Property ContractReferences() As ContractReferenceType()
        Get
            Return Me.contractReferencesField
        End Get
        Set(ByVal value As ContractReferenceType())
            Me.contractReferencesField = value
        End Set
    End Property

    Public Property Delivery() As DeliveryType
        Get
            Return Me.deliveryField
        End Get
        Set(ByVal value As DeliveryType)
            Me.deliveryField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("InvoiceLine", IsNullable:=False)>
    Public Property InvoiceLines() As InvoiceLineType()
        Get
            Return Me.invoiceLinesField
        End Get
        Set(ByVal value As InvoiceLineType())
            Me.invoiceLinesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("NonTaxedDeposit", IsNullable:=False)>
    Public Property NonTaxedDeposits() As NonTaxedDepositType()
        Get
            Return Me.nonTaxedDepositsField
        End Get
        Set(ByVal value As NonTaxedDepositType())
            Me.nonTaxedDepositsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("TaxedDeposit", IsNullable:=False)>
    Public Property TaxedDeposits() As TaxedDepositType()
        Get
            Return Me.taxedDepositsField
        End Get
        Set(ByVal value As TaxedDepositType())
            Me.taxedDepositsField = value
        End Set
    End Property

    Public Property TaxTotal() As TaxTotalType
        Get
            Return Me.taxTotalField
        End Get
        Set(ByVal value As TaxTotalType)
            Me.taxTotalField = value
        End Set
    End Property

    Public Property LegalMonetaryTotal() As LegalMonetaryTotalType
        Get
            Return Me.legalMonetaryTotalField
        End Get
        Set(ByVal value As LegalMonetaryTotalType)
            Me.legalMonetaryTotalField = value
        End Set
    End Property

    Public Property PaymentMeans() As PaymentMeansType
        Get
            Return Me.paymentMeansField
        End Get
        Set(ByVal value As PaymentMeansType)
            Me.paymentMeansField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("Supplement", IsNullable:=False)>
    Public Property SupplementsList() As SupplementType()
        Get
            Return Me.supplementsListField
        End Get
        Set(ByVal value As SupplementType())
            Me.supplementsListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()>
    Public Property Any() As System.Xml.XmlElement
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement)
            Me.anyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set(ByVal value As String)
            Me.versionField = value
        End Set
    End Property

End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")>
Public Class NoteType

    Private languageIDField As String

    Private valueField As String

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="language")>
    Public Property languageID() As String
        Get
            Return Me.languageIDField
        End Get
        Set(ByVal value As String)
            Me.languageIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property

End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")>
Public Class DigestMethodType

    Private algorithmField As String

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
    Public Property Algorithm() As String
        Get
            Return Me.algorithmField
        End Get
        Set(ByVal value As String)
            Me.algorithmField = value
        End Set
    End Property

End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")>
Public Class SupplementType

    Private filenameField As String

    Private digestMethodField As DigestMethodType

    Private digestValueField As String

    Private previewField As Boolean

    Private previewFieldSpecified As Boolean

    Public Property Filename() As String
        Get
            Return Me.filenameField
        End Get
        Set(ByVal value As String)
            Me.filenameField = value
        End Set
    End Property

    Public Property DigestMethod() As DigestMethodType
        Get
            Return Me.digestMethodField
        End Get
        Set(ByVal value As DigestMethodType)
            Me.digestMethodField = value
        End Set
    End Property

    Public Property DigestValue() As String
        Get
            Return Me.digestValueField
        End Get
        Set(ByVal value As String)
            Me.digestValueField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property preview() As Boolean
        Get
            Return Me.previewField
        End Get
        Set(ByVal value As Boolean)
            Me.previewField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property previewSpecified() As Boolean
        Get
            Return Me.previewFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.previewFieldSpecified = value
        End Set
    End Property

End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")>
Public Class AlternateBankAccountType

    Private idField As String

    Private bankCodeField As String

    Private nameField As String

    Private iBANField As String

    Private bICField As String

    Public Property [ID]() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property

    Public Property BankCode() As String
        Get
            Return Me.bankCodeField
        End Get
        Set(ByVal value As String)
            Me.bankCodeField = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property IBAN() As String
        Get
            Return Me.iBANField
        End Get
        Set(ByVal value As String)
            Me.iBANField = value
        End Set
    End Property

    Public Property BIC() As String
        Get
            Return Me.bICField
        End Get
        Set(ByVal value As String)
            Me.bICField = value
        End Set
    End Property

End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")>
Public Class DetailsType

    Private itemsField() As Object

    Private itemsElementNameField() As ItemsChoiceType1

    <System.Xml.Serialization.XmlElementAttribute("BIC", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("BankCode", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("ConstantSymbol", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("DocumentID", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("IBAN", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("ID", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("IssueDate", GetType(Date), DataType:="date"),
     System.Xml.Serialization.XmlElementAttribute("Name", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("PaymentDueDate", GetType(Date), DataType:="date"),
     System.Xml.Serialization.XmlElementAttribute("SpecificSymbol", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("VariableSymbol", GetType(String)),
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName")>
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set(ByVal value As Object())
            Me.itemsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ItemsElementName"),
     System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property ItemsElementName() As ItemsChoiceType1()
        Get
            Return Me.itemsElementNameField
        End Get
        Set(ByVal value As ItemsChoiceType1())
            Me.itemsElementNameField = value
        End Set
    End Property

End Class
