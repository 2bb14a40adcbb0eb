' Declares the objects that XmlSerializer maps to and from the payment, monetary total, tax
' breakdown, deposit, quantity, batch and item identification elements of one XML namespace. Each
' class only holds data: private fields behind Get/Set pairs with no logic, so serializing walks
' the properties and nested objects in turn. PaymentMeansType holds PaymentType items,
' TaxTotalType holds TaxSubTotalType items that each carry a TaxCategoryType, and TaxedDepositType
' carries a ClassifiedTaxCategoryType that in turn holds a LocalReverseChargeType with a
' QuantityType. Optional value-typed members are paired with an XmlIgnore'd Boolean whose name
' ends in Specified. The serializer writes the member only when that flag is True, and sets the
' flag to True when it reads the element or attribute. Nothing here validates a value or checks
' that related amounts agree, so callers must set each amount and its flag before serializing.
Imports System.Xml
Imports System.Xml.Serialization
''' <summary>
''' One payment entry: a paid amount, a means code, details and an optional partialPayment
''' attribute. Serializable lets the runtime formatters copy the private fields. XmlType places the
''' type in the namespace shared by every class here, so its elements are qualified by that
''' namespace. DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class PaymentType

    ''' <summary>
    ''' This has no Specified companion, so PaidAmount is written even when it still holds the
    ''' default 0.
    ''' </summary>
    Private paidAmountField As Decimal

    Private paymentMeansCodeField As PaymentMeansCodeType

    ''' <summary>
    ''' This is reference-typed, so no companion flag is needed: when it is Nothing, the serializer
    ''' writes no Details element.
    ''' </summary>
    Private detailsField As DetailsType

    ''' <summary>
    ''' False is both the default and a meaningful value for this Boolean. The separate flag that
    ''' follows is therefore the only way to tell an explicit False from an absent attribute.
    ''' </summary>
    Private partialPaymentField As Boolean

    Private partialPaymentFieldSpecified As Boolean

    Public Property PaidAmount() As Decimal
        Get
            Return Me.paidAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.paidAmountField = value
        End Set
    End Property
    Public Property PaymentMeansCode() As PaymentMeansCodeType
        Get
            Return Me.paymentMeansCodeField
        End Get
        Set(ByVal value As PaymentMeansCodeType)
            Me.paymentMeansCodeField = value
        End Set
    End Property
    Public Property Details() As DetailsType
        Get
            Return Me.detailsField
        End Get
        Set(ByVal value As DetailsType)
            Me.detailsField = value
        End Set
    End Property
    ''' <summary>
    ''' XmlAttribute writes this on the element for the payment itself instead of as a child
    ''' element. It is written only when partialPaymentSpecified is True. For example,
    ''' partialPayment = True with the flag left False produces no attribute at all.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property partialPayment() As Boolean
        Get
            Return Me.partialPaymentField
        End Get
        Set(ByVal value As Boolean)
            Me.partialPaymentField = value
        End Set
    End Property
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML. The serializer links it to partialPayment by its
    ''' Specified suffix. After deserializing, it is True only if the attribute was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property partialPaymentSpecified() As Boolean
        Get
            Return Me.partialPaymentFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.partialPaymentFieldSpecified = value
        End Set
    End Property
End Class
''' <summary>
''' Container for the payment entries and for a list of alternate bank accounts. The setters keep
''' the caller's array references, so later changes to those arrays show through this object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class PaymentMeansType

    ''' <summary>
    ''' This stays Nothing until assigned. Both a Nothing array and an empty array produce no
    ''' Payment elements.
    ''' </summary>
    Private paymentField() As PaymentType

    Private alternateBankAccountsField() As AlternateBankAccountType

    ''' <summary>
    ''' XmlElement writes each array item as a sibling Payment element directly inside this element,
    ''' with no wrapper. Reading two Payment elements back yields a two-item array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Payment")> _
    Public Property Payment() As PaymentType()
        Get
            Return Me.paymentField
        End Get
        Set(ByVal value As PaymentType())
            Me.paymentField = value
        End Set
    End Property

    ''' <summary>
    ''' Without XmlElement, the array is written inside one AlternateBankAccounts wrapper whose
    ''' children are named AlternateBankAccount. IsNullable:=False means Nothing entries are not
    ''' written with an xsi:nil marker.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("AlternateBankAccount", IsNullable:=False)> _
    Public Property AlternateBankAccounts() As AlternateBankAccountType()
        Get
            Return Me.alternateBankAccountsField
        End Get
        Set(ByVal value As AlternateBankAccountType())
            Me.alternateBankAccountsField = value
        End Set
    End Property
