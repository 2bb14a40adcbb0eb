' Maps a set of record classes to and from XML through XmlSerializer. Each root class holds a
' numeric kind-code attribute and one nested form element. Some root classes also hold a
' StupenZavislosti element. Each nested class extends FormaSluzbyPobytovaTyp or
' FormaSluzbyAmbulantniTyp and adds AnoNeTyp flags, numeric totals, and in most cases a repeated
' Obdobi list. Optional members come in pairs with a Boolean ...Specified property. The serializer
' reads that flag to decide whether to write the element, and sets it when it reads one back.
' Option Strict Off lets the Object-typed Item members take values without explicit casts.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace okpmodel


''' <summary>
''' XmlRoot lets XmlSerializer read or write an instance as a whole document. IsNullable false means
''' a Nothing root is never expressed as an xsi:nil element. AnonymousType makes the class stand for
''' the inline content of this one element rather than a named schema type. DebuggerStepThrough
''' makes the debugger step over these plain accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
Public Class ChraneneBydleni
    
    ''' <summary>
    ''' Holds the nested residential form. When it is Nothing, no Pobytova child is written. Reading
    ''' a document without that child leaves it Nothing, so callers must test it before walking into
    ''' its members.
    ''' </summary>
    Private pobytovaField As ChraneneBydleniPobytova
    
    ''' <summary>
    ''' The initializer gives a fresh object its kind code before any caller touches it.
    ''' XmlSerializer builds instances through the parameterless constructor, so input that lacks
    ''' the attribute still comes back with 15 here rather than 0.
    ''' </summary>
    Private kodDruhuSluzbyField As System.UInt16 = 15
    
    Public Property Pobytova() As ChraneneBydleniPobytova
        Get
            Return Me.pobytovaField
        End Get
        Set
            Me.pobytovaField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute puts this value on the ChraneneBydleni element itself instead of in a child
    ''' element. There is no Specified partner and no DefaultValue, so it is emitted on every
    ''' serialization. Any number assigned through this setter appears in the output as is; nothing
    ''' here restricts it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property kodDruhuSluzby() As System.UInt16
        Get
            Return Me.kodDruhuSluzbyField
        End Get
        Set
            Me.kodDruhuSluzbyField = Value
        End Set
    End Property
End Class

