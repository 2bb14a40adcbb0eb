' Models one service type as a root XML element. It can hold an Ambulantni part, a Terenni part,
' four Byte values with presence flags, and a kodDruhuSluzby attribute that starts at 25. The two
' part classes below extend FormaSluzbyAmbulantniTyp and FormaSluzbyTerenniTyp with their own
' counters; the Terenni part declares six meeting counters where the Ambulantni part declares two.
' Serialization descends from the root into whichever part objects are non-null, and writes each
' value-typed member only through its Specified flag. An object graph therefore maps to XML only
' as far as those references and flags allow.
Imports System.Xml.Serialization

Namespace okpmodel

    ''' <summary>
    ''' XmlRoot lets XmlSerializer use this class as the top element of a document. The element is
    ''' named after the class and placed in the same namespace as its children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class NizkoPrahZarDetiMladez

        ''' <summary>
        ''' A Nothing reference omits the Ambulantni element entirely, and reading XML without that
        ''' element leaves the property Nothing. Code that walks the parts must check for Nothing
        ''' first, since reference members have no Specified flag.
        ''' </summary>
        Private ambulantniField As NizkoPrahZarDetiMladezAmbulantni

        ''' <summary>
        ''' Independent of Ambulantni: both, either or neither part can be set, and nothing here
        ''' enforces a choice.
        ''' </summary>
        Private terenniField As NizkoPrahZarDetiMladezTerenni

        ''' <summary>
        ''' Byte limits each of these four values to 0 through 255. The setter does no further range
        ''' check, so any tighter limit must be checked by the caller, and XML values outside 0 to
        ''' 255 fail to deserialize.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcField As Byte

        ''' <summary>
        ''' Defaults to False, so ZprostredKontaktSpolProstrProc stays out of the XML until a caller
        ''' sets this flag, even if the value is non-zero.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        Private vychVzdelAktCinnostiProcField As Byte

        Private vychVzdelAktCinnostiProcFieldSpecified As Boolean

        Private pomocUplPravZajmuAJProcField As Byte

        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        Private socialneTerapeutCinnostProcField As Byte

        Private socialneTerapeutCinnostProcFieldSpecified As Boolean

        ''' <summary>
        ''' Initialised at construction, so every new instance carries 25. Because UShort is a value
        ''' type and has no default-value attribute, the serializer always writes it. On reading, an
        ''' attribute in the XML replaces the 25, while a missing attribute leaves it in place.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = CType(25, UShort)

        Public Property Ambulantni() As NizkoPrahZarDetiMladezAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(ByVal value As NizkoPrahZarDetiMladezAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        Public Property Terenni() As NizkoPrahZarDetiMladezTerenni
            Get
                Return Me.terenniField
            End Get
            Set(ByVal value As NizkoPrahZarDetiMladezTerenni)
                Me.terenniField = value
            End Set
        End Property

        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set(ByVal value As Byte)
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        Public Property VychVzdelAktCinnostiProc() As Byte
            Get
                Return Me.vychVzdelAktCinnostiProcField
            End Get
            Set(ByVal value As Byte)
                Me.vychVzdelAktCinnostiProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property VychVzdelAktCinnostiProcSpecified() As Boolean
            Get
                Return Me.vychVzdelAktCinnostiProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vychVzdelAktCinnostiProcFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set(ByVal value As Byte)
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        Public Property SocialneTerapeutCinnostProc() As Byte
            Get
                Return Me.socialneTerapeutCinnostProcField
            End Get
            Set(ByVal value As Byte)
                Me.socialneTerapeutCinnostProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SocialneTerapeutCinnostProcSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.socialneTerapeutCinnostProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute makes this value an attribute of the root element rather than a child
        ''' element. The lower-case name is used as is for the attribute name.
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
    ''' Anonymous type for the Ambulantni element. It adds only PocetSetkaniDo60min and
    ''' PocetSetkaniNad60min to the members of FormaSluzbyAmbulantniTyp, which the serializer writes
    ''' first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class NizkoPrahZarDetiMladezAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' Each counter here is a UInteger with its own Specified flag, so a count of zero is
        ''' written only when the flag says so. This lets the XML tell zero apart from absent.
        ''' </summary>
        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniNad60minField As UInteger

        Private pocetSetkaniNad60minFieldSpecified As Boolean

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore hides the flag from the XML. XmlSerializer sets it to True when it reads a
        ''' PocetSetkaniDo60min element and leaves it False otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniNad60min() As UInteger
            Get
                Return Me.pocetSetkaniNad60minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniNad60minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniNad60minFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Anonymous type for the Terenni element. It extends FormaSluzbyTerenniTyp with six counters,
    ''' from PocetSetkaniDo15min to PocetSetkaniNad120min, instead of the two the Ambulantni part
    ''' uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class NizkoPrahZarDetiMladezTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Same value-plus-flag pairing as elsewhere. For example, a True flag with a count of 0
        ''' writes an element holding 0, while a False flag writes nothing for that counter.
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

        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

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
        ''' Declared last, so it is written last among the six counters. Moving properties within
        ''' this class changes the element order of the output.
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
End Namespace