End Class
''' <summary>
''' Document-level monetary totals, each kept as a base amount and a Curr amount, plus rounding,
''' paid-deposit and payable amounts. The class does no arithmetic or cross-checking between these
''' members. Each value in the output is exactly what the caller or the deserializer last stored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class LegalMonetaryTotalType

    ''' <summary>
    ''' Base amounts like this one have no Specified flag, so they are written even at 0. Most of
    ''' the Curr amounts beside them are optional.
    ''' </summary>
    Private taxExclusiveAmountField As Decimal

    ''' <summary>
    ''' This works together with the flag declared after it. With TaxExclusiveAmountCurr = 250.00
    ''' and that flag left False, the element is left out of the output, and the 250.00 is lost on a
    ''' round trip.
    ''' </summary>
    Private taxExclusiveAmountCurrField As Decimal

    Private taxExclusiveAmountCurrFieldSpecified As Boolean

    Private taxInclusiveAmountField As Decimal

    Private taxInclusiveAmountCurrField As Decimal

    Private taxInclusiveAmountCurrFieldSpecified As Boolean

    Private alreadyClaimedTaxExclusiveAmountField As Decimal

    Private alreadyClaimedTaxExclusiveAmountCurrField As Decimal

    Private alreadyClaimedTaxExclusiveAmountCurrFieldSpecified As Boolean

    Private alreadyClaimedTaxInclusiveAmountField As Decimal

    Private alreadyClaimedTaxInclusiveAmountCurrField As Decimal

    Private alreadyClaimedTaxInclusiveAmountCurrFieldSpecified As Boolean

    Private differenceTaxExclusiveAmountField As Decimal

    Private differenceTaxExclusiveAmountCurrField As Decimal

    Private differenceTaxExclusiveAmountCurrFieldSpecified As Boolean

    Private differenceTaxInclusiveAmountField As Decimal

    Private differenceTaxInclusiveAmountCurrField As Decimal

    Private differenceTaxInclusiveAmountCurrFieldSpecified As Boolean

    ''' <summary>
    ''' PayableRoundingAmount is the only base amount in this class with its own Specified flag, so
    ''' it can be left out of the output while the other base amounts cannot.
    ''' </summary>
    Private payableRoundingAmountField As Decimal

    Private payableRoundingAmountFieldSpecified As Boolean

    Private payableRoundingAmountCurrField As Decimal

    Private payableRoundingAmountCurrFieldSpecified As Boolean

    ''' <summary>
    ''' PaidDepositsAmount has no flag, so a document with no deposits still gets this element with
    ''' 0.
    ''' </summary>
    Private paidDepositsAmountField As Decimal

    Private paidDepositsAmountCurrField As Decimal

    Private paidDepositsAmountCurrFieldSpecified As Boolean

    ''' <summary>
    ''' The payable pair follows the same pattern: the base amount is written unconditionally, and
    ''' the Curr amount only when its flag is set.
    ''' </summary>
    Private payableAmountField As Decimal

    Private payableAmountCurrField As Decimal

    Private payableAmountCurrFieldSpecified As Boolean


    ''' <summary>
    ''' Like every property in this class, this is a plain pass-through. No rounding, sign check or
    ''' scale change is applied to the Decimal.
    ''' </summary>
    Public Property TaxExclusiveAmount() As Decimal
        Get
            Return Me.taxExclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.taxExclusiveAmountField = value
        End Set
    End Property
    Public Property TaxExclusiveAmountCurr() As Decimal
        Get
            Return Me.taxExclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.taxExclusiveAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' Set this to True whenever TaxExclusiveAmountCurr should appear. Deserialization sets it from
    ''' the presence of the element, not from its value, so an element holding 0 still yields True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TaxExclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.taxExclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxExclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property TaxInclusiveAmount() As Decimal
        Get
            Return Me.taxInclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.taxInclusiveAmountField = value
        End Set
    End Property
    Public Property TaxInclusiveAmountCurr() As Decimal
        Get
            Return Me.taxInclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.taxInclusiveAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' Assigning TaxInclusiveAmountCurr does not set this flag. Both must be set for the amount to
    ''' be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TaxInclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.taxInclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxInclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxExclusiveAmount() As Decimal
        Get
            Return Me.alreadyClaimedTaxExclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxExclusiveAmountField = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxExclusiveAmountCurr() As Decimal
        Get
            Return Me.alreadyClaimedTaxExclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxExclusiveAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' This works the same way as the other Curr flags: False suppresses
    ''' AlreadyClaimedTaxExclusiveAmountCurr in output whatever value it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property AlreadyClaimedTaxExclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.alreadyClaimedTaxExclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.alreadyClaimedTaxExclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxInclusiveAmount() As Decimal
        Get
            Return Me.alreadyClaimedTaxInclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxInclusiveAmountField = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxInclusiveAmountCurr() As Decimal
        Get
            Return Me.alreadyClaimedTaxInclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxInclusiveAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property AlreadyClaimedTaxInclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.alreadyClaimedTaxInclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.alreadyClaimedTaxInclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property DifferenceTaxExclusiveAmount() As Decimal
        Get
            Return Me.differenceTaxExclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxExclusiveAmountField = value
        End Set
    End Property
    Public Property DifferenceTaxExclusiveAmountCurr() As Decimal
        Get
            Return Me.differenceTaxExclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxExclusiveAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' If the Difference amounts are used in foreign currency, each Curr flag must be raised
    ''' separately. One flag does not cover the others.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DifferenceTaxExclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.differenceTaxExclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.differenceTaxExclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property DifferenceTaxInclusiveAmount() As Decimal
        Get
            Return Me.differenceTaxInclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxInclusiveAmountField = value
        End Set
    End Property
    Public Property DifferenceTaxInclusiveAmountCurr() As Decimal
        Get
            Return Me.differenceTaxInclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxInclusiveAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DifferenceTaxInclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.differenceTaxInclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.differenceTaxInclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    ''' <summary>
    ''' Setting PayableRoundingAmount to 0.40 writes nothing unless PayableRoundingAmountSpecified
    ''' is also True.
    ''' </summary>
    Public Property PayableRoundingAmount() As Decimal
        Get
            Return Me.payableRoundingAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.payableRoundingAmountField = value
        End Set
    End Property
    ''' <summary>
    ''' After reading a document without a rounding element, this is False and PayableRoundingAmount
    ''' keeps its default 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PayableRoundingAmountSpecified() As Boolean
        Get
            Return Me.payableRoundingAmountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.payableRoundingAmountFieldSpecified = value
        End Set
    End Property
    Public Property PayableRoundingAmountCurr() As Decimal
        Get
            Return Me.payableRoundingAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.payableRoundingAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' The Curr rounding amount has its own flag, independent of the base rounding flag. Either one
    ''' can appear without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PayableRoundingAmountCurrSpecified() As Boolean
        Get
            Return Me.payableRoundingAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.payableRoundingAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property PaidDepositsAmount() As Decimal
        Get
            Return Me.paidDepositsAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.paidDepositsAmountField = value
        End Set
    End Property
    Public Property PaidDepositsAmountCurr() As Decimal
        Get
            Return Me.paidDepositsAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.paidDepositsAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PaidDepositsAmountCurrSpecified() As Boolean
        Get
            Return Me.paidDepositsAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.paidDepositsAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property PayableAmount() As Decimal
        Get
            Return Me.payableAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.payableAmountField = value
        End Set
    End Property
    Public Property PayableAmountCurr() As Decimal
        Get
            Return Me.payableAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.payableAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' Reading a document that has PayableAmountCurr sets this to True. Re-serializing the same
    ''' object therefore writes the element again.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PayableAmountCurrSpecified() As Boolean
        Get
            Return Me.payableAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.payableAmountCurrFieldSpecified = value
        End Set
    End Property