''' <summary>
''' Content of the Pobytova element under ChraneneBydleni. Members inherited from
''' FormaSluzbyPobytovaTyp are serialized before the ones declared here. Unlike the
''' Domovy...Pobytova classes below, it carries an hour total, a meeting count and meal-related
''' flags instead of a residence choice and a health-care flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
Public Class ChraneneBydleniPobytova
    Inherits FormaSluzbyPobytovaTyp
    
    ''' <summary>
    ''' A Decimal can never be Nothing, so a value of 0 would look the same as a missing element.
    ''' The Specified partner below decides presence instead. For example, 12.5 with the flag False
    ''' writes nothing, while with the flag True it writes CelkovyPocetHodin with text 12.5,
    ''' formatted independently of the current culture.
    ''' </summary>
    Private celkovyPocetHodinField As Decimal
    
    ''' <summary>
    ''' After deserialization this flag is True only when the element was actually present. Check it
    ''' before trusting CelkovyPocetHodin, which otherwise holds 0.
    ''' </summary>
    Private celkovyPocetHodinFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unsigned, so the count ranges from 0 to 4294967295 and a negative number cannot be stored.
    ''' An XML value outside that range makes deserialization fail instead of wrapping.
    ''' </summary>
    Private pocetSetkaniField As UInt32
    
    Private pocetSetkaniFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each AnoNeTyp field from here on is paired with a Boolean. The serializer consults that
    ''' Boolean, not the stored value, to decide whether the element is written, so assigning a flag
    ''' without setting its partner has no effect on the output.
    ''' </summary>
    Private pomocSChodemDomaField As AnoNeTyp
    
    Private pomocSChodemDomaFieldSpecified As Boolean
    
    Private zprostredKontaktSpolProstrANField As AnoNeTyp
    
    Private zprostredKontaktSpolProstrANFieldSpecified As Boolean
    
    Private vychVzdelAktCinnostiField As AnoNeTyp
    
    Private vychVzdelAktCinnostiFieldSpecified As Boolean
    
    Private pomocUplPravZajmuAJANField As AnoNeTyp
    
    Private pomocUplPravZajmuAJANFieldSpecified As Boolean
    
    Private socialneTerapeutCinnostANField As AnoNeTyp
    
    Private socialneTerapeutCinnostANFieldSpecified As Boolean
    
    Private pomocPripravaStravyField As AnoNeTyp
    
    Private pomocPripravaStravyFieldSpecified As Boolean
    
    Private zajisteniStravyField As AnoNeTyp
    
    Private zajisteniStravyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing array for the repeated Obdobi children. Nothing means no Obdobi element is written
    ''' at all.
    ''' </summary>
    Private obdobiField() As Obdobi
    
    Public Property CelkovyPocetHodin() As Decimal
        Get
            Return Me.celkovyPocetHodinField
        End Get
        Set
            Me.celkovyPocetHodinField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still links it to
    ''' CelkovyPocetHodin purely by the name pattern of property name plus Specified, so renaming
    ''' either half silently breaks the pairing and changes what gets written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CelkovyPocetHodinSpecified() As Boolean
        Get
            Return Me.celkovyPocetHodinFieldSpecified
        End Get
        Set
            Me.celkovyPocetHodinFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a count here does not by itself put it into the XML. PocetSetkaniSpecified must
    ''' also be set to True.
    ''' </summary>
    Public Property PocetSetkani() As UInt32
        Get
            Return Me.pocetSetkaniField
        End Get
        Set
            Me.pocetSetkaniField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialization consults this flag. When it is False, the PocetSetkani element is omitted even
    ''' if the count is non-zero, for example 3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniSpecified() As Boolean
        Get
            Return Me.pocetSetkaniFieldSpecified
        End Get
        Set
            Me.pocetSetkaniFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional flag element. It is written only when PomocSChodemDomaSpecified is True, and
    ''' reading sets that partner when the element exists.
    ''' </summary>
    Public Property PomocSChodemDoma() As AnoNeTyp
        Get
            Return Me.pomocSChodemDomaField
        End Get
        Set
            Me.pomocSChodemDomaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocSChodemDomaSpecified() As Boolean
        Get
            Return Me.pomocSChodemDomaFieldSpecified
        End Get
        Set
            Me.pomocSChodemDomaFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same presence rule as the other AnoNeTyp members. The value alone never decides output, so
    ''' callers building a record set both this property and ZprostredKontaktSpolProstrANSpecified.
    ''' </summary>
    Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
        Get
            Return Me.zprostredKontaktSpolProstrANField
        End Get
        Set
            Me.zprostredKontaktSpolProstrANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
        Get
            Return Me.zprostredKontaktSpolProstrANFieldSpecified
        End Get
        Set
            Me.zprostredKontaktSpolProstrANFieldSpecified = Value
        End Set
    End Property
    
    Public Property VychVzdelAktCinnosti() As AnoNeTyp
        Get
            Return Me.vychVzdelAktCinnostiField
        End Get
        Set
            Me.vychVzdelAktCinnostiField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VychVzdelAktCinnostiSpecified() As Boolean
        Get
            Return Me.vychVzdelAktCinnostiFieldSpecified
        End Get
        Set
            Me.vychVzdelAktCinnostiFieldSpecified = Value
        End Set
    End Property
    
    Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
        Get
            Return Me.pomocUplPravZajmuAJANField
        End Get
        Set
            Me.pomocUplPravZajmuAJANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocUplPravZajmuAJANSpecified() As Boolean
        Get
            Return Me.pomocUplPravZajmuAJANFieldSpecified
        End Get
        Set
            Me.pomocUplPravZajmuAJANFieldSpecified = Value
        End Set
    End Property
    
    Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
        Get
            Return Me.socialneTerapeutCinnostANField
        End Get
        Set
            Me.socialneTerapeutCinnostANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SocialneTerapeutCinnostANSpecified() As Boolean
        Get
            Return Me.socialneTerapeutCinnostANFieldSpecified
        End Get
        Set
            Me.socialneTerapeutCinnostANFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Meal-related flag, present only in this residential class and paired with ZajisteniStravy
    ''' below. Each has its own Specified partner, so either can appear without the other.
    ''' </summary>
    Public Property PomocPripravaStravy() As AnoNeTyp
        Get
            Return Me.pomocPripravaStravyField
        End Get
        Set
            Me.pomocPripravaStravyField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocPripravaStravySpecified() As Boolean
        Get
            Return Me.pomocPripravaStravyFieldSpecified
        End Get
        Set
            Me.pomocPripravaStravyFieldSpecified = Value
        End Set
    End Property
    
    Public Property ZajisteniStravy() As AnoNeTyp
        Get
            Return Me.zajisteniStravyField
        End Get
        Set
            Me.zajisteniStravyField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ZajisteniStravySpecified() As Boolean
        Get
            Return Me.zajisteniStravyFieldSpecified
        End Get
        Set
            Me.zajisteniStravyFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Using XmlElement with the element name flattens the array. Each item becomes its own Obdobi
    ''' element directly inside Pobytova, in array order, with no wrapping list element. On reading,
    ''' the serializer gathers those sibling elements back into an array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Obdobi")>  _
    Public Property Obdobi() As Obdobi()
        Get
            Return Me.obdobiField
        End Get
        Set
            Me.obdobiField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same outer shape as ChraneneBydleni, except that the nested form sits under Ambulantni, is built
''' on the outpatient base type, and the kind code starts at 10.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
Public Class DenniStacionar
    
    ''' <summary>
    ''' Holds the nested outpatient form. When it is Nothing, the Ambulantni child is omitted
    ''' entirely.
    ''' </summary>
    Private ambulantniField As DenniStacionarAmbulantni
    
    ''' <summary>
    ''' Preset so that a new or freshly deserialized object without the attribute reports 10.
    ''' </summary>
    Private kodDruhuSluzbyField As System.UInt16 = 10
    
    Public Property Ambulantni() As DenniStacionarAmbulantni
        Get
            Return Me.ambulantniField
        End Get
        Set
            Me.ambulantniField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Always written as an attribute of DenniStacionar, because it has no Specified partner. A
    ''' value changed by a caller is emitted unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property kodDruhuSluzby() As System.UInt16
        Get
            Return Me.kodDruhuSluzbyField
        End Get
        Set
            Me.kodDruhuSluzbyField = Value
        End Set
    End Property
