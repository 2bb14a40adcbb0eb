' Holds statistics for XmlSerializer in plain property classes. SocialniRehabilitacePobytova is a
' nested form object, while TelefKrizovaPomoc, TerenniProgramy, TlumocnickeSluzby and
' FakultativniCinnosti can each be a document root. The first three roots carry a kodDruhuSluzby
' attribute with its own default, and each wraps one or two nested form objects (Terenni,
' Ambulantni) whose classes extend base form types declared elsewhere. Data moves one way at a
' time: a caller fills properties and serializes a root, or XmlSerializer builds the object tree
' from XML through parameterless constructors and property setters; no class here computes or
' validates anything. Each numeric count is paired with an XmlIgnore'd XxxSpecified flag that
' decides whether its element is written, so callers must set both, and renaming any public member
' or class changes the XML names.
Namespace okpmodel

    ''' <summary>
    ''' The same attribute set recurs on every class below. Serializable allows runtime (non-XML)
    ''' serialization, which XmlSerializer itself does not require. DebuggerStepThrough makes Step
    ''' Into pass over these accessors. AnonymousType:=True maps the class to an inline schema type,
    ''' so the element name in the XML comes from the property that holds the object, not from the
    ''' class name. Unlike the four root classes further down, this class has no XmlRoot attribute.
    ''' </summary>
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class SocialniRehabilitacePobytova
        Inherits FormaSluzbyPobytovaTyp

        '8.24
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' XmlSerializer pairs a public Boolean named &lt;Property&gt;Specified with the property
        ''' of the same name. On writing, it emits PocetSetkaniDo15min only while this flag is True.
        ''' On reading, it sets the flag to True when the element is present in the input. Both
        ''' fields start at 0 and False, so a newly constructed object writes none of its counts
        ''' until a caller raises the flags.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        ''' <summary>
        ''' Serialized as an element named PocetSetkaniDo15min holding an unsigned 32-bit number, 0
        ''' to 4294967295. A negative value or a value above that range in the input XML makes
        ''' deserialization throw instead of clamping or wrapping.
        ''' </summary>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                ' Returns 0 both when nothing was assigned and when the element was missing from
                ' the XML. Only PocetSetkaniDo15minSpecified tells an absent value apart from a
                ' real 0.
                Return Me.pocetSetkaniDo15minField
            End Get
            Set
                ' Assigning here leaves the flag untouched. For example, setting 7 without setting
                ' PocetSetkaniDo15minSpecified = True still omits the element from the output.
                ' Setting the flag to True while the value stays at 0 writes an explicit 0.
                Me.pocetSetkaniDo15minField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer still finds it by its exact name
        ''' and uses it as the presence switch for PocetSetkaniDo15min. If either property is
        ''' renamed so the names no longer match, the pairing is lost and the count is written on
        ''' every serialization, even when it is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo15minFieldSpecified = Value
            End Set
        End Property

        '8.25
        Private pocetSetkaniDo30minField As UInteger

        ''' <summary>
        ''' The bands from PocetSetkaniDo30min through PocetSetkaniNad120min repeat the Do15min pair
        ''' exactly: one UInteger value and one flag each, with no link between bands. Setting only
        ''' PocetSetkaniDo60min and its flag writes just that one element. No code here sums the
        ''' bands or compares them with each other.
        ''' </summary>
        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set
                Me.pocetSetkaniDo30minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo30minFieldSpecified = Value
            End Set
        End Property

        '8.26
        Private pocetSetkaniDo60minField As UInteger

        ''' <summary>
        ''' Each flag belongs to its own band only. Raising PocetSetkaniDo60minSpecified does
        ''' nothing for PocetSetkaniDo30min or PocetSetkaniDo90min, which still need their own flags
        ''' set.
        ''' </summary>
        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set
                Me.pocetSetkaniDo60minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo60minFieldSpecified = Value
            End Set
        End Property

        '8.27
        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set
                Me.pocetSetkaniDo90minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo90minFieldSpecified = Value
            End Set
        End Property

        '8.28
        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set
                Me.pocetSetkaniDo120minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo120minFieldSpecified = Value
            End Set
        End Property

        '8.29
        Private pocetSetkaniNad120minField As UInteger

        ''' <summary>
        ''' PocetSetkaniNad120min is the last duration band of this class. Like every other band, it
        ''' stays out of the output until its own flag is True.
        ''' </summary>
        Private pocetSetkaniNad120minFieldSpecified As Boolean

        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set
                Me.pocetSetkaniNad120minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniNad120minFieldSpecified = Value
            End Set
        End Property

        '8.30
        Private pomocOsHygienPoskPodmPocetField As UInteger

        Private pomocOsHygienPoskPodmPocetFieldSpecified As Boolean

        ''' <summary>
        ''' The last four properties of this class break from the band naming but keep the same
        ''' value-plus-flag shape. Each is a UInteger accepting 0 to 4294967295, and each is omitted
        ''' until its own flag is set.
        ''' </summary>
        Public Property PomocOsHygienPoskPodmPocet() As UInteger
            Get
                Return Me.pomocOsHygienPoskPodmPocetField
            End Get
            Set
                Me.pomocOsHygienPoskPodmPocetField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PomocOsHygienPoskPodmPocetSpecified() As Boolean
            Get
                Return Me.pomocOsHygienPoskPodmPocetFieldSpecified
            End Get
            Set
                Me.pomocOsHygienPoskPodmPocetFieldSpecified = Value
            End Set
        End Property

        '8.31
        Private pocUzivPoskytStravaField As UInteger

        Private pocUzivPoskytStravaFieldSpecified As Boolean

        Public Property PocUzivPoskytStrava() As UInteger
            Get
                Return Me.pocUzivPoskytStravaField
            End Get
            Set
                Me.pocUzivPoskytStravaField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocUzivPoskytStravaSpecified() As Boolean
            Get
                Return Me.pocUzivPoskytStravaFieldSpecified
            End Get
            Set
                Me.pocUzivPoskytStravaFieldSpecified = Value
            End Set
        End Property

        '8.32
        Private pocSkutVyuzLuzkodnuField As UInteger

        Private pocSkutVyuzLuzkodnuFieldSpecified As Boolean

        ''' <summary>
        ''' PocSkutVyuzLuzkodnu and MaxPocVyuzLuzkodnu are stored independently. Assigning one
        ''' changes neither the other value nor either flag, and the serializer writes whichever
        ''' ones are flagged.
        ''' </summary>
        Public Property PocSkutVyuzLuzkodnu() As UInteger
            Get
                Return Me.pocSkutVyuzLuzkodnuField
            End Get
            Set
                Me.pocSkutVyuzLuzkodnuField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocSkutVyuzLuzkodnuSpecified() As Boolean
            Get
                Return Me.pocSkutVyuzLuzkodnuFieldSpecified
            End Get
            Set
                Me.pocSkutVyuzLuzkodnuFieldSpecified = Value
            End Set
        End Property

        '8.33
        Private maxPocVyuzLuzkodnuField As UInteger

        Private maxPocVyuzLuzkodnuFieldSpecified As Boolean

        Public Property MaxPocVyuzLuzkodnu() As UInteger
            Get
                Return Me.maxPocVyuzLuzkodnuField
            End Get
            Set
                Me.maxPocVyuzLuzkodnuField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property MaxPocVyuzLuzkodnuSpecified() As Boolean
            Get
                Return Me.maxPocVyuzLuzkodnuFieldSpecified
            End Get
            Set
                ' Setting this flag to False after a value was read from XML drops
                ' MaxPocVyuzLuzkodnu from the next serialization. The stored number stays readable
                ' through the MaxPocVyuzLuzkodnu property.
                Me.maxPocVyuzLuzkodnuFieldSpecified = Value
            End Set
        End Property
    End Class

    'EV služba - Krizová pomoc (Telefonická krizová pomoc a Telefonická krizová pomoc-terén)
    '18
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
        System.Xml.Serialization.XmlRootAttribute(Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class TelefKrizovaPomoc

        ''' <summary>
        ''' Holds the only child object of this root. When it is Nothing, XmlSerializer writes no
        ''' Terenni element. When the input XML has no Terenni element, the field stays Nothing
        ''' after deserialization, so readers must check it before use.
        ''' </summary>
        Private terenniField As TelefKrizovaPomocTerenni

        ''' <summary>
        ''' Starts at 18, so a newly constructed object already carries this code. XmlSerializer
        ''' creates objects through the parameterless constructor, which runs this initializer, and
        ''' overwrites the field only when the attribute is present. An input document that lacks
        ''' kodDruhuSluzby therefore still yields 18 here.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 18

        Public Property Terenni() As TelefKrizovaPomocTerenni
            Get
                Return Me.terenniField
            End Get
            Set
                Me.terenniField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute writes the code as an attribute of the TelefKrizovaPomoc element rather
        ''' than as a child element. The attribute name is the property name exactly as spelled, in
        ''' lower case. With no matching Specified member, the attribute is written on every
        ''' serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                ' Accepts any value from 0 to 65535, and nothing ties the value to the class. For
                ' example, assigning 32 produces a TelefKrizovaPomoc element whose kodDruhuSluzby
                ' attribute reads 32.
                Me.kodDruhuSluzbyField = Value
            End Set
        End Property
    End Class

    '18
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class TelefKrizovaPomocTerenni
        Inherits FormaSluzbyTerenniTyp

        '10.16
        Private pocetHovoruDo5minField As UInteger

        ''' <summary>
        ''' TelefKrizovaPomocTerenni is the type of TelefKrizovaPomoc.Terenni, and its base
        ''' FormaSluzbyTerenniTyp is shared with two other classes below. Its count suffixes step by
        ''' 5 from Do5min to Do60min and end with Nad60min. For example, filling only
        ''' PocetHovoruDo10min = 4 with its flag True yields one child element, and every other band
        ''' is left out rather than written as 0.
        ''' </summary>
        Private pocetHovoruDo5minFieldSpecified As Boolean

        Public Property PocetHovoruDo5min() As UInteger
            Get
                Return Me.pocetHovoruDo5minField
            End Get
            Set
                ' Stores the number without touching PocetHovoruDo5minSpecified. Code that fills
                ' counts from another source has to raise the matching flag in the same step, or
                ' the value is lost on output.
                Me.pocetHovoruDo5minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo5minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo5minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo5minFieldSpecified = Value
            End Set
        End Property

        '10.17
        Private pocetHovoruDo10minField As UInteger

        Private pocetHovoruDo10minFieldSpecified As Boolean

        Public Property PocetHovoruDo10min() As UInteger
            Get
                Return Me.pocetHovoruDo10minField
            End Get
            Set
                Me.pocetHovoruDo10minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo10minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo10minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo10minFieldSpecified = Value
            End Set
        End Property

        '10.18
        Private pocetHovoruDo15minField As UInteger

        Private pocetHovoruDo15minFieldSpecified As Boolean

        Public Property PocetHovoruDo15min() As UInteger
            Get
                Return Me.pocetHovoruDo15minField
            End Get
            Set
                Me.pocetHovoruDo15minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo15minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo15minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo15minFieldSpecified = Value
            End Set
        End Property

        '10.19
        Private pocetHovoruDo20minField As UInteger

        Private pocetHovoruDo20minFieldSpecified As Boolean

        Public Property PocetHovoruDo20min() As UInteger
            Get
                Return Me.pocetHovoruDo20minField
            End Get
            Set
                Me.pocetHovoruDo20minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo20minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo20minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo20minFieldSpecified = Value
            End Set
        End Property

        '10.20
        Private pocetHovoruDo25minField As UInteger

        Private pocetHovoruDo25minFieldSpecified As Boolean

        Public Property PocetHovoruDo25min() As UInteger
            Get
                Return Me.pocetHovoruDo25minField
            End Get
            Set
                Me.pocetHovoruDo25minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo25minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo25minFieldSpecified
            End Get
            Set
                ' After deserialization, this flag is True exactly when a PocetHovoruDo25min
                ' element was present. Copying it together with the value preserves that presence
                ' when the object is written back out.
                Me.pocetHovoruDo25minFieldSpecified = Value
            End Set
        End Property

        '10.21
        Private pocetHovoruDo30minField As UInteger

        Private pocetHovoruDo30minFieldSpecified As Boolean

        Public Property PocetHovoruDo30min() As UInteger
            Get
                Return Me.pocetHovoruDo30minField
            End Get
            Set
                Me.pocetHovoruDo30minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo30minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo30minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo30minFieldSpecified = Value
            End Set
        End Property

        '10.22
        Private pocetHovoruDo35minField As UInteger

        Private pocetHovoruDo35minFieldSpecified As Boolean

        Public Property PocetHovoruDo35min() As UInteger
            Get
                Return Me.pocetHovoruDo35minField
            End Get
            Set
                Me.pocetHovoruDo35minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo35minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo35minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo35minFieldSpecified = Value
            End Set
        End Property

        '10.23
        Private pocetHovoruDo40minField As UInteger

        Private pocetHovoruDo40minFieldSpecified As Boolean

        Public Property PocetHovoruDo40min() As UInteger
            Get
                Return Me.pocetHovoruDo40minField
            End Get
            Set
                Me.pocetHovoruDo40minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo40minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo40minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo40minFieldSpecified = Value
            End Set
        End Property

        '10.24
        Private pocetHovoruDo45minField As UInteger

        Private pocetHovoruDo45minFieldSpecified As Boolean

        Public Property PocetHovoruDo45min() As UInteger
            Get
                Return Me.pocetHovoruDo45minField
            End Get
            Set
                Me.pocetHovoruDo45minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo45minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo45minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo45minFieldSpecified = Value
            End Set
        End Property

        '10.25
        Private pocetHovoruDo50minField As UInteger

        Private pocetHovoruDo50minFieldSpecified As Boolean

        Public Property PocetHovoruDo50min() As UInteger
            Get
                Return Me.pocetHovoruDo50minField
            End Get
            Set
                Me.pocetHovoruDo50minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo50minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo50minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo50minFieldSpecified = Value
            End Set
        End Property

        '10.26
        Private pocetHovoruDo55minField As UInteger

        Private pocetHovoruDo55minFieldSpecified As Boolean

        Public Property PocetHovoruDo55min() As UInteger
            Get
                Return Me.pocetHovoruDo55minField
            End Get
            Set
                Me.pocetHovoruDo55minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo55minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo55minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo55minFieldSpecified = Value
            End Set
        End Property

        '10.27
        Private pocetHovoruDo60minField As UInteger

        Private pocetHovoruDo60minFieldSpecified As Boolean

        Public Property PocetHovoruDo60min() As UInteger
            Get
                Return Me.pocetHovoruDo60minField
            End Get
            Set
                Me.pocetHovoruDo60minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruDo60minSpecified() As Boolean
            Get
                Return Me.pocetHovoruDo60minFieldSpecified
            End Get
            Set
                Me.pocetHovoruDo60minFieldSpecified = Value
            End Set
        End Property

        '10.28
        Private pocetHovoruNad60minField As UInteger

        Private pocetHovoruNad60minFieldSpecified As Boolean

        ''' <summary>
        ''' PocetHovoruNad60min closes the series of bands in this class. It is a separate UInteger
        ''' with its own flag, and nothing here derives it from the other bands.
        ''' </summary>
        Public Property PocetHovoruNad60min() As UInteger
            Get
                Return Me.pocetHovoruNad60minField
            End Get
            Set
                Me.pocetHovoruNad60minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetHovoruNad60minSpecified() As Boolean
            Get
                Return Me.pocetHovoruNad60minFieldSpecified
            End Get
            Set
                Me.pocetHovoruNad60minFieldSpecified = Value
            End Set
        End Property

        '10.29
        Private intervenceVZajmuKlientaField As UInteger

        Private intervenceVZajmuKlientaFieldSpecified As Boolean

        ''' <summary>
        ''' IntervenceVZajmuKlienta is not one of the duration bands, but it is stored and flagged
        ''' the same way. Reading XML that contains this element sets
        ''' IntervenceVZajmuKlientaSpecified to True, so a read-then-write round trip keeps the
        ''' element even when its value is 0.
        ''' </summary>
        Public Property IntervenceVZajmuKlienta() As UInteger
            Get
                Return Me.intervenceVZajmuKlientaField
            End Get
            Set
                Me.intervenceVZajmuKlientaField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property IntervenceVZajmuKlientaSpecified() As Boolean
            Get
                Return Me.intervenceVZajmuKlientaFieldSpecified
            End Get
            Set
                Me.intervenceVZajmuKlientaFieldSpecified = Value
            End Set
        End Property
    End Class

    'EV služba - Podpora samostatného bydlení (v evidenci SB je Podpora samostatného bydlení označeno jako Terénní programy)
    '32
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
        System.Xml.Serialization.XmlRootAttribute(Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class TerenniProgramy

        ''' <summary>
        ''' Holds the same kind of Terenni child as TelefKrizovaPomoc, but typed as
        ''' TerenniProgramyTerenni. The element name Terenni is identical in both roots, and only
        ''' the enclosing root element decides which class the serializer builds.
        ''' </summary>
        Private terenniField As TerenniProgramyTerenni

        ''' <summary>
        ''' Starts at 32 for the same reason as in TelefKrizovaPomoc. Each root class keeps its own
        ''' kodDruhuSluzby field, so changing this initializer affects only TerenniProgramy objects,
        ''' including those read from XML that lack the attribute.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 32

        Public Property Terenni() As TerenniProgramyTerenni
            Get
                Return Me.terenniField
            End Get
            Set
                Me.terenniField = Value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute on every serialization, with no presence flag, just like the
        ''' matching property in the other root classes.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = Value
            End Set
        End Property
    End Class

    '32
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class TerenniProgramyTerenni
        Inherits FormaSluzbyTerenniTyp

        '11.26
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' TerenniProgramyTerenni repeats the six PocetSetkani bands of
        ''' SocialniRehabilitacePobytova, but it derives from FormaSluzbyTerenniTyp and is a
        ''' separate type. Copying between the two classes therefore has to go property by property,
        ''' carrying each value together with its Specified flag.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set
                ' Same rule as every count: the value reaches the XML only once
                ' PocetSetkaniDo15minSpecified is also True.
                Me.pocetSetkaniDo15minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo15minFieldSpecified = Value
            End Set
        End Property

        '11.27
        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set
                Me.pocetSetkaniDo30minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo30minFieldSpecified = Value
            End Set
        End Property

        '11.28
        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set
                Me.pocetSetkaniDo60minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo60minFieldSpecified = Value
            End Set
        End Property

        '11.29
        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set
                Me.pocetSetkaniDo90minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo90minFieldSpecified = Value
            End Set
        End Property

        '11.30
        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set
                Me.pocetSetkaniDo120minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo120minFieldSpecified = Value
            End Set
        End Property

        '11.31
        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set
                Me.pocetSetkaniNad120minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniNad120minFieldSpecified = Value
            End Set
        End Property

        '11.32
        Private zprostredKontaktSpolProstrProcField As Byte

        ''' <summary>
        ''' These last two members are Byte rather than UInteger, so only 0 to 255 fits. A caller
        ''' converting a larger Integer with CByte gets an OverflowException before the value
        ''' reaches this property. XML input above 255 makes deserialization fail.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set
                Me.zprostredKontaktSpolProstrProcField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set
                Me.zprostredKontaktSpolProstrProcFieldSpecified = Value
            End Set
        End Property

        '11.33
        Private pomocUplPravZajmuAJProcField As Byte

        ''' <summary>
        ''' PomocUplPravZajmuAJProc is also limited to 0 through 255. Its flag is independent of
        ''' ZprostredKontaktSpolProstrProcSpecified, so either Byte value can be written without the
        ''' other.
        ''' </summary>
        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set
                Me.pomocUplPravZajmuAJProcField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set
                Me.pomocUplPravZajmuAJProcFieldSpecified = Value
            End Set
        End Property
    End Class


    'EV služba - Tlumočnické služby
    '19
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
        System.Xml.Serialization.XmlRootAttribute(Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class TlumocnickeSluzby

        ''' <summary>
        ''' TlumocnickeSluzby can hold an Ambulantni child, a Terenni child, both, or neither.
        ''' XmlSerializer writes only the children that are not Nothing, and after reading, either
        ''' field may be Nothing.
        ''' </summary>
        Private ambulantniField As TlumocnickeSluzbyAmbulantni

        Private terenniField As TlumocnickeSluzbyTerenni

        ''' <summary>
        ''' Starts at 19 and keeps that value when the attribute is absent from the input, as in the
        ''' other root classes.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 19

        Public Property Ambulantni() As TlumocnickeSluzbyAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set
                Me.ambulantniField = Value
            End Set
        End Property

        Public Property Terenni() As TlumocnickeSluzbyTerenni
            Get
                Return Me.terenniField
            End Get
            Set
                Me.terenniField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = Value
            End Set
        End Property
    End Class

    '19
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class TlumocnickeSluzbyAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        '12.14
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' TlumocnickeSluzbyAmbulantni is written as the Ambulantni element of TlumocnickeSluzby,
        ''' and its base is FormaSluzbyAmbulantniTyp. It adds the six PocetSetkani bands with the
        ''' usual value-plus-flag pairs and nothing else.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set
                ' Storing a count here affects only the Ambulantni element. The same-named
                ' property in TlumocnickeSluzbyTerenni is a separate field on a separate object.
                Me.pocetSetkaniDo15minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo15minFieldSpecified = Value
            End Set
        End Property

        '12.15
        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set
                Me.pocetSetkaniDo30minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo30minFieldSpecified = Value
            End Set
        End Property

        '12.16
        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set
                Me.pocetSetkaniDo60minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo60minFieldSpecified = Value
            End Set
        End Property

        '12.17
        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set
                Me.pocetSetkaniDo90minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo90minFieldSpecified = Value
            End Set
        End Property

        '12.18
        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set
                Me.pocetSetkaniDo120minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo120minFieldSpecified = Value
            End Set
        End Property

        '12.19
        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set
                Me.pocetSetkaniNad120minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniNad120minFieldSpecified = Value
            End Set
        End Property
    End Class

    '19
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class TlumocnickeSluzbyTerenni
        Inherits FormaSluzbyTerenniTyp

        '13.20
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' TlumocnickeSluzbyTerenni uses the same six band names as TlumocnickeSluzbyAmbulantni,
        ''' but it extends FormaSluzbyTerenniTyp and is written under the Terenni element. A count
        ''' set on one object never appears in the other's XML.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set
                ' As elsewhere, this value is written only while PocetSetkaniDo15minSpecified is
                ' True.
                Me.pocetSetkaniDo15minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo15minFieldSpecified = Value
            End Set
        End Property

        '13.21
        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set
                Me.pocetSetkaniDo30minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo30minFieldSpecified = Value
            End Set
        End Property

        '13.22
        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set
                Me.pocetSetkaniDo60minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo60minFieldSpecified = Value
            End Set
        End Property

        '13.23
        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set
                Me.pocetSetkaniDo90minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo90minFieldSpecified = Value
            End Set
        End Property

        '13.24
        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set
                Me.pocetSetkaniDo120minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo120minFieldSpecified = Value
            End Set
        End Property

        '13.25
        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set
                ' PocetSetkaniNad120min is the final band here. It is independent of the other
                ' bands and of the Ambulantni counterpart.
                Me.pocetSetkaniNad120minField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniNad120minFieldSpecified = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' FakultativniCinnosti is a root element with no kodDruhuSluzby attribute and no Specified
    ''' flags. Whether each member is written depends only on whether it is Nothing.
    ''' </summary>
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
        System.Xml.Serialization.XmlRootAttribute(Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class FakultativniCinnosti

        ''' <summary>
        ''' Defaults to Nothing, so a new object writes no code elements until a caller assigns an
        ''' array.
        ''' </summary>
        Private kodFakultativniCinnostiField() As UShort

        Private jinaFakultCinnostField As String

        ''' <summary>
        ''' XmlElement with a name makes each array item its own KodFakultativniCinnosti element
        ''' directly under the root, with no wrapping list element. For example, an array {3, 7}
        ''' serializes as two sibling elements in array order, and reading them back rebuilds a
        ''' two-item array. Each item must fit 0 to 65535.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("KodFakultativniCinnosti")>
        Public Property KodFakultativniCinnosti() As UShort()
            Get
                ' Returns the stored array itself, not a copy, because arrays are reference types.
                ' Changing an item through the returned array changes what the next serialization
                ' writes.
                Return Me.kodFakultativniCinnostiField
            End Get
            Set
                Me.kodFakultativniCinnostiField = Value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing value writes no JinaFakultCinnost element. When the element is missing from
        ''' the input XML, the property stays Nothing after deserialization.
        ''' </summary>
        Public Property JinaFakultCinnost() As String
            Get
                Return Me.jinaFakultCinnostField
            End Get
            Set
                Me.jinaFakultCinnostField = Value
            End Set
        End Property

    End Class

End Namespace