End Class
''' <summary>
''' Tax category attached to a tax subtotal: a percent rate, a scheme string and two optional
''' Boolean flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class TaxCategoryType

    ''' <summary>
    ''' Percent has no flag, so a category left at its default is written with a 0 percent rate.
    ''' </summary>
    Private percentField As Decimal

    ''' <summary>
    ''' A Nothing TaxScheme produces no element, while an empty string still produces an empty
    ''' element.
    ''' </summary>
    Private taxSchemeField As String

    ''' <summary>
    ''' Both Boolean members below need Specified companions, because otherwise False could not be
    ''' told apart from absent.
    ''' </summary>
    Private vATApplicableField As Boolean

    Private vATApplicableFieldSpecified As Boolean

    Private localReverseChargeFlagField As Boolean

    Private localReverseChargeFlagFieldSpecified As Boolean

    Public Property Percent() As Decimal
        Get
            Return Me.percentField
        End Get
        Set(ByVal value As Decimal)
            Me.percentField = value
        End Set
    End Property
    Public Property TaxScheme() As String
        Get
            Return Me.taxSchemeField
        End Get
        Set(ByVal value As String)
            Me.taxSchemeField = value
        End Set
    End Property
    ''' <summary>
    ''' VATApplicable is written only when VATApplicableSpecified is True. Setting it to False with
    ''' the flag True writes an explicit false value.
    ''' </summary>
    Public Property VATApplicable() As Boolean
        Get
            Return Me.vATApplicableField
        End Get
        Set(ByVal value As Boolean)
            Me.vATApplicableField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property VATApplicableSpecified() As Boolean
        Get
            Return Me.vATApplicableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.vATApplicableFieldSpecified = value
        End Set
    End Property
    ''' <summary>
    ''' LocalReverseChargeFlag is handled the same way: its value is emitted only together with
    ''' LocalReverseChargeFlagSpecified = True.
    ''' </summary>
    Public Property LocalReverseChargeFlag() As Boolean
        Get
            Return Me.localReverseChargeFlagField
        End Get
        Set(ByVal value As Boolean)
            Me.localReverseChargeFlagField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property LocalReverseChargeFlagSpecified() As Boolean
        Get
            Return Me.localReverseChargeFlagFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.localReverseChargeFlagFieldSpecified = value
        End Set
    End Property