End Class

''' <summary>
''' Content of the Ambulantni element. Members of FormaSluzbyAmbulantniTyp come first. It tracks a
''' day total beside the hour total and, unlike the residential forms in this file, has no Obdobi
''' list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
Public Class DenniStacionarAmbulantni
    Inherits FormaSluzbyAmbulantniTyp
    
    ''' <summary>
    ''' Day and hour totals are both Decimal, so fractional amounts such as 2.5 days can be stored.
    ''' Each total has its own Specified flag, and either can be written without the other.
    ''' </summary>
    Private celkovyPocetDniField As Decimal
    
    Private celkovyPocetDniFieldSpecified As Boolean
    
    Private celkovyPocetHodinField As Decimal
    
    Private celkovyPocetHodinFieldSpecified As Boolean
    
    ''' <summary>
    ''' First of the AnoNeTyp flags in this class. Like every flag here, it needs its Specified
    ''' partner set to True before it reaches the XML.
    ''' </summary>
    Private pomocUkonPeceVlOsobaField As AnoNeTyp
    
    Private pomocUkonPeceVlOsobaFieldSpecified As Boolean
    
    Private pomocOsHygienPoskPodminekField As AnoNeTyp
    
    Private pomocOsHygienPoskPodminekFieldSpecified As Boolean
    
    Private zprostredKontaktSpolProstrANField As AnoNeTyp
    
    Private zprostredKontaktSpolProstrANFieldSpecified As Boolean
    
    Private vychVzdelAktCinnostiField As AnoNeTyp
    
    Private vychVzdelAktCinnostiFieldSpecified As Boolean
    
    Private pomocUplPravZajmuAJANField As AnoNeTyp
    
    Private pomocUplPravZajmuAJANFieldSpecified As Boolean
    
    Private socialneTerapeutCinnostANField As AnoNeTyp
    
    Private socialneTerapeutCinnostANFieldSpecified As Boolean
    
    ''' <summary>
    ''' Meal flag of the outpatient form. It differs in name from the meal flags in
    ''' ChraneneBydleniPobytova, so code mapping between the classes cannot reuse one property name.
    ''' </summary>
    Private poskytStravyField As AnoNeTyp
    
    Private poskytStravyFieldSpecified As Boolean
    
    ''' <summary>
    ''' A total of 0 with CelkovyPocetDniSpecified False is treated as absent. To send an explicit
    ''' 0, set the flag to True.
    ''' </summary>
    Public Property CelkovyPocetDni() As Decimal
        Get
            Return Me.celkovyPocetDniField
        End Get
        Set
            Me.celkovyPocetDniField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by deserialization whenever CelkovyPocetDni appeared in the input, even if its
    ''' text was 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CelkovyPocetDniSpecified() As Boolean
        Get
            Return Me.celkovyPocetDniFieldSpecified
        End Get
        Set
            Me.celkovyPocetDniFieldSpecified = Value
        End Set
    End Property
    
    Public Property CelkovyPocetHodin() As Decimal
        Get
            Return Me.celkovyPocetHodinField
        End Get
        Set
            Me.celkovyPocetHodinField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of CelkovyPocetDniSpecified. A document may carry hours only, days only, both or
    ''' neither.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CelkovyPocetHodinSpecified() As Boolean
        Get
            Return Me.celkovyPocetHodinFieldSpecified
        End Get
        Set
            Me.celkovyPocetHodinFieldSpecified = Value
        End Set
    End Property
    
    Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
        Get
            Return Me.pomocUkonPeceVlOsobaField
        End Get
        Set
            Me.pomocUkonPeceVlOsobaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
        Get
            Return Me.pomocUkonPeceVlOsobaFieldSpecified
        End Get
        Set
            Me.pomocUkonPeceVlOsobaFieldSpecified = Value
        End Set
    End Property
    
    Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
        Get
            Return Me.pomocOsHygienPoskPodminekField
        End Get
        Set
            Me.pomocOsHygienPoskPodminekField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
        Get
            Return Me.pomocOsHygienPoskPodminekFieldSpecified
        End Get
        Set
            Me.pomocOsHygienPoskPodminekFieldSpecified = Value
        End Set
    End Property
    
    Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
        Get
            Return Me.zprostredKontaktSpolProstrANField
        End Get
        Set
            Me.zprostredKontaktSpolProstrANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
        Get
            Return Me.zprostredKontaktSpolProstrANFieldSpecified
        End Get
        Set
            Me.zprostredKontaktSpolProstrANFieldSpecified = Value
        End Set
    End Property
    
    Public Property VychVzdelAktCinnosti() As AnoNeTyp
        Get
            Return Me.vychVzdelAktCinnostiField
        End Get
        Set
            Me.vychVzdelAktCinnostiField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VychVzdelAktCinnostiSpecified() As Boolean
        Get
            Return Me.vychVzdelAktCinnostiFieldSpecified
        End Get
        Set
            Me.vychVzdelAktCinnostiFieldSpecified = Value
        End Set
    End Property
    
    Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
        Get
            Return Me.pomocUplPravZajmuAJANField
        End Get
        Set
            Me.pomocUplPravZajmuAJANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocUplPravZajmuAJANSpecified() As Boolean
        Get
            Return Me.pomocUplPravZajmuAJANFieldSpecified
        End Get
        Set
            Me.pomocUplPravZajmuAJANFieldSpecified = Value
        End Set
    End Property
    
    Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
        Get
            Return Me.socialneTerapeutCinnostANField
        End Get
        Set
            Me.socialneTerapeutCinnostANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SocialneTerapeutCinnostANSpecified() As Boolean
        Get
            Return Me.socialneTerapeutCinnostANFieldSpecified
        End Get
        Set
            Me.socialneTerapeutCinnostANFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional like the others. The last flag of this class is followed by no list members.
    ''' </summary>
    Public Property PoskytStravy() As AnoNeTyp
        Get
            Return Me.poskytStravyField
        End Get
        Set
            Me.poskytStravyField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PoskytStravySpecified() As Boolean
        Get
            Return Me.poskytStravyFieldSpecified
        End Get
        Set
            Me.poskytStravyFieldSpecified = Value
        End Set
    End Property
End Class

''' <summary>
''' Root for a residential record that, besides the nested form, carries StupenZavislosti directly
''' on the outer element. Its kind code starts at 12.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
Public Class DomovyProOsZdrPostizeni
    
    ''' <summary>
    ''' Nested form element. It is left Nothing when the input has no Pobytova child.
    ''' </summary>
    Private pobytovaField As DomovyProOsZdrPostizeniPobytova
    
    ''' <summary>
    ''' Serialized as a child element, not an attribute, and only when StupenZavislostiSpecified is
    ''' True. The UInt16 type limits it to 0 through 65535, and no narrower range is enforced here.
    ''' </summary>
    Private stupenZavislostiField As System.UInt16
    
    Private stupenZavislostiFieldSpecified As Boolean
    
    ''' <summary>
    ''' Preset kind code, so a new instance or one read without the attribute reports 12.
    ''' </summary>
    Private kodDruhuSluzbyField As System.UInt16 = 12
    
    Public Property Pobytova() As DomovyProOsZdrPostizeniPobytova
        Get
            Return Me.pobytovaField
        End Get
        Set
            Me.pobytovaField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Without the Specified flag, 0 and missing cannot be told apart, because the field itself
    ''' always holds a number.
    ''' </summary>
    Public Property StupenZavislosti() As System.UInt16
        Get
            Return Me.stupenZavislostiField
        End Get
        Set
            Me.stupenZavislostiField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StupenZavislostiSpecified() As Boolean
        Get
            Return Me.stupenZavislostiFieldSpecified
        End Get
        Set
            Me.stupenZavislostiFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Emitted as an attribute on every write, since it has no Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property kodDruhuSluzby() As System.UInt16
        Get
            Return Me.kodDruhuSluzbyField
        End Get
        Set
            Me.kodDruhuSluzbyField = Value
        End Set
    End Property
