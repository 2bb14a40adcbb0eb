' Classes that XmlSerializer maps onto the XML namespace named in each XmlType attribute. They
' hold no logic, since every accessor only reads or writes its backing field, so the XML that
' comes out depends only on the serialization attributes, on which references are Nothing and on
' the Specified flags. The slozka…Type classes and nepritomnostType are flat records, mzdyType and
' pritomnostType collect records into repeated child elements, and mzdyTypeSlozka and
' pritomnostTypeSlozka each wrap one record of a choice so that mixed sequences keep their order.
' oddoType and uvazekType each pair a date with text, one holding the date as element text and the
' other as an attribute.
Imports System.Xml.Serialization
Imports System
Imports System.ComponentModel
Imports Microsoft.VisualBasic

Namespace stormware
''' <summary>
''' Flat record that is read and written as one element. Serializable marks it for .NET runtime
''' serialization, DebuggerStepThrough makes the debugger step over its accessors, and
''' DesignerCategory code stops the designer from opening it. Unlike the other slozka…Type classes,
''' it has no hodiny member and declares jednic before castka. XmlSerializer writes elements in
''' declaration order, so the two orders differ in the output, and moving a property changes where
''' its element appears.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class slozkaStravenkovyPausalType

    Private kodField As String

    Private nazevField As String

    Private dochazka_kodField As String

    Private dochazka_nazevField As String

    Private jednicField As String

    ''' <summary>
    ''' The Double defaults to 0 and its Specified flag below defaults to False, so a new instance
    ''' writes no castka element at all rather than a zero; both must be set for the amount to
    ''' appear.
    ''' </summary>
    Private castkaField As Double

    Private castkaFieldSpecified As Boolean

    Private strediskoField As String

    Private cinnostField As String

    Private zakazkaField As String

    Private interni_poznamkaField As String

    Private poznamka_pro_tiskField As String

    ''' <summary>
    ''' A Nothing string is left out of the output entirely, while an empty string still writes an
    ''' empty element. On read, an absent element leaves the property Nothing, so callers must check
    ''' for Nothing before using any of these String members.
    ''' </summary>
    Public Property kod() As String
        Get
            Return Me.kodField
        End Get
        Set(value As String)
            Me.kodField = value
        End Set
    End Property

    Public Property nazev() As String
        Get
            Return Me.nazevField
        End Get
        Set(value As String)
            Me.nazevField = value
        End Set
    End Property

    Public Property dochazka_kod() As String
        Get
            Return Me.dochazka_kodField
        End Get
        Set(value As String)
            Me.dochazka_kodField = value
        End Set
    End Property

    Public Property dochazka_nazev() As String
        Get
            Return Me.dochazka_nazevField
        End Get
        Set(value As String)
            Me.dochazka_nazevField = value
        End Set
    End Property

    ''' <summary>
    ''' The schema integer type has no fixed range, so the value is carried as a String and nothing
    ''' in this class parses it. The DataType only tells XmlSerializer the XML type. Code that needs
    ''' a number must choose Integer, Long or Decimal itself and handle text that does not fit, such
    ''' as twenty digits, which overflow Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property jednic() As String
        Get
            Return Me.jednicField
        End Get
        Set(value As String)
            Me.jednicField = value
        End Set
    End Property

    Public Property castka() As Double
        Get
            Return Me.castkaField
        End Get
        Set(value As Double)
            Me.castkaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer treats a Boolean named castkaSpecified as the presence switch for castka, and
    ''' XmlIgnore keeps the switch itself out of the XML. Example: castka = 150.5 with
    ''' castkaSpecified left False writes no castka element; setting castkaSpecified = True as well
    ''' writes castka with the text 150.5. An amount set on its own never reaches the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property castkaSpecified() As Boolean
        Get
            Return Me.castkaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.castkaFieldSpecified = value
        End Set
    End Property

    Public Property stredisko() As String
        Get
            Return Me.strediskoField
        End Get
        Set(value As String)
            Me.strediskoField = value
        End Set
    End Property

    Public Property cinnost() As String
        Get
            Return Me.cinnostField
        End Get
        Set(value As String)
            Me.cinnostField = value
        End Set
    End Property

    Public Property zakazka() As String
        Get
            Return Me.zakazkaField
        End Get
        Set(value As String)
            Me.zakazkaField = value
        End Set
    End Property

    Public Property interni_poznamka() As String
        Get
            Return Me.interni_poznamkaField
        End Get
        Set(value As String)
            Me.interni_poznamkaField = value
        End Set
    End Property

    Public Property poznamka_pro_tisk() As String
        Get
            Return Me.poznamka_pro_tiskField
        End Get
        Set(value As String)
            Me.poznamka_pro_tiskField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same members as slozkaPrescasType, slozkaOhodnoceniType, slozkaPremieType and
''' slozkaMzdaType, in the same order: hodiny sits before castka and jednic after it. These classes
''' share no base type or interface, so copying between them, or handling them together, has to go
''' member by member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class slozkaPriplatekType

    Private kodField As String

    Private nazevField As String

    Private dochazka_kodField As String

    Private dochazka_nazevField As String

    ''' <summary>
    ''' hodiny is a plain String with no DataType, so any text passes through unchecked, including a
    ''' comma decimal or an empty string; turning it into a number is left to whoever reads it.
    ''' </summary>
    Private hodinyField As String

    Private castkaField As Double

    Private castkaFieldSpecified As Boolean

    Private jednicField As String

    Private strediskoField As String

    Private cinnostField As String

    Private zakazkaField As String

    Private interni_poznamkaField As String

    Private poznamka_pro_tiskField As String

    Public Property kod() As String
        Get
            Return Me.kodField
        End Get
        Set(value As String)
            Me.kodField = value
        End Set
    End Property

    Public Property nazev() As String
        Get
            Return Me.nazevField
        End Get
        Set(value As String)
            Me.nazevField = value
        End Set
    End Property

    Public Property dochazka_kod() As String
        Get
            Return Me.dochazka_kodField
        End Get
        Set(value As String)
            Me.dochazka_kodField = value
        End Set
    End Property

    Public Property dochazka_nazev() As String
        Get
            Return Me.dochazka_nazevField
        End Get
        Set(value As String)
            Me.dochazka_nazevField = value
        End Set
    End Property

    Public Property hodiny() As String
        Get
            Return Me.hodinyField
        End Get
        Set(value As String)
            Me.hodinyField = value
        End Set
    End Property

    Public Property castka() As Double
        Get
            Return Me.castkaField
        End Get
        Set(value As Double)
            Me.castkaField = value
        End Set
    End Property

    ''' <summary>
    ''' On read, XmlSerializer sets castkaSpecified to True only when a castka element is present.
    ''' An absent element and an explicit 0 both leave castka at 0, so readers must test this flag,
    ''' not the amount, to tell the two cases apart.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property castkaSpecified() As Boolean
        Get
            Return Me.castkaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.castkaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property jednic() As String
        Get
            Return Me.jednicField
        End Get
        Set(value As String)
            Me.jednicField = value
        End Set
    End Property

    Public Property stredisko() As String
        Get
            Return Me.strediskoField
        End Get
        Set(value As String)
            Me.strediskoField = value
        End Set
    End Property

    Public Property cinnost() As String
        Get
            Return Me.cinnostField
        End Get
        Set(value As String)
            Me.cinnostField = value
        End Set
    End Property

    Public Property zakazka() As String
        Get
            Return Me.zakazkaField
        End Get
        Set(value As String)
            Me.zakazkaField = value
        End Set
    End Property

    Public Property interni_poznamka() As String
        Get
            Return Me.interni_poznamkaField
        End Get
        Set(value As String)
            Me.interni_poznamkaField = value
        End Set
    End Property

    Public Property poznamka_pro_tisk() As String
        Get
            Return Me.poznamka_pro_tiskField
        End Get
        Set(value As String)
            Me.poznamka_pro_tiskField = value
        End Set
    End Property
