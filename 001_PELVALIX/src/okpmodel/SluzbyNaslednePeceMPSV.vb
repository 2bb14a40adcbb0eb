' Defines how one kind of social service record is mapped to XML for XmlSerializer. The root class
' holds an optional outpatient part and an optional residential part, plus a service-kind code
' written as an XML attribute. A separate field-form class with its own counters and flags sits
' alongside them. Each optional value-typed element is paired with an XmlIgnore'd Boolean that has
' the same name plus Specified. XmlSerializer reads that Boolean before writing the element and
' sets it to True when it reads the element back, so callers must set both the value and its flag.
' Setters only store values, so the XML output depends entirely on which flags and references the
' caller has set.
Imports System.Xml.Serialization
Imports Result
Imports Common
Imports BL

Namespace okpmodel
    ''' <summary>
    ''' Usable as a document root through XmlRoot. AnonymousType maps it to an inline schema type
    ''' rather than a named one. Ambulantni and Pobytova are reference types with no Specified
    ''' partner: XmlSerializer omits each one that is Nothing, so either, both or neither may
    ''' appear, and nothing here requires one of them.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class SluzbyNaslednePece

        ''' <summary>
        ''' Stays Nothing until assigned or filled from an element in the input XML.
        ''' </summary>
        Private ambulantniField As SluzbyNaslednePeceAmbulantni

        ''' <summary>
        ''' Independent of ambulantniField; nothing in this class keeps only one of the two set.
        ''' </summary>
        Private pobytovaField As SluzbyNaslednePecePobytova

        ''' <summary>
        ''' Preset to 27 so that every new instance, including the one XmlSerializer constructs
        ''' before reading, already carries this service's kind code. If the input has the
        ''' attribute, its value replaces 27; if not, 27 stays. It is a UShort with no Specified
        ''' partner and no DefaultValue, so it is always written, even after being changed to 0.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 27

        ''' <summary>
        ''' Written as a child element named after the property; assigning Nothing removes it from
        ''' the next serialization.
        ''' </summary>
        Public Property Ambulantni() As SluzbyNaslednePeceAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(ByVal value As SluzbyNaslednePeceAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same rules as Ambulantni; the serializer treats the two elements
        ''' independently.
        ''' </summary>
        Public Property Pobytova() As SluzbyNaslednePecePobytova
            Get
                Return Me.pobytovaField
            End Get
            Set(ByVal value As SluzbyNaslednePecePobytova)
                Me.pobytovaField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute makes this an attribute of the root element instead of a child element, and
        ''' the lowercase property name is used verbatim as the attribute name.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set(ByVal value As UShort)
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Residential form of the service. It holds six duration-bucket counts, two AnoNeTyp flags and
    ''' a repeated Obdobi element, each count and flag gated by its own Specified partner.
    ''' XmlSerializer writes the members inherited from FormaSluzbyPobytovaTyp before these.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SluzbyNaslednePecePobytova
        Inherits FormaSluzbyPobytovaTyp

        ''' <summary>
        ''' Counts are UInteger, so they range from 0 to 4,294,967,295 and can never be negative. A
        ''' new instance holds 0 here, with its flag False.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Gates the element. With pocetSetkaniDo15minField = 3 and this flag False, nothing is
        ''' written. Set it to True and the element carries 3. True with a count of 0 writes an
        ''' explicit 0, which lets "reported as zero" differ from "not reported".
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        ''' <summary>
        ''' Open-ended bucket after the five bounded ones; nothing checks the six counts against
        ''' each other or against any total.
        ''' </summary>
        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        ''' <summary>
        ''' Works like the counts: the serializer ignores the value until its Specified partner is
        ''' True, however the value was assigned.
        ''' </summary>
        Private zajisteniPoskytStravyField As AnoNeTyp

        Private zajisteniPoskytStravyFieldSpecified As Boolean

        Private vyuzitiPodmProPripravStravyField As AnoNeTyp

        Private vyuzitiPodmProPripravStravyFieldSpecified As Boolean

        ''' <summary>
        ''' A plain array with no Specified partner. Nothing or an empty array writes no Obdobi
        ''' elements, and on reading the serializer builds the array from the Obdobi occurrences in
        ''' the input.
        ''' </summary>
        Private obdobiField() As Obdobi

        ''' <summary>
        ''' Assigning a count leaves PocetSetkaniDo15minSpecified untouched. Code that fills this
        ''' from data must also set that flag to True, or the value is silently left out of the XML.
        ''' </summary>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to
        ''' PocetSetkaniDo15min only through the Specified name suffix, so renaming either property
        ''' breaks the pairing without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same pairing rule as the 15-minute bucket; set PocetSetkaniDo30minSpecified alongside
        ''' it.
        ''' </summary>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same pairing rule; set PocetSetkaniDo90minSpecified alongside it.
        ''' </summary>
        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Last count bucket; it is emitted only when PocetSetkaniNad120minSpecified is True.
        ''' </summary>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when ZajisteniPoskytStravySpecified is True; assigning a value here does
        ''' not set that flag.
        ''' </summary>
        Public Property ZajisteniPoskytStravy() As AnoNeTyp
            Get
                Return Me.zajisteniPoskytStravyField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.zajisteniPoskytStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZajisteniPoskytStravySpecified() As Boolean
            Get
                Return Me.zajisteniPoskytStravyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.zajisteniPoskytStravyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of ZajisteniPoskytStravy; each of the two AnoNeTyp members needs its own
        ''' Specified flag set.
        ''' </summary>
        Public Property VyuzitiPodmProPripravStravy() As AnoNeTyp
            Get
                Return Me.vyuzitiPodmProPripravStravyField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.vyuzitiPodmProPripravStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property VyuzitiPodmProPripravStravySpecified() As Boolean
            Get
                Return Me.vyuzitiPodmProPripravStravyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vyuzitiPodmProPripravStravyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes one Obdobi element per item directly inside this element,
        ''' with no wrapping container. The getter returns the stored array itself, so changing its
        ''' items changes what is serialized next.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Obdobi")> _
        Public Property Obdobi() As Obdobi()
            Get
                Return Me.obdobiField
            End Get
            Set(ByVal value As Obdobi())
                Me.obdobiField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outpatient form of the service, built on FormaSluzbyAmbulantniTyp. It has the same six
    ''' duration counts as the residential class, each gated by a Specified partner, but no AnoNeTyp
    ''' flags and no Obdobi list.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SluzbyNaslednePeceAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' A new instance holds 0 here with every flag False, so an untouched instance adds no
        ''' count elements beyond those of its base type.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        ''' <summary>
        ''' Storing a count does not set PocetSetkaniDo15minSpecified; both must be set for the
        ''' element to appear.
        ''' </summary>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        ''' <summary>
        ''' On reading, XmlSerializer sets this flag to True whenever the matching element is
        ''' present. An instance read back therefore writes the same elements it was read from.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same pairing rule; set PocetSetkaniDo120minSpecified alongside it.
        ''' </summary>
        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Open-ended bucket; nothing ties it to the bounded counts above it.
        ''' </summary>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Field form built on FormaSluzbyTerenniTyp. It holds a decimal total of hours, a meeting
    ''' count and four AnoNeTyp flags, each written only when its Specified partner is True.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class PruvodPredcitSluzbyTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Decimal keeps fractional hours exact, for example 1.5 stays 1.5 with no binary rounding.
        ''' Nothing here limits its sign or scale.
        ''' </summary>
        Private celkovyPocetHodinField As Decimal

        ''' <summary>
        ''' False by default, so a total of 0 is left out of the XML until this is set to True.
        ''' </summary>
        Private celkovyPocetHodinFieldSpecified As Boolean

        ''' <summary>
        ''' Unsigned count stored independently of celkovyPocetHodinField; no check relates hours to
        ''' meetings.
        ''' </summary>
        Private pocetSetkaniField As UInteger

        Private pocetSetkaniFieldSpecified As Boolean

        Private zprostredKontaktSpolProstrANField As AnoNeTyp

        Private zprostredKontaktSpolProstrANFieldSpecified As Boolean

        Private pomocBeznychZalezitostField As AnoNeTyp

        Private pomocBeznychZalezitostFieldSpecified As Boolean

        Private pomocKomunPriUplPravZajmuField As AnoNeTyp

        Private pomocKomunPriUplPravZajmuFieldSpecified As Boolean

        Private predcitaniJinyZpZprostredInfoField As AnoNeTyp

        Private predcitaniJinyZpZprostredInfoFieldSpecified As Boolean

        Public Property CelkovyPocetHodin() As Decimal
            Get
                Return Me.celkovyPocetHodinField
            End Get
            Set(ByVal value As Decimal)
                Me.celkovyPocetHodinField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CelkovyPocetHodinSpecified() As Boolean
            Get
                Return Me.celkovyPocetHodinFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.celkovyPocetHodinFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkani() As UInteger
            Get
                Return Me.pocetSetkaniField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniSpecified() As Boolean
            Get
                Return Me.pocetSetkaniFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This and the three AnoNeTyp properties after it behave alike: assign the value, then set
        ''' its Specified partner to True to emit it.
        ''' </summary>
        Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
            Get
                Return Me.zprostredKontaktSpolProstrANField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.zprostredKontaktSpolProstrANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrANFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.zprostredKontaktSpolProstrANFieldSpecified = value
            End Set
        End Property

        Public Property PomocBeznychZalezitost() As AnoNeTyp
            Get
                Return Me.pomocBeznychZalezitostField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.pomocBeznychZalezitostField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocBeznychZalezitostSpecified() As Boolean
            Get
                Return Me.pomocBeznychZalezitostFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocBeznychZalezitostFieldSpecified = value
            End Set
        End Property

        Public Property PomocKomunPriUplPravZajmu() As AnoNeTyp
            Get
                Return Me.pomocKomunPriUplPravZajmuField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.pomocKomunPriUplPravZajmuField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocKomunPriUplPravZajmuSpecified() As Boolean
            Get
                Return Me.pomocKomunPriUplPravZajmuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocKomunPriUplPravZajmuFieldSpecified = value
            End Set
        End Property

        Public Property PredcitaniJinyZpZprostredInfo() As AnoNeTyp
            Get
                Return Me.predcitaniJinyZpZprostredInfoField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.predcitaniJinyZpZprostredInfoField = value
            End Set
        End Property

        ''' <summary>
        ''' Last gate in the class; on reading, XmlSerializer sets it to True only if the
        ''' PredcitaniJinyZpZprostredInfo element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PredcitaniJinyZpZprostredInfoSpecified() As Boolean
            Get
                Return Me.predcitaniJinyZpZprostredInfoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.predcitaniJinyZpZprostredInfoFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
