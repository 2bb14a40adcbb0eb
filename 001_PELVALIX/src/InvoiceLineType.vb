' Models one invoice line: its identifier, references to order, delivery note, original document
' and contract lines, the quantity, line amounts with and without tax and before discount, unit
' prices, tax category, notes, item details and extensions. XmlSerializer reads and writes each
' property as a child element named after it, and reordering the properties can change the element
' order in the output. Decimal amounts without a Specified companion are always written, even when
' left at zero. The four optional amounts go out only when their matching Specified flag is True,
' and String properties only when they are not Nothing.
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' Each amount is a separate stored value and no property computes one from another, so the caller
''' must keep totals, tax and unit prices consistent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")>  _
Public Class InvoiceLineType

    Private idField As String

    ''' <summary>
    ''' Each of the four line-reference fields holds one reference object that carries a line or
    ''' paragraph identifier and a ref XML attribute, and Nothing omits that element.
    ''' </summary>
    Private orderReferenceField As OrderLineReferenceType

    Private deliveryNoteReferenceField As DeliveryNoteLineReferenceType

    Private originalDocumentReferenceField As OriginalDocumentLineReferenceType

    Private contractReferenceField As ContractLineReferenceType

    Private egovClassifierField As String

    Private invoicedQuantityField As QuantityType

    ''' <summary>
    ''' The Curr amounts sit beside their counterparts without Curr, and each pair is stored
    ''' independently with no conversion between them.
    ''' </summary>
    Private lineExtensionAmountCurrField As Decimal

    ''' <summary>
    ''' Pairs with LineExtensionAmountCurr: it is False on a new instance, so the amount is omitted
    ''' until a caller sets this to True.
    ''' </summary>
    Private lineExtensionAmountCurrFieldSpecified As Boolean

    ''' <summary>
    ''' LineExtensionAmount has no Specified flag and is always serialized, so an unset line writes
    ''' 0.
    ''' </summary>
    Private lineExtensionAmountField As Decimal

    Private lineExtensionAmountBeforeDiscountField As Decimal

    Private lineExtensionAmountBeforeDiscountFieldSpecified As Boolean

    Private lineExtensionAmountTaxInclusiveCurrField As Decimal

    Private lineExtensionAmountTaxInclusiveCurrFieldSpecified As Boolean

    Private lineExtensionAmountTaxInclusiveField As Decimal

    Private lineExtensionAmountTaxInclusiveBeforeDiscountField As Decimal

    Private lineExtensionAmountTaxInclusiveBeforeDiscountFieldSpecified As Boolean

    Private lineExtensionTaxAmountField As Decimal

    Private unitPriceField As Decimal

    Private unitPriceTaxInclusiveField As Decimal

    Private classifiedTaxCategoryField As ClassifiedTaxCategoryType

    Private noteField As NoteType

    Private vATNoteField As NoteType

    Private itemField As ItemType

    Private extensionsField As ExtensionsType

    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = Value
        End Set
    End Property

    Public Property OrderReference() As OrderLineReferenceType
        Get
            Return Me.orderReferenceField
        End Get
        Set
            Me.orderReferenceField = Value
        End Set
    End Property

    Public Property DeliveryNoteReference() As DeliveryNoteLineReferenceType
        Get
            Return Me.deliveryNoteReferenceField
        End Get
        Set
            Me.deliveryNoteReferenceField = Value
        End Set
    End Property

    Public Property OriginalDocumentReference() As OriginalDocumentLineReferenceType
        Get
            Return Me.originalDocumentReferenceField
        End Get
        Set
            Me.originalDocumentReferenceField = Value
        End Set
    End Property

    Public Property ContractReference() As ContractLineReferenceType
        Get
            Return Me.contractReferenceField
        End Get
        Set
            Me.contractReferenceField = Value
        End Set
    End Property

    Public Property EgovClassifier() As String
        Get
            Return Me.egovClassifierField
        End Get
        Set
            Me.egovClassifierField = Value
        End Set
    End Property

    Public Property InvoicedQuantity() As QuantityType
        Get
            Return Me.invoicedQuantityField
        End Get
        Set
            Me.invoicedQuantityField = Value
        End Set
    End Property

    Public Property LineExtensionAmountCurr() As Decimal
        Get
            Return Me.lineExtensionAmountCurrField
        End Get
        Set
            Me.lineExtensionAmountCurrField = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore hides this flag from the XML. The serializer reads it to decide whether to write
    ''' LineExtensionAmountCurr and sets it True when that element is present on input. Example: an
    ''' amount of 100 with the flag False produces no element, and after an element holding 100 is
    ''' deserialized the flag reads True.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property LineExtensionAmountCurrSpecified() As Boolean
        Get
            Return Me.lineExtensionAmountCurrFieldSpecified
        End Get
        Set
            Me.lineExtensionAmountCurrFieldSpecified = Value
        End Set
    End Property

    Public Property LineExtensionAmount() As Decimal
        Get
            Return Me.lineExtensionAmountField
        End Get
        Set
            Me.lineExtensionAmountField = Value
        End Set
    End Property

    Public Property LineExtensionAmountBeforeDiscount() As Decimal
        Get
            Return Me.lineExtensionAmountBeforeDiscountField
        End Get
        Set
            Me.lineExtensionAmountBeforeDiscountField = Value
        End Set
    End Property

    ''' <summary>
    ''' The same rule applies to LineExtensionAmountBeforeDiscount: setting the amount is not
    ''' enough, because this flag must also be True for the element to appear.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property LineExtensionAmountBeforeDiscountSpecified() As Boolean
        Get
            Return Me.lineExtensionAmountBeforeDiscountFieldSpecified
        End Get
        Set
            Me.lineExtensionAmountBeforeDiscountFieldSpecified = Value
        End Set
    End Property

    Public Property LineExtensionAmountTaxInclusiveCurr() As Decimal
        Get
            Return Me.lineExtensionAmountTaxInclusiveCurrField
        End Get
        Set
            Me.lineExtensionAmountTaxInclusiveCurrField = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag controls LineExtensionAmountTaxInclusiveCurr the same way, and forgetting to set
    ''' it silently drops that amount from the output.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property LineExtensionAmountTaxInclusiveCurrSpecified() As Boolean
        Get
            Return Me.lineExtensionAmountTaxInclusiveCurrFieldSpecified
        End Get
        Set
            Me.lineExtensionAmountTaxInclusiveCurrFieldSpecified = Value
        End Set
    End Property

    Public Property LineExtensionAmountTaxInclusive() As Decimal
        Get
            Return Me.lineExtensionAmountTaxInclusiveField
        End Get
        Set
            Me.lineExtensionAmountTaxInclusiveField = Value
        End Set
    End Property

    Public Property LineExtensionAmountTaxInclusiveBeforeDiscount() As Decimal
        Get
            Return Me.lineExtensionAmountTaxInclusiveBeforeDiscountField
        End Get
        Set
            Me.lineExtensionAmountTaxInclusiveBeforeDiscountField = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag controls LineExtensionAmountTaxInclusiveBeforeDiscount in the same way as the
    ''' other Specified flags.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property LineExtensionAmountTaxInclusiveBeforeDiscountSpecified() As Boolean
        Get
            Return Me.lineExtensionAmountTaxInclusiveBeforeDiscountFieldSpecified
        End Get
        Set
            Me.lineExtensionAmountTaxInclusiveBeforeDiscountFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' LineExtensionTaxAmount, UnitPrice and UnitPriceTaxInclusive have no Specified flag, so each
    ''' one is written on every serialization, zero included.
    ''' </summary>
    Public Property LineExtensionTaxAmount() As Decimal
        Get
            Return Me.lineExtensionTaxAmountField
        End Get
        Set
            Me.lineExtensionTaxAmountField = Value
        End Set
    End Property

    Public Property UnitPrice() As Decimal
        Get
            Return Me.unitPriceField
        End Get
        Set
            Me.unitPriceField = Value
        End Set
    End Property

    Public Property UnitPriceTaxInclusive() As Decimal
        Get
            Return Me.unitPriceTaxInclusiveField
        End Get
        Set
            Me.unitPriceTaxInclusiveField = Value
        End Set
    End Property

    Public Property ClassifiedTaxCategory() As ClassifiedTaxCategoryType
        Get
            Return Me.classifiedTaxCategoryField
        End Get
        Set
            Me.classifiedTaxCategoryField = Value
        End Set
    End Property

    ''' <summary>
    ''' Note and VATNote share NoteType but serialize under different element names, taken from
    ''' their property names.
    ''' </summary>
    Public Property Note() As NoteType
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = Value
        End Set
    End Property

    Public Property VATNote() As NoteType
        Get
            Return Me.vATNoteField
        End Get
        Set
            Me.vATNoteField = Value
        End Set
    End Property

    ''' <summary>
    ''' Leaving Item as Nothing omits the whole Item element, including its identifiers and store
    ''' batches.
    ''' </summary>
    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = Value
        End Set
    End Property

    ''' <summary>
    ''' Extensions holds free-form XML elements captured by ExtensionsType, which lets unmapped
    ''' content on this line round-trip.
    ''' </summary>
    Public Property Extensions() As ExtensionsType
        Get
            Return Me.extensionsField
        End Get
        Set
            Me.extensionsField = Value
        End Set
    End Property
End Class
