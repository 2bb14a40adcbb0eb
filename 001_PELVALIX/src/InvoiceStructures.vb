' Defines the item and line-reference types that InvoiceLineType nests: two single-ID
' identification wrappers, ItemType with its description, identifier slots and store batches, and
' four line references that each pair an inner element with a ref XML attribute. Each class is a
' plain property bag that XmlSerializer maps into the namespace declared on its type, with element
' names taken from the property names. Nothing is validated or derived here, and a property left
' as Nothing simply drops its element on output.
Imports System.Xml.Serialization

''' <summary>
''' Wraps a single ID, so the seller's item code serializes as an ID child inside a
''' SellersItemIdentification element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")>
<System.SerializableAttribute()>
<System.Diagnostics.DebuggerStepThroughAttribute()>
<System.ComponentModel.DesignerCategoryAttribute("code")>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")>
Public Class SellersItemIdentificationType

    Private idField As String

    Public Property ID As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = Value
        End Set
    End Property

End Class

''' <summary>
''' Has the same single-ID shape as SellersItemIdentificationType but holds the catalogue
''' identifier, and the two classes remain separate types even though their content matches.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")>
<System.SerializableAttribute()>
<System.Diagnostics.DebuggerStepThroughAttribute()>
<System.ComponentModel.DesignerCategoryAttribute("code")>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")>
Public Class CatalogueItemIdentificationType

    Private idField As String

    Public Property ID As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = Value
        End Set
    End Property

End Class

''' <summary>
''' Describes the invoiced item with a free-text description, five identification slots and an
''' optional list of store batches.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class ItemType

    Private descriptionField As String

    Private catalogueItemIdentificationField As CatalogueItemIdentificationType

    Private sellersItemIdentificationField As SellersItemIdentificationType

    ''' <summary>
    ''' Seller identification comes in three ranks, primary, secondary and tertiary, each held in
    ''' its own property with its own type rather than in an array.
    ''' </summary>
    Private secondarySellersItemIdentificationField As SecondarySellersItemIdentificationType

    Private tertiarySellersItemIdentificationField As TertiarySellersItemIdentificationType

    Private buyersItemIdentificationField As BuyersItemIdentificationType

    Private storeBatchesField As StoreBatchType()

    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property

    Public Property CatalogueItemIdentification As CatalogueItemIdentificationType
        Get
            Return Me.catalogueItemIdentificationField
        End Get
        Set
            Me.catalogueItemIdentificationField = Value
        End Set
    End Property

    Public Property SellersItemIdentification As SellersItemIdentificationType
        Get
            Return Me.sellersItemIdentificationField
        End Get
        Set
            Me.sellersItemIdentificationField = Value
        End Set
    End Property

    Public Property SecondarySellersItemIdentification As SecondarySellersItemIdentificationType
        Get
            Return Me.secondarySellersItemIdentificationField
        End Get
        Set
            Me.secondarySellersItemIdentificationField = Value
        End Set
    End Property

    Public Property TertiarySellersItemIdentification As TertiarySellersItemIdentificationType
        Get
            Return Me.tertiarySellersItemIdentificationField
        End Get
        Set
            Me.tertiarySellersItemIdentificationField = Value
        End Set
    End Property

    Public Property BuyersItemIdentification As BuyersItemIdentificationType
        Get
            Return Me.buyersItemIdentificationField
        End Get
        Set
            Me.buyersItemIdentificationField = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem produces a StoreBatches wrapper element that holds one StoreBatch child per
    ''' array entry, and IsNullable False makes the serializer skip null entries instead of writing
    ''' nil elements. Example: three batches produce three StoreBatch children, an empty array
    ''' writes an empty wrapper, and Nothing omits the wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("StoreBatch", IsNullable:=False)> _
    Public Property StoreBatches As StoreBatchType()
        Get
            Return Me.storeBatchesField
        End Get
        Set
            Me.storeBatchesField = Value
        End Set
    End Property

End Class

''' <summary>
''' Points at a contract paragraph: ParagraphID is a child element, while ref is written as an
''' attribute on the enclosing ContractReference element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class ContractLineReferenceType

    Private paragraphIDField As String

    Private refField As String

    Public Property ParagraphID As String
        Get
            Return Me.paragraphIDField
        End Get
        Set
            Me.paragraphIDField = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlAttribute places ref on the enclosing element instead of writing it as a child, and the
    ''' lowercase name is used verbatim as the attribute name.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ref As String
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = Value
        End Set
    End Property

End Class

''' <summary>
''' Refers to a line by LineID, with ref serialized as an attribute of the element rather than as a
''' child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class OriginalDocumentLineReferenceType

    Private lineIDField As String

    Private refField As String

    Public Property LineID As String
        Get
            Return Me.lineIDField
        End Get
        Set
            Me.lineIDField = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ref As String
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = Value
        End Set
    End Property

End Class

''' <summary>
''' Has the same LineID-plus-ref shape as OriginalDocumentLineReferenceType, kept as a separate type
''' for the delivery note line reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class DeliveryNoteLineReferenceType

    Private lineIDField As String

    Private refField As String

    Public Property LineID As String
        Get
            Return Me.lineIDField
        End Get
        Set
            Me.lineIDField = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ref As String
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = Value
        End Set
    End Property

End Class

''' <summary>
''' Repeats the LineID-plus-ref shape for the order line, so the three LineID reference classes
''' share one layout but are not interchangeable types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class OrderLineReferenceType

    Private lineIDField As String

    Private refField As String

    Public Property LineID As String
        Get
            Return Me.lineIDField
        End Get
        Set
            Me.lineIDField = Value
        End Set
    End Property

    ''' <summary>
    ''' As in the other line references, ref goes out as an attribute, so it is still written when
    ''' LineID is Nothing and its element is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ref As String
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = Value
        End Set
    End Property

End Class