End Class

''' <summary>
''' Identical member for member to slozkaPriplatekType, yet a separate type. mzdyTypeSlozka picks
''' the element name from the runtime type of its Item, so each record kind needs its own class for
''' that choice to work without a choice identifier. Substituting one slozka type for another
''' changes which element name is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class slozkaOhodnoceniType

    Private kodField As String

    Private nazevField As String

    Private dochazka_kodField As String

    Private dochazka_nazevField As String

    Private hodinyField As String

    Private castkaField As Double

    Private castkaFieldSpecified As Boolean

    Private jednicField As String

    Private strediskoField As String

    Private cinnostField As String

    Private zakazkaField As String

    Private interni_poznamkaField As String

    Private poznamka_pro_tiskField As String

    Public Property kod() As String
        Get
            Return Me.kodField
        End Get
        Set(value As String)
            Me.kodField = value
        End Set
    End Property

    Public Property nazev() As String
        Get
            Return Me.nazevField
        End Get
        Set(value As String)
            Me.nazevField = value
        End Set
    End Property

    Public Property dochazka_kod() As String
        Get
            Return Me.dochazka_kodField
        End Get
        Set(value As String)
            Me.dochazka_kodField = value
        End Set
    End Property

    Public Property dochazka_nazev() As String
        Get
            Return Me.dochazka_nazevField
        End Get
        Set(value As String)
            Me.dochazka_nazevField = value
        End Set
    End Property

    Public Property hodiny() As String
        Get
            Return Me.hodinyField
        End Get
        Set(value As String)
            Me.hodinyField = value
        End Set
    End Property

    Public Property castka() As Double
        Get
            Return Me.castkaField
        End Get
        Set(value As Double)
            Me.castkaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property castkaSpecified() As Boolean
        Get
            Return Me.castkaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.castkaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property jednic() As String
        Get
            Return Me.jednicField
        End Get
        Set(value As String)
            Me.jednicField = value
        End Set
    End Property

    Public Property stredisko() As String
        Get
            Return Me.strediskoField
        End Get
        Set(value As String)
            Me.strediskoField = value
        End Set
    End Property

    Public Property cinnost() As String
        Get
            Return Me.cinnostField
        End Get
        Set(value As String)
            Me.cinnostField = value
        End Set
    End Property

    Public Property zakazka() As String
        Get
            Return Me.zakazkaField
        End Get
        Set(value As String)
            Me.zakazkaField = value
        End Set
    End Property

    Public Property interni_poznamka() As String
        Get
            Return Me.interni_poznamkaField
        End Get
        Set(value As String)
            Me.interni_poznamkaField = value
        End Set
    End Property

    Public Property poznamka_pro_tisk() As String
        Get
            Return Me.poznamka_pro_tiskField
        End Get
        Set(value As String)
            Me.poznamka_pro_tiskField = value
        End Set
    End Property
End Class

''' <summary>
''' Another record with the shared member list. Inside mzdyType its instances always appear as
''' premie elements, whether they are held in the premie array or wrapped in a mzdyTypeSlozka.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class slozkaPremieType

    Private kodField As String

    Private nazevField As String

    Private dochazka_kodField As String

    Private dochazka_nazevField As String

    Private hodinyField As String

    Private castkaField As Double

    Private castkaFieldSpecified As Boolean

    Private jednicField As String

    Private strediskoField As String

    Private cinnostField As String

    Private zakazkaField As String

    Private interni_poznamkaField As String

    Private poznamka_pro_tiskField As String

    Public Property kod() As String
        Get
            Return Me.kodField
        End Get
        Set(value As String)
            Me.kodField = value
        End Set
    End Property

    Public Property nazev() As String
        Get
            Return Me.nazevField
        End Get
        Set(value As String)
            Me.nazevField = value
        End Set
    End Property

    Public Property dochazka_kod() As String
        Get
            Return Me.dochazka_kodField
        End Get
        Set(value As String)
            Me.dochazka_kodField = value
        End Set
    End Property

    Public Property dochazka_nazev() As String
        Get
            Return Me.dochazka_nazevField
        End Get
        Set(value As String)
            Me.dochazka_nazevField = value
        End Set
    End Property

    Public Property hodiny() As String
        Get
            Return Me.hodinyField
        End Get
        Set(value As String)
            Me.hodinyField = value
        End Set
    End Property

    Public Property castka() As Double
        Get
            Return Me.castkaField
        End Get
        Set(value As Double)
            Me.castkaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property castkaSpecified() As Boolean
        Get
            Return Me.castkaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.castkaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property jednic() As String
        Get
            Return Me.jednicField
        End Get
        Set(value As String)
            Me.jednicField = value
        End Set
    End Property

    Public Property stredisko() As String
        Get
            Return Me.strediskoField
        End Get
        Set(value As String)
            Me.strediskoField = value
        End Set
    End Property

    Public Property cinnost() As String
        Get
            Return Me.cinnostField
        End Get
        Set(value As String)
            Me.cinnostField = value
        End Set
    End Property

    Public Property zakazka() As String
        Get
            Return Me.zakazkaField
        End Get
        Set(value As String)
            Me.zakazkaField = value
        End Set
    End Property

    Public Property interni_poznamka() As String
        Get
            Return Me.interni_poznamkaField
        End Get
        Set(value As String)
            Me.interni_poznamkaField = value
        End Set
    End Property

    Public Property poznamka_pro_tisk() As String
        Get
            Return Me.poznamka_pro_tiskField
        End Get
        Set(value As String)
            Me.poznamka_pro_tiskField = value
        End Set
    End Property