End Class
''' <summary>
''' Tax breakdown for one category. It holds taxable, tax and tax-inclusive amounts in base and Curr
''' form, plus already-claimed and difference variants, and links to one TaxCategoryType. No amount
''' here is computed from another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class TaxSubTotalType

    ''' <summary>
    ''' In this class, each Curr field is declared before its base field. Only the Curr amounts
    ''' carry Specified flags, and the base amounts are written unconditionally.
    ''' </summary>
    Private taxableAmountCurrField As Decimal

    Private taxableAmountCurrFieldSpecified As Boolean

    ''' <summary>
    ''' A subtotal created and serialized without assignments still writes this base amount as 0.
    ''' </summary>
    Private taxableAmountField As Decimal

    Private taxAmountCurrField As Decimal

    Private taxAmountCurrFieldSpecified As Boolean

    Private taxAmountField As Decimal

    Private taxInclusiveAmountCurrField As Decimal

    Private taxInclusiveAmountCurrFieldSpecified As Boolean

    Private taxInclusiveAmountField As Decimal

    Private alreadyClaimedTaxableAmountCurrField As Decimal

    Private alreadyClaimedTaxableAmountCurrFieldSpecified As Boolean

    Private alreadyClaimedTaxableAmountField As Decimal

    Private alreadyClaimedTaxAmountCurrField As Decimal

    Private alreadyClaimedTaxAmountCurrFieldSpecified As Boolean

    Private alreadyClaimedTaxAmountField As Decimal

    Private alreadyClaimedTaxInclusiveAmountCurrField As Decimal

    Private alreadyClaimedTaxInclusiveAmountCurrFieldSpecified As Boolean

    Private alreadyClaimedTaxInclusiveAmountField As Decimal

    Private differenceTaxableAmountCurrField As Decimal

    Private differenceTaxableAmountCurrFieldSpecified As Boolean

    Private differenceTaxableAmountField As Decimal

    Private differenceTaxAmountCurrField As Decimal

    Private differenceTaxAmountCurrFieldSpecified As Boolean

    Private differenceTaxAmountField As Decimal

    Private differenceTaxInclusiveAmountCurrField As Decimal

    Private differenceTaxInclusiveAmountCurrFieldSpecified As Boolean

    Private differenceTaxInclusiveAmountField As Decimal

    ''' <summary>
    ''' When this is left Nothing, no TaxCategory child is written, but all the base amounts are
    ''' still emitted.
    ''' </summary>
    Private taxCategoryField As TaxCategoryType

    Public Property TaxableAmountCurr() As Decimal
        Get
            Return Me.taxableAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.taxableAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' This controls only TaxableAmountCurr; TaxAmountCurr and TaxInclusiveAmountCurr each have
    ''' their own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TaxableAmountCurrSpecified() As Boolean
        Get
            Return Me.taxableAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxableAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property TaxableAmount() As Decimal
        Get
            Return Me.taxableAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.taxableAmountField = value
        End Set
    End Property
    Public Property TaxAmountCurr() As Decimal
        Get
            Return Me.taxAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.taxAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TaxAmountCurrSpecified() As Boolean
        Get
            Return Me.taxAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxAmountCurrFieldSpecified = value
        End Set
    End Property
    ''' <summary>
    ''' TaxAmount is stored as given; it is not derived from TaxableAmount and the category's
    ''' Percent.
    ''' </summary>
    Public Property TaxAmount() As Decimal
        Get
            Return Me.taxAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.taxAmountField = value
        End Set
    End Property
    Public Property TaxInclusiveAmountCurr() As Decimal
        Get
            Return Me.taxInclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.taxInclusiveAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TaxInclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.taxInclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxInclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property TaxInclusiveAmount() As Decimal
        Get
            Return Me.taxInclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.taxInclusiveAmountField = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxableAmountCurr() As Decimal
        Get
            Return Me.alreadyClaimedTaxableAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxableAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' Already-claimed Curr amounts follow the same rule: the value is kept in memory but omitted
    ''' from output while this flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property AlreadyClaimedTaxableAmountCurrSpecified() As Boolean
        Get
            Return Me.alreadyClaimedTaxableAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.alreadyClaimedTaxableAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxableAmount() As Decimal
        Get
            Return Me.alreadyClaimedTaxableAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxableAmountField = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxAmountCurr() As Decimal
        Get
            Return Me.alreadyClaimedTaxAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property AlreadyClaimedTaxAmountCurrSpecified() As Boolean
        Get
            Return Me.alreadyClaimedTaxAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.alreadyClaimedTaxAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxAmount() As Decimal
        Get
            Return Me.alreadyClaimedTaxAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxAmountField = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxInclusiveAmountCurr() As Decimal
        Get
            Return Me.alreadyClaimedTaxInclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxInclusiveAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property AlreadyClaimedTaxInclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.alreadyClaimedTaxInclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.alreadyClaimedTaxInclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property AlreadyClaimedTaxInclusiveAmount() As Decimal
        Get
            Return Me.alreadyClaimedTaxInclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.alreadyClaimedTaxInclusiveAmountField = value
        End Set
    End Property
    Public Property DifferenceTaxableAmountCurr() As Decimal
        Get
            Return Me.differenceTaxableAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxableAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' Difference Curr amounts are optional in the same way. Setting DifferenceTaxableAmountCurr =
    ''' 150 requires this flag to be True for the 150 to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DifferenceTaxableAmountCurrSpecified() As Boolean
        Get
            Return Me.differenceTaxableAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.differenceTaxableAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property DifferenceTaxableAmount() As Decimal
        Get
            Return Me.differenceTaxableAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxableAmountField = value
        End Set
    End Property
    Public Property DifferenceTaxAmountCurr() As Decimal
        Get
            Return Me.differenceTaxAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DifferenceTaxAmountCurrSpecified() As Boolean
        Get
            Return Me.differenceTaxAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.differenceTaxAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property DifferenceTaxAmount() As Decimal
        Get
            Return Me.differenceTaxAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxAmountField = value
        End Set
    End Property
    Public Property DifferenceTaxInclusiveAmountCurr() As Decimal
        Get
            Return Me.differenceTaxInclusiveAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxInclusiveAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DifferenceTaxInclusiveAmountCurrSpecified() As Boolean
        Get
            Return Me.differenceTaxInclusiveAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.differenceTaxInclusiveAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property DifferenceTaxInclusiveAmount() As Decimal
        Get
            Return Me.differenceTaxInclusiveAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.differenceTaxInclusiveAmountField = value
        End Set
    End Property
    ''' <summary>
    ''' The subtotal keeps the same TaxCategoryType instance it was given, so two subtotals sharing
    ''' one category object see each other's edits.
    ''' </summary>
    Public Property TaxCategory() As TaxCategoryType
        Get
            Return Me.taxCategoryField
        End Get
        Set(ByVal value As TaxCategoryType)
            Me.taxCategoryField = value
        End Set
    End Property