End Class

''' <summary>
''' Content of Pobytova under DomovyProOsZdrPostizeni, built on the residential base. Besides flags,
''' it holds a residence choice in Item and a repeated Obdobi list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
Public Class DomovyProOsZdrPostizeniPobytova
    Inherits FormaSluzbyPobytovaTyp
    
    ''' <summary>
    ''' Optional flag. It is written only when TrvaleBydlisteVZarizeniSpecified is True.
    ''' </summary>
    Private trvaleBydlisteVZarizeniField As AnoNeTyp
    
    Private trvaleBydlisteVZarizeniFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds at most one of two alternative elements. Which element name is used depends on the
    ''' runtime type of the stored value, not on any separate selector field.
    ''' </summary>
    Private itemField As Object
    
    Private pomocUkonPeceVlOsobaField As AnoNeTyp
    
    Private pomocUkonPeceVlOsobaFieldSpecified As Boolean
    
    Private pomocOsHygienPoskPodminekField As AnoNeTyp
    
    Private pomocOsHygienPoskPodminekFieldSpecified As Boolean
    
    Private zprostredKontaktSpolProstrANField As AnoNeTyp
    
    Private zprostredKontaktSpolProstrANFieldSpecified As Boolean
    
    Private vychVzdelAktCinnostiField As AnoNeTyp
    
    Private vychVzdelAktCinnostiFieldSpecified As Boolean
    
    Private pomocUplPravZajmuAJANField As AnoNeTyp
    
    Private pomocUplPravZajmuAJANFieldSpecified As Boolean
    
    Private socialneTerapeutCinnostANField As AnoNeTyp
    
    Private socialneTerapeutCinnostANFieldSpecified As Boolean
    
    ''' <summary>
    ''' Health-care flag, shared in name with DomovyProSenioryPobytova. It is optional through its
    ''' own Specified partner.
    ''' </summary>
    Private poskytZdravPeceField As AnoNeTyp
    
    Private poskytZdravPeceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing array for the flattened Obdobi list. Nothing writes no Obdobi elements.
    ''' </summary>
    Private obdobiField() As Obdobi
    
    Public Property TrvaleBydlisteVZarizeni() As AnoNeTyp
        Get
            Return Me.trvaleBydlisteVZarizeniField
        End Get
        Set
            Me.trvaleBydlisteVZarizeniField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TrvaleBydlisteVZarizeniSpecified() As Boolean
        Get
            Return Me.trvaleBydlisteVZarizeniFieldSpecified
        End Get
        Set
            Me.trvaleBydlisteVZarizeniFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The two XmlElement attributes form a choice. An AnoNeTyp value is written as
    ''' BydlisteZahranici, an Integer as KodOkresuBydlistePred, and Nothing writes neither. Any
    ''' other runtime type makes serialization throw. For example, a Long 5 fails where an Integer 5
    ''' would be written. On reading, the element found decides the stored type, so test the type
    ''' before casting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BydlisteZahranici", GetType(AnoNeTyp)),  _
     System.Xml.Serialization.XmlElementAttribute("KodOkresuBydlistePred", GetType(Integer))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' From here the flags follow the usual rule. Each reaches the XML only when its matching
    ''' Specified property is True.
    ''' </summary>
    Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
        Get
            Return Me.pomocUkonPeceVlOsobaField
        End Get
        Set
            Me.pomocUkonPeceVlOsobaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
        Get
            Return Me.pomocUkonPeceVlOsobaFieldSpecified
        End Get
        Set
            Me.pomocUkonPeceVlOsobaFieldSpecified = Value
        End Set
    End Property
    
    Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
        Get
            Return Me.pomocOsHygienPoskPodminekField
        End Get
        Set
            Me.pomocOsHygienPoskPodminekField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
        Get
            Return Me.pomocOsHygienPoskPodminekFieldSpecified
        End Get
        Set
            Me.pomocOsHygienPoskPodminekFieldSpecified = Value
        End Set
    End Property
    
    Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
        Get
            Return Me.zprostredKontaktSpolProstrANField
        End Get
        Set
            Me.zprostredKontaktSpolProstrANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
        Get
            Return Me.zprostredKontaktSpolProstrANFieldSpecified
        End Get
        Set
            Me.zprostredKontaktSpolProstrANFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' This class uses VychVzdelAktCinnosti, whereas DomovyProSenioryPobytova has
    ''' AktivizacniCinnost in the same position. Code shared between the two classes must handle
    ''' that difference.
    ''' </summary>
    Public Property VychVzdelAktCinnosti() As AnoNeTyp
        Get
            Return Me.vychVzdelAktCinnostiField
        End Get
        Set
            Me.vychVzdelAktCinnostiField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VychVzdelAktCinnostiSpecified() As Boolean
        Get
            Return Me.vychVzdelAktCinnostiFieldSpecified
        End Get
        Set
            Me.vychVzdelAktCinnostiFieldSpecified = Value
        End Set
    End Property
    
    Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
        Get
            Return Me.pomocUplPravZajmuAJANField
        End Get
        Set
            Me.pomocUplPravZajmuAJANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocUplPravZajmuAJANSpecified() As Boolean
        Get
            Return Me.pomocUplPravZajmuAJANFieldSpecified
        End Get
        Set
            Me.pomocUplPravZajmuAJANFieldSpecified = Value
        End Set
    End Property
    
    Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
        Get
            Return Me.socialneTerapeutCinnostANField
        End Get
        Set
            Me.socialneTerapeutCinnostANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SocialneTerapeutCinnostANSpecified() As Boolean
        Get
            Return Me.socialneTerapeutCinnostANFieldSpecified
        End Get
        Set
            Me.socialneTerapeutCinnostANFieldSpecified = Value
        End Set
    End Property
    
    Public Property PoskytZdravPece() As AnoNeTyp
        Get
            Return Me.poskytZdravPeceField
        End Get
        Set
            Me.poskytZdravPeceField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PoskytZdravPeceSpecified() As Boolean
        Get
            Return Me.poskytZdravPeceFieldSpecified
        End Get
        Set
            Me.poskytZdravPeceFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Each array item becomes a separate Obdobi element inside Pobytova, in array order. Reading
    ''' rebuilds the array from those siblings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Obdobi")>  _
    Public Property Obdobi() As Obdobi()
        Get
            Return Me.obdobiField
        End Get
        Set
            Me.obdobiField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same outer shape as DomovyProOsZdrPostizeni: a nested form, an optional StupenZavislosti element
''' and a kind-code attribute, here starting at 13.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
Public Class DomovyProSeniory
    
    Private pobytovaField As DomovyProSenioryPobytova
    
    ''' <summary>
    ''' Optional element, written only when StupenZavislostiSpecified is True. Its range is 0
    ''' through 65535.
    ''' </summary>
    Private stupenZavislostiField As System.UInt16
    
    Private stupenZavislostiFieldSpecified As Boolean
    
    ''' <summary>
    ''' Preset so that an input without the attribute still yields 13.
    ''' </summary>
    Private kodDruhuSluzbyField As System.UInt16 = 13
    
    Public Property Pobytova() As DomovyProSenioryPobytova
        Get
            Return Me.pobytovaField
        End Get
        Set
            Me.pobytovaField = Value
        End Set
    End Property
    
    Public Property StupenZavislosti() As System.UInt16
        Get
            Return Me.stupenZavislostiField
        End Get
        Set
            Me.stupenZavislostiField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StupenZavislostiSpecified() As Boolean
        Get
            Return Me.stupenZavislostiFieldSpecified
        End Get
        Set
            Me.stupenZavislostiFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' No Specified partner, so this attribute appears on every serialized DomovyProSeniory.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property kodDruhuSluzby() As System.UInt16
        Get
            Return Me.kodDruhuSluzbyField
        End Get
        Set
            Me.kodDruhuSluzbyField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same members as DomovyProOsZdrPostizeniPobytova except that AktivizacniCinnost replaces
''' VychVzdelAktCinnosti. Their only shared base is FormaSluzbyPobytovaTyp, so code handling both
''' must address each type separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
Public Class DomovyProSenioryPobytova
    Inherits FormaSluzbyPobytovaTyp
    
    Private trvaleBydlisteVZarizeniField As AnoNeTyp
    
    Private trvaleBydlisteVZarizeniFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stores either an AnoNeTyp or an Integer. The type of the stored value picks the element
    ''' name, as described on Item.
    ''' </summary>
    Private itemField As Object
    
    Private pomocUkonPeceVlOsobaField As AnoNeTyp
    
    Private pomocUkonPeceVlOsobaFieldSpecified As Boolean
    
    Private pomocOsHygienPoskPodminekField As AnoNeTyp
    
    Private pomocOsHygienPoskPodminekFieldSpecified As Boolean
    
    Private zprostredKontaktSpolProstrANField As AnoNeTyp
    
    Private zprostredKontaktSpolProstrANFieldSpecified As Boolean
    
    ''' <summary>
    ''' Flag unique to this class among the forms here. It is optional through
    ''' AktivizacniCinnostSpecified.
    ''' </summary>
    Private aktivizacniCinnostField As AnoNeTyp
    
    Private aktivizacniCinnostFieldSpecified As Boolean
    
    Private pomocUplPravZajmuAJANField As AnoNeTyp
    
    Private pomocUplPravZajmuAJANFieldSpecified As Boolean
    
    Private socialneTerapeutCinnostANField As AnoNeTyp
    
    Private socialneTerapeutCinnostANFieldSpecified As Boolean
    
    Private poskytZdravPeceField As AnoNeTyp
    
    Private poskytZdravPeceFieldSpecified As Boolean
    
    Private obdobiField() As Obdobi
    
    Public Property TrvaleBydlisteVZarizeni() As AnoNeTyp
        Get
            Return Me.trvaleBydlisteVZarizeniField
        End Get
        Set
            Me.trvaleBydlisteVZarizeniField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TrvaleBydlisteVZarizeniSpecified() As Boolean
        Get
            Return Me.trvaleBydlisteVZarizeniFieldSpecified
        End Get
        Set
            Me.trvaleBydlisteVZarizeniFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same choice rule as in the other Domovy form. AnoNeTyp maps to BydlisteZahranici, Integer to
    ''' KodOkresuBydlistePred, and Nothing omits both. Assigning any other type makes writing fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BydlisteZahranici", GetType(AnoNeTyp)),  _
     System.Xml.Serialization.XmlElementAttribute("KodOkresuBydlistePred", GetType(Integer))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = Value
        End Set
    End Property
    
    Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
        Get
            Return Me.pomocUkonPeceVlOsobaField
        End Get
        Set
            Me.pomocUkonPeceVlOsobaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
        Get
            Return Me.pomocUkonPeceVlOsobaFieldSpecified
        End Get
        Set
            Me.pomocUkonPeceVlOsobaFieldSpecified = Value
        End Set
    End Property
    
    Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
        Get
            Return Me.pomocOsHygienPoskPodminekField
        End Get
        Set
            Me.pomocOsHygienPoskPodminekField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
        Get
            Return Me.pomocOsHygienPoskPodminekFieldSpecified
        End Get
        Set
            Me.pomocOsHygienPoskPodminekFieldSpecified = Value
        End Set
    End Property
    
    Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
        Get
            Return Me.zprostredKontaktSpolProstrANField
        End Get
        Set
            Me.zprostredKontaktSpolProstrANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
        Get
            Return Me.zprostredKontaktSpolProstrANFieldSpecified
        End Get
        Set
            Me.zprostredKontaktSpolProstrANFieldSpecified = Value
        End Set
    End Property
    
    Public Property AktivizacniCinnost() As AnoNeTyp
        Get
            Return Me.aktivizacniCinnostField
        End Get
        Set
            Me.aktivizacniCinnostField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' When left False, AktivizacniCinnost is omitted regardless of the value it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AktivizacniCinnostSpecified() As Boolean
        Get
            Return Me.aktivizacniCinnostFieldSpecified
        End Get
        Set
            Me.aktivizacniCinnostFieldSpecified = Value
        End Set
    End Property
    
    Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
        Get
            Return Me.pomocUplPravZajmuAJANField
        End Get
        Set
            Me.pomocUplPravZajmuAJANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocUplPravZajmuAJANSpecified() As Boolean
        Get
            Return Me.pomocUplPravZajmuAJANFieldSpecified
        End Get
        Set
            Me.pomocUplPravZajmuAJANFieldSpecified = Value
        End Set
    End Property
    
    Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
        Get
            Return Me.socialneTerapeutCinnostANField
        End Get
        Set
            Me.socialneTerapeutCinnostANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SocialneTerapeutCinnostANSpecified() As Boolean
        Get
            Return Me.socialneTerapeutCinnostANFieldSpecified
        End Get
        Set
            Me.socialneTerapeutCinnostANFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional health-care flag, controlled by PoskytZdravPeceSpecified.
    ''' </summary>
    Public Property PoskytZdravPece() As AnoNeTyp
        Get
            Return Me.poskytZdravPeceField
        End Get
        Set
            Me.poskytZdravPeceField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PoskytZdravPeceSpecified() As Boolean
        Get
            Return Me.poskytZdravPeceFieldSpecified
        End Get
        Set
            Me.poskytZdravPeceFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened list. Every element is a direct Obdobi child, and Nothing produces none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Obdobi")>  _
    Public Property Obdobi() As Obdobi()
        Get
            Return Me.obdobiField
        End Get
        Set
            Me.obdobiField = Value
        End Set
    End Property
End Class

''' <summary>
''' Root with the same outer shape as the two Domovy classes above. It holds a nested
''' DomovySeZvlRezimemPobytova form, an optional StupenZavislosti element, and a kind code starting
''' at 14.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
Public Class DomovySeZvlRezimem
    
    ''' <summary>
    ''' Nested form. When it is Nothing, the Pobytova child is not written.
    ''' </summary>
    Private pobytovaField As DomovySeZvlRezimemPobytova
    
    ''' <summary>
    ''' Optional element guarded by StupenZavislostiSpecified. Its UInt16 type allows 0 through
    ''' 65535.
    ''' </summary>
    Private stupenZavislostiField As System.UInt16
    
    Private stupenZavislostiFieldSpecified As Boolean
    
    ''' <summary>
    ''' Preset kind code, so a new or freshly read instance without the attribute reports 14.
    ''' </summary>
    Private kodDruhuSluzbyField As System.UInt16 = 14
    
    Public Property Pobytova() As DomovySeZvlRezimemPobytova
        Get
            Return Me.pobytovaField
        End Get
        Set
            Me.pobytovaField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this alone does not emit it; StupenZavislostiSpecified must also be True.
    ''' </summary>
    Public Property StupenZavislosti() As System.UInt16
        Get
            Return Me.stupenZavislostiField
        End Get
        Set
            Me.stupenZavislostiField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StupenZavislostiSpecified() As Boolean
        Get
            Return Me.stupenZavislostiFieldSpecified
        End Get
        Set
            Me.stupenZavislostiFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute on every serialization, since there is no Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property kodDruhuSluzby() As System.UInt16
        Get
            Return Me.kodDruhuSluzbyField
        End Get
        Set
            Me.kodDruhuSluzbyField = Value
        End Set
    End Property
End Class


End Namespace