End Class

''' <summary>
''' Record written as mzda inside mzdyType, both from the mzda array and from a mzdyTypeSlozka whose
''' Item holds this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class slozkaMzdaType

    Private kodField As String

    Private nazevField As String

    Private dochazka_kodField As String

    Private dochazka_nazevField As String

    Private hodinyField As String

    Private castkaField As Double

    Private castkaFieldSpecified As Boolean

    Private jednicField As String

    Private strediskoField As String

    Private cinnostField As String

    Private zakazkaField As String

    Private interni_poznamkaField As String

    Private poznamka_pro_tiskField As String

    Public Property kod() As String
        Get
            Return Me.kodField
        End Get
        Set(value As String)
            Me.kodField = value
        End Set
    End Property

    Public Property nazev() As String
        Get
            Return Me.nazevField
        End Get
        Set(value As String)
            Me.nazevField = value
        End Set
    End Property

    Public Property dochazka_kod() As String
        Get
            Return Me.dochazka_kodField
        End Get
        Set(value As String)
            Me.dochazka_kodField = value
        End Set
    End Property

    Public Property dochazka_nazev() As String
        Get
            Return Me.dochazka_nazevField
        End Get
        Set(value As String)
            Me.dochazka_nazevField = value
        End Set
    End Property

    Public Property hodiny() As String
        Get
            Return Me.hodinyField
        End Get
        Set(value As String)
            Me.hodinyField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes the Double through XmlConvert, so the decimal separator is always a dot
    ''' whatever the thread culture. Being binary floating point, 0.1 + 0.2 is stored and written as
    ''' 0.30000000000000004, so exact cents survive only if the value is rounded before it is
    ''' assigned.
    ''' </summary>
    Public Property castka() As Double
        Get
            Return Me.castkaField
        End Get
        Set(value As Double)
            Me.castkaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property castkaSpecified() As Boolean
        Get
            Return Me.castkaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.castkaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property jednic() As String
        Get
            Return Me.jednicField
        End Get
        Set(value As String)
            Me.jednicField = value
        End Set
    End Property

    Public Property stredisko() As String
        Get
            Return Me.strediskoField
        End Get
        Set(value As String)
            Me.strediskoField = value
        End Set
    End Property

    Public Property cinnost() As String
        Get
            Return Me.cinnostField
        End Get
        Set(value As String)
            Me.cinnostField = value
        End Set
    End Property

    Public Property zakazka() As String
        Get
            Return Me.zakazkaField
        End Get
        Set(value As String)
            Me.zakazkaField = value
        End Set
    End Property

    Public Property interni_poznamka() As String
        Get
            Return Me.interni_poznamkaField
        End Get
        Set(value As String)
            Me.interni_poznamkaField = value
        End Set
    End Property

    Public Property poznamka_pro_tisk() As String
        Get
            Return Me.poznamka_pro_tiskField
        End Get
        Set(value As String)
            Me.poznamka_pro_tiskField = value
        End Set
    End Property
End Class

''' <summary>
''' Container whose seven arrays each become repeated child elements directly under the mzdyType
''' element, with no wrapper element per array. On write the arrays come out grouped in declaration
''' order, all mzda before any premie and so on. An interleaved sequence such as mzda, premie, mzda
''' therefore cannot be reproduced with the typed arrays; only the slozka array, written last,
''' carries mixed kinds in their own order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class mzdyType

    ''' <summary>
    ''' A Nothing array and a zero-length array both write no mzda elements. After reading a
    ''' document that has no mzda, the property stays Nothing, so loops over it need a Nothing
    ''' check.
    ''' </summary>
    Private mzdaField() As slozkaMzdaType

    Private premieField() As slozkaPremieType

    Private osobni_ohodnoceniField() As slozkaOhodnoceniType

    Private priplatekField() As slozkaPriplatekType

    Private stravenkovy_pausalField() As slozkaStravenkovyPausalType

    Private obecna_slozkaField() As slozkaObecnaType

    Private slozkaField() As mzdyTypeSlozka

    ''' <summary>
    ''' XmlElement on an array means flat repetition: two items give two sibling mzda elements, each
    ''' serialized as a slozkaMzdaType, rather than one mzda element containing a list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("mzda")> _
    Public Property mzda() As slozkaMzdaType()
        Get
            Return Me.mzdaField
        End Get
        Set(value As slozkaMzdaType())
            Me.mzdaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("premie")> _
    Public Property premie() As slozkaPremieType()
        Get
            Return Me.premieField
        End Get
        Set(value As slozkaPremieType())
            Me.premieField = value
        End Set
    End Property

    ''' <summary>
    ''' The explicit name in XmlElement fixes the XML name independently of the property, so
    ''' renaming the property does not change the element osobni_ohodnoceni that is read or written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("osobni_ohodnoceni")> _
    Public Property osobni_ohodnoceni() As slozkaOhodnoceniType()
        Get
            Return Me.osobni_ohodnoceniField
        End Get
        Set(value As slozkaOhodnoceniType())
            Me.osobni_ohodnoceniField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("priplatek")> _
    Public Property priplatek() As slozkaPriplatekType()
        Get
            Return Me.priplatekField
        End Get
        Set(value As slozkaPriplatekType())
            Me.priplatekField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("stravenkovy_pausal")> _
    Public Property stravenkovy_pausal() As slozkaStravenkovyPausalType()
        Get
            Return Me.stravenkovy_pausalField
        End Get
        Set(value As slozkaStravenkovyPausalType())
            Me.stravenkovy_pausalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("obecna_slozka")> _
    Public Property obecna_slozka() As slozkaObecnaType()
        Get
            Return Me.obecna_slozkaField
        End Get
        Set(value As slozkaObecnaType())
            Me.obecna_slozkaField = value
        End Set
    End Property

    ''' <summary>
    ''' Each item writes one slozka element containing exactly one child, whose name comes from the
    ''' type of that item's Item. This keeps an arbitrary mix of the six record kinds in list order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("slozka")> _
    Public Property slozka() As mzdyTypeSlozka()
        Get
            Return Me.slozkaField
        End Get
        Set(value As mzdyTypeSlozka())
            Me.slozkaField = value
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType True marks this as the inline type of the slozka element in mzdyType, with no
''' named schema type of its own; one instance is one slozka element holding a single record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class mzdyTypeSlozka

    ''' <summary>
    ''' Declared as Object so that one field can hold any of the six record types listed on Item
    ''' below.
    ''' </summary>
    Private itemField As Object

    ''' <summary>
    ''' On write, XmlSerializer picks the child element name from the runtime type of Item: a
    ''' slozkaPremieType writes premie and a slozkaMzdaType writes mzda. On read, the element name
    ''' picks the type to create. Any other type, a String for instance, makes serialization throw
    ''' InvalidOperationException. When Item is Nothing, an empty slozka element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("mzda", GetType(slozkaMzdaType)), _
     System.Xml.Serialization.XmlElementAttribute("obecna_slozka", GetType(slozkaObecnaType)), _
     System.Xml.Serialization.XmlElementAttribute("osobni_ohodnoceni", GetType(slozkaOhodnoceniType)), _
     System.Xml.Serialization.XmlElementAttribute("premie", GetType(slozkaPremieType)), _
     System.Xml.Serialization.XmlElementAttribute("priplatek", GetType(slozkaPriplatekType)), _
     System.Xml.Serialization.XmlElementAttribute("stravenkovy_pausal", GetType(slozkaStravenkovyPausalType))> _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(value As Object)
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Record that pritomnostType uses under four different element names. Because all of those names
''' map to this single type, the type alone cannot say which element an instance belongs to, which
''' is why pritomnostTypeSlozka carries a separate ItemElementName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class slozkaPrescasType

    Private kodField As String

    Private nazevField As String

    Private dochazka_kodField As String

    Private dochazka_nazevField As String

    Private hodinyField As String

    Private castkaField As Double

    Private castkaFieldSpecified As Boolean

    Private jednicField As String

    Private strediskoField As String

    Private cinnostField As String

    Private zakazkaField As String

    Private interni_poznamkaField As String

    Private poznamka_pro_tiskField As String

    Public Property kod() As String
        Get
            Return Me.kodField
        End Get
        Set(value As String)
            Me.kodField = value
        End Set
    End Property

    Public Property nazev() As String
        Get
            Return Me.nazevField
        End Get
        Set(value As String)
            Me.nazevField = value
        End Set
    End Property

    Public Property dochazka_kod() As String
        Get
            Return Me.dochazka_kodField
        End Get
        Set(value As String)
            Me.dochazka_kodField = value
        End Set
    End Property

    Public Property dochazka_nazev() As String
        Get
            Return Me.dochazka_nazevField
        End Get
        Set(value As String)
            Me.dochazka_nazevField = value
        End Set
    End Property

    Public Property hodiny() As String
        Get
            Return Me.hodinyField
        End Get
        Set(value As String)
            Me.hodinyField = value
        End Set
    End Property

    Public Property castka() As Double
        Get
            Return Me.castkaField
        End Get
        Set(value As Double)
            Me.castkaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property castkaSpecified() As Boolean
        Get
            Return Me.castkaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.castkaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property jednic() As String
        Get
            Return Me.jednicField
        End Get
        Set(value As String)
            Me.jednicField = value
        End Set
    End Property

    Public Property stredisko() As String
        Get
            Return Me.strediskoField
        End Get
        Set(value As String)
            Me.strediskoField = value
        End Set
    End Property

    Public Property cinnost() As String
        Get
            Return Me.cinnostField
        End Get
        Set(value As String)
            Me.cinnostField = value
        End Set
    End Property

    Public Property zakazka() As String
        Get
            Return Me.zakazkaField
        End Get
        Set(value As String)
            Me.zakazkaField = value
        End Set
    End Property

    Public Property interni_poznamka() As String
        Get
            Return Me.interni_poznamkaField
        End Get
        Set(value As String)
            Me.interni_poznamkaField = value
        End Set
    End Property

    Public Property poznamka_pro_tisk() As String
        Get
            Return Me.poznamka_pro_tiskField
        End Get
        Set(value As String)
            Me.poznamka_pro_tiskField = value
        End Set
    End Property
End Class

''' <summary>
''' Container with four arrays of the same record type, told apart in the XML only by element name.
''' Moving an instance from prescas_pracovni_den to naduvazek_den_klidu changes nothing but the name
''' written around it. As in mzdyType, the typed arrays are written grouped in declaration order,
''' and slozka is the only way to keep a mixed order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class pritomnostType

    Private prescas_pracovni_denField() As slozkaPrescasType

    Private prescas_den_kliduField() As slozkaPrescasType

    Private naduvazek_pracovni_denField() As slozkaPrescasType

    Private naduvazek_den_kliduField() As slozkaPrescasType

    Private slozkaField() As pritomnostTypeSlozka

    ''' <summary>
    ''' Because all four arrays share slozkaPrescasType, these XmlElement name strings are the only
    ''' thing separating the four lists in the XML; a typo here would merge one list's output into
    ''' another name or make it unreadable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("prescas_pracovni_den")> _
    Public Property prescas_pracovni_den() As slozkaPrescasType()
        Get
            Return Me.prescas_pracovni_denField
        End Get
        Set(value As slozkaPrescasType())
            Me.prescas_pracovni_denField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("prescas_den_klidu")> _
    Public Property prescas_den_klidu() As slozkaPrescasType()
        Get
            Return Me.prescas_den_kliduField
        End Get
        Set(value As slozkaPrescasType())
            Me.prescas_den_kliduField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("naduvazek_pracovni_den")> _
    Public Property naduvazek_pracovni_den() As slozkaPrescasType()
        Get
            Return Me.naduvazek_pracovni_denField
        End Get
        Set(value As slozkaPrescasType())
            Me.naduvazek_pracovni_denField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("naduvazek_den_klidu")> _
    Public Property naduvazek_den_klidu() As slozkaPrescasType()
        Get
            Return Me.naduvazek_den_kliduField
        End Get
        Set(value As slozkaPrescasType())
            Me.naduvazek_den_kliduField = value
        End Set
    End Property

    ''' <summary>
    ''' Each pritomnostTypeSlozka becomes one slozka element holding one record, whose element name
    ''' comes from its ItemElementName, not from its type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("slozka")> _
    Public Property slozka() As pritomnostTypeSlozka()
        Get
            Return Me.slozkaField
        End Get
        Set(value As pritomnostTypeSlozka())
            Me.slozkaField = value
        End Set
    End Property
End Class

''' <summary>
''' Inline type of the slozka element in pritomnostType, holding one record under one of four names.
''' Unlike mzdyTypeSlozka, it needs a choice identifier because all four names share one type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class pritomnostTypeSlozka

    ''' <summary>
    ''' Typed as slozkaPrescasType rather than Object because every allowed element carries that
    ''' type.
    ''' </summary>
    Private itemField As slozkaPrescasType

    ''' <summary>
    ''' Records which of the four element names Item is written under. It must be kept in step with
    ''' Item, since the serializer never infers it from the record.
    ''' </summary>
    Private itemElementNameField As ItemChoiceType

    ''' <summary>
    ''' XmlChoiceIdentifier names ItemElementName as the selector. On write, the serializer emits
    ''' the element whose name matches that enum value; on read, it sets the enum from the element
    ''' it found. Setting only Item leaves the enum at its zero value, so the record goes out under
    ''' whichever name that value matches.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("naduvazek_den_klidu", GetType(slozkaPrescasType)), _
     System.Xml.Serialization.XmlElementAttribute("naduvazek_pracovni_den", GetType(slozkaPrescasType)), _
     System.Xml.Serialization.XmlElementAttribute("prescas_den_klidu", GetType(slozkaPrescasType)), _
     System.Xml.Serialization.XmlElementAttribute("prescas_pracovni_den", GetType(slozkaPrescasType)), _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
    Public Property Item() As slozkaPrescasType
        Get
            Return Me.itemField
        End Get
        Set(value As slozkaPrescasType)
            Me.itemField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the selector out of the XML; its value exists only in memory and is rebuilt
    ''' from the element name each time a document is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ItemElementName() As ItemChoiceType
        Get
            Return Me.itemElementNameField
        End Get
        Set(value As ItemChoiceType)
            Me.itemElementNameField = value
        End Set
    End Property