End Class
''' <summary>
''' Total tax for the document, together with its per-category subtotals.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class TaxTotalType

    ''' <summary>
    ''' This holds the subtotal objects by reference. An empty or Nothing array produces no
    ''' TaxSubTotal elements.
    ''' </summary>
    Private taxSubTotalField() As TaxSubTotalType

    Private taxAmountCurrField As Decimal

    Private taxAmountCurrFieldSpecified As Boolean

    Private taxAmountField As Decimal


    ''' <summary>
    ''' Each item becomes a TaxSubTotal element directly inside this element. Three categories give
    ''' three sibling elements and, after deserializing, a three-item array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TaxSubTotal")> _
    Public Property TaxSubTotal() As TaxSubTotalType()
        Get
            Return Me.taxSubTotalField
        End Get
        Set(ByVal value As TaxSubTotalType())
            Me.taxSubTotalField = value
        End Set
    End Property
    Public Property TaxAmountCurr() As Decimal
        Get
            Return Me.taxAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.taxAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' This gates TaxAmountCurr only. TaxAmount below has no flag and is written even at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TaxAmountCurrSpecified() As Boolean
        Get
            Return Me.taxAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxAmountCurrFieldSpecified = value
        End Set
    End Property
    ''' <summary>
    ''' TaxAmount is not summed from the subtotals. The getter returns only what was last set or
    ''' read.
    ''' </summary>
    Public Property TaxAmount() As Decimal
        Get
            Return Me.taxAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.taxAmountField = value
        End Set
    End Property
End Class
''' <summary>
''' A deposit that carries tax: identifiers, the taxable and tax-inclusive deposit amounts, and the
''' tax classification used for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class TaxedDepositType

    ''' <summary>
    ''' ID and VariableSymbol are strings, so leaving them Nothing omits their elements without any
    ''' flag.
    ''' </summary>
    Private idField As String

    Private variableSymbolField As String

    ''' <summary>
    ''' The taxable Curr amount is written only together with the flag that follows it. The base
    ''' taxable amount below is written unconditionally.
    ''' </summary>
    Private taxableDepositAmountCurrField As Decimal

    Private taxableDepositAmountCurrFieldSpecified As Boolean

    Private taxableDepositAmountField As Decimal

    Private taxInclusiveDepositAmountCurrField As Decimal

    Private taxInclusiveDepositAmountCurrFieldSpecified As Boolean

    Private taxInclusiveDepositAmountField As Decimal

    ''' <summary>
    ''' When this is left Nothing, the deposit is written without a ClassifiedTaxCategory child.
    ''' </summary>
    Private classifiedTaxCategoryField As ClassifiedTaxCategoryType

    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
    Public Property VariableSymbol() As String
        Get
            Return Me.variableSymbolField
        End Get
        Set(ByVal value As String)
            Me.variableSymbolField = value
        End Set
    End Property
    Public Property TaxableDepositAmountCurr() As Decimal
        Get
            Return Me.taxableDepositAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.taxableDepositAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TaxableDepositAmountCurrSpecified() As Boolean
        Get
            Return Me.taxableDepositAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxableDepositAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property TaxableDepositAmount() As Decimal
        Get
            Return Me.taxableDepositAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.taxableDepositAmountField = value
        End Set
    End Property
    Public Property TaxInclusiveDepositAmountCurr() As Decimal
        Get
            Return Me.taxInclusiveDepositAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.taxInclusiveDepositAmountCurrField = value
        End Set
    End Property
    ''' <summary>
    ''' Raising this flag without assigning TaxInclusiveDepositAmountCurr writes the element with 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TaxInclusiveDepositAmountCurrSpecified() As Boolean
        Get
            Return Me.taxInclusiveDepositAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.taxInclusiveDepositAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property TaxInclusiveDepositAmount() As Decimal
        Get
            Return Me.taxInclusiveDepositAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.taxInclusiveDepositAmountField = value
        End Set
    End Property
    ''' <summary>
    ''' This returns the stored instance itself, so changes made through the returned object affect
    ''' this deposit.
    ''' </summary>
    Public Property ClassifiedTaxCategory() As ClassifiedTaxCategoryType
        Get
            Return Me.classifiedTaxCategoryField
        End Get
        Set(ByVal value As ClassifiedTaxCategoryType)
            Me.classifiedTaxCategoryField = value
        End Set
    End Property
End Class
''' <summary>
''' Tax classification of a deposit: a percent rate, a calculation method, an optional VAT
''' applicability flag and nested local reverse charge data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class ClassifiedTaxCategoryType

    ''' <summary>
    ''' Percent has no flag, so it is written even when it is 0.
    ''' </summary>
    Private percentField As Decimal

    Private vATCalculationMethodField As VATCalculationMethodType

    ''' <summary>
    ''' VATApplicable needs its flag for the same reason as in TaxCategoryType: False and absent
    ''' must be distinguishable.
    ''' </summary>
    Private vATApplicableField As Boolean

    Private vATApplicableFieldSpecified As Boolean

    ''' <summary>
    ''' When this is left Nothing, no LocalReverseCharge element is written, so reverse charge data
    ''' is optional through nullness rather than a flag.
    ''' </summary>
    Private localReverseChargeField As LocalReverseChargeType

    Public Property Percent() As Decimal
        Get
            Return Me.percentField
        End Get
        Set(ByVal value As Decimal)
            Me.percentField = value
        End Set
    End Property
    Public Property VATCalculationMethod() As VATCalculationMethodType
        Get
            Return Me.vATCalculationMethodField
        End Get
        Set(ByVal value As VATCalculationMethodType)
            Me.vATCalculationMethodField = value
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
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property VATApplicableSpecified() As Boolean
        Get
            Return Me.vATApplicableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.vATApplicableFieldSpecified = value
        End Set
    End Property
    Public Property LocalReverseCharge() As LocalReverseChargeType
        Get
            Return Me.localReverseChargeField
        End Get
        Set(ByVal value As LocalReverseChargeType)
            Me.localReverseChargeField = value
        End Set
    End Property
End Class
''' <summary>
''' Local reverse charge data: a code string and a quantity with its unit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class LocalReverseChargeType

    Private localReverseChargeCodeField As String

    ''' <summary>
    ''' This holds a QuantityType, so the quantity is written with its unit as an attribute and the
    ''' number as text.
    ''' </summary>
    Private localReverseChargeQuantityField As QuantityType

    Public Property LocalReverseChargeCode() As String
        Get
            Return Me.localReverseChargeCodeField
        End Get
        Set(ByVal value As String)
            Me.localReverseChargeCodeField = value
        End Set
    End Property
    Public Property LocalReverseChargeQuantity() As QuantityType
        Get
            Return Me.localReverseChargeQuantityField
        End Get
        Set(ByVal value As QuantityType)
            Me.localReverseChargeQuantityField = value
        End Set
    End Property
End Class
''' <summary>
''' A number with a unit. Value becomes the text content of the element, and unitCode becomes an
''' attribute on that same element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class QuantityType

    Private unitCodeField As String

    Private valueField As Decimal

    ''' <summary>
    ''' For example, unitCode set to some code and Value = 2.5 serialize as one element carrying
    ''' that code in its unitCode attribute and 2.5 as its text. A Nothing unitCode omits the
    ''' attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property unitCode() As String
        Get
            Return Me.unitCodeField
        End Get
        Set(ByVal value As String)
            Me.unitCodeField = value
        End Set
    End Property
    ''' <summary>
    ''' XmlText maps the Decimal to the element body, so reading the element parses its text into
    ''' Value.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As Decimal
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As Decimal)
            Me.valueField = value
        End Set
    End Property
End Class
''' <summary>
''' A deposit without tax data: identifiers and a deposit amount in base and optional Curr form.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class NonTaxedDepositType

    Private idField As String

    Private variableSymbolField As String

    ''' <summary>
    ''' The Curr amount is written only when the flag after it is True. DepositAmount has no flag
    ''' and is written even at 0.
    ''' </summary>
    Private depositAmountCurrField As Decimal

    Private depositAmountCurrFieldSpecified As Boolean

    Private depositAmountField As Decimal

    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
    Public Property VariableSymbol() As String
        Get
            Return Me.variableSymbolField
        End Get
        Set(ByVal value As String)
            Me.variableSymbolField = value
        End Set
    End Property
    Public Property DepositAmountCurr() As Decimal
        Get
            Return Me.depositAmountCurrField
        End Get
        Set(ByVal value As Decimal)
            Me.depositAmountCurrField = value
        End Set
    End Property
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DepositAmountCurrSpecified() As Boolean
        Get
            Return Me.depositAmountCurrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.depositAmountCurrFieldSpecified = value
        End Set
    End Property
    Public Property DepositAmount() As Decimal
        Get
            Return Me.depositAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.depositAmountField = value
        End Set
    End Property
End Class
''' <summary>
''' A stock batch entry: name, note, optional expiration date, specification, quantity, batch or
''' serial number, and a seal series identifier.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class StoreBatchType

    Private nameField As String

    Private noteField As NoteType

    ''' <summary>
    ''' Date is a value type, so without the flag that follows, the default Date would be written
    ''' for every batch.
    ''' </summary>
    Private expirationDateField As Date

    Private expirationDateFieldSpecified As Boolean

    Private specificationField As String

    ''' <summary>
    ''' Quantity is reference-typed, so a Nothing quantity is simply left out.
    ''' </summary>
    Private quantityField As QuantityType

    Private batchOrSerialNumberField As BatchOrSerialNumberType

    Private sealSeriesIDField As String

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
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
    ''' <summary>
    ''' DataType "date" writes only the calendar date. Any time of day set on ExpirationDate is
    ''' dropped, and a value read back has a midnight time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property ExpirationDate() As Date
        Get
            Return Me.expirationDateField
        End Get
        Set(ByVal value As Date)
            Me.expirationDateField = value
        End Set
    End Property
    ''' <summary>
    ''' This must be True for ExpirationDate to be written. Reading a batch without that element
    ''' leaves it False and the date at its default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ExpirationDateSpecified() As Boolean
        Get
            Return Me.expirationDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.expirationDateFieldSpecified = value
        End Set
    End Property
    Public Property Specification() As String
        Get
            Return Me.specificationField
        End Get
        Set(ByVal value As String)
            Me.specificationField = value
        End Set
    End Property
    Public Property Quantity() As QuantityType
        Get
            Return Me.quantityField
        End Get
        Set(ByVal value As QuantityType)
            Me.quantityField = value
        End Set
    End Property
    Public Property BatchOrSerialNumber() As BatchOrSerialNumberType
        Get
            Return Me.batchOrSerialNumberField
        End Get
        Set(ByVal value As BatchOrSerialNumberType)
            Me.batchOrSerialNumberField = value
        End Set
    End Property
    Public Property SealSeriesID() As String
        Get
            Return Me.sealSeriesIDField
        End Get
        Set(ByVal value As String)
            Me.sealSeriesIDField = value
        End Set
    End Property
End Class
''' <summary>
''' Buyer-side item identifier holding one ID string. It has the same shape as the two seller
''' identification types below, but as a separate type it has its own XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class BuyersItemIdentificationType

    ''' <summary>
    ''' A Nothing ID omits the element, leaving an empty identification element.
    ''' </summary>
    Private idField As String

    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
End Class
''' <summary>
''' Holds one ID string; its shape is identical to the other identification types, but it is a
''' distinct type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class TertiarySellersItemIdentificationType

    Private idField As String

    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
End Class
''' <summary>
''' A single ID string. It is kept as its own type, so code that accepts one identification type
''' does not accept the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class SecondarySellersItemIdentificationType

    Private idField As String

    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
End Class