End Class

''' <summary>
''' One element whose text content is a date and which may carry a nepritomnost attribute.
''' nepritomnostType uses it for both od and do, so each of the two can carry its own attribute
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class oddoType

    Private nepritomnostField As String

    Private valueField As Date

    ''' <summary>
    ''' XmlAttribute puts the String on the element as an attribute. Nothing omits the attribute,
    ''' while an empty string writes it with an empty value.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property nepritomnost() As String
        Get
            Return Me.nepritomnostField
        End Get
        Set(value As String)
            Me.nepritomnostField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlText with DataType date writes only the calendar date as the element's text, so any time
    ''' of day on Value is dropped and reads back as midnight. Date cannot be Nothing, so an unset
    ''' Value still writes the minimum Date rather than leaving the text out.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="date")> _
    Public Property Value() As Date
        Get
            Return Me.valueField
        End Get
        Set(value As Date)
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Record without castka, hodiny or jednic. Instead it carries two oddoType elements, od and do,
''' plus an optional Double proc_sazba with its own presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class nepritomnostType

    Private kodField As String

    Private nazevField As String

    Private dochazka_kodField As String

    Private dochazka_nazevField As String

    ''' <summary>
    ''' A Nothing od or do writes no element, so a record can omit either one. On read, an absent
    ''' element leaves the reference Nothing, so callers must check before using its Value.
    ''' </summary>
    Private odField As oddoType

    Private doField As oddoType

    Private proc_sazbaField As Double

    Private proc_sazbaFieldSpecified As Boolean

    Private strediskoField As String

    Private cinnostField As String

    Private zakazkaField As String

    Private interni_poznamkaField As String

    Private poznamka_pro_tiskField As String

    Public Property kod() As String
        Get
            Return Me.kodField
        End Get
        Set(value As String)
            Me.kodField = value
        End Set
    End Property

    Public Property nazev() As String
        Get
            Return Me.nazevField
        End Get
        Set(value As String)
            Me.nazevField = value
        End Set
    End Property

    Public Property dochazka_kod() As String
        Get
            Return Me.dochazka_kodField
        End Get
        Set(value As String)
            Me.dochazka_kodField = value
        End Set
    End Property

    Public Property dochazka_nazev() As String
        Get
            Return Me.dochazka_nazevField
        End Get
        Set(value As String)
            Me.dochazka_nazevField = value
        End Set
    End Property

    Public Property od() As oddoType
        Get
            Return Me.odField
        End Get
        Set(value As oddoType)
            Me.odField = value
        End Set
    End Property

    ''' <summary>
    ''' The brackets are needed because Do is a Visual Basic keyword. The property name itself is
    ''' still do, so XmlSerializer writes and reads an element named do.
    ''' </summary>
    Public Property [do]() As oddoType
        Get
            Return Me.doField
        End Get
        Set(value As oddoType)
            Me.doField = value
        End Set
    End Property

    Public Property proc_sazba() As Double
        Get
            Return Me.proc_sazbaField
        End Get
        Set(value As Double)
            Me.proc_sazbaField = value
        End Set
    End Property

    ''' <summary>
    ''' Presence switch for proc_sazba, working like castkaSpecified in the slozka classes. Setting
    ''' proc_sazba = 50 with this flag left False writes no proc_sazba element, and reading a
    ''' document without one leaves the flag False and proc_sazba at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property proc_sazbaSpecified() As Boolean
        Get
            Return Me.proc_sazbaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.proc_sazbaFieldSpecified = value
        End Set
    End Property

    Public Property stredisko() As String
        Get
            Return Me.strediskoField
        End Get
        Set(value As String)
            Me.strediskoField = value
        End Set
    End Property

    Public Property cinnost() As String
        Get
            Return Me.cinnostField
        End Get
        Set(value As String)
            Me.cinnostField = value
        End Set
    End Property

    Public Property zakazka() As String
        Get
            Return Me.zakazkaField
        End Get
        Set(value As String)
            Me.zakazkaField = value
        End Set
    End Property

    Public Property interni_poznamka() As String
        Get
            Return Me.interni_poznamkaField
        End Get
        Set(value As String)
            Me.interni_poznamkaField = value
        End Set
    End Property

    Public Property poznamka_pro_tisk() As String
        Get
            Return Me.poznamka_pro_tiskField
        End Get
        Set(value As String)
            Me.poznamka_pro_tiskField = value
        End Set
    End Property
End Class

''' <summary>
''' Element whose text is a String Value and whose date sits in a datum attribute, the reverse
''' arrangement of oddoType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class uvazekType

    Private datumField As Date

    Private valueField As String

    ''' <summary>
    ''' datum is written as an attribute holding only the date part. Being a non-nullable Date with
    ''' no Specified flag, it is always written, so an unset value appears as the minimum Date.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="date")> _
    Public Property datum() As Date
        Get
            Return Me.datumField
        End Get
        Set(value As Date)
            Me.datumField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlText makes Value the element's content. It is kept as a String, so any text, numeric or
    ''' not, is carried without a check.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(value As String)
            Me.valueField = value
        End Set
    End Property
End Class
End Namespace
