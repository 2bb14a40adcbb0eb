' Defines the XmlSerializer data classes for three groups of service records:
' DomovySeZvlRezimemPobytova, DomyNaPulCesty and OdlehcovaciSluzby, the last with Ambulantni,
' Terenni and Pobytova forms. DomyNaPulCesty and OdlehcovaciSluzby are XmlRoot classes. Each holds
' its form objects as child elements and a kodDruhuSluzby attribute preset by a field initializer.
' Each form class inherits shared members from a base form type and adds its own optional values.
' Each optional value is a value field paired with a Boolean Specified field, which XmlSerializer
' reads when writing and sets when reading, so callers must set both halves. Repeated Obdobi
' children and the two-way Item choice are mapped by XmlElement attributes, not by code.
Imports System.Xml.Serialization

Namespace okpmodel
#Region " XML VSTUP PRO OKPáèko "
#Region " XML VSTUP PRO ROZHRANÁèko "
#Region " Domovy se zvláštním režimem - pobytová služba "
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
Public Class DomovySeZvlRezimemPobytova
    Inherits FormaSluzbyPobytovaTyp

    ''' <summary>
    ''' This class has no XmlRoot attribute, so it is written only as a child of another element,
    ''' after the members inherited from FormaSluzbyPobytovaTyp. Each optional member below is a
    ''' value field paired with a Boolean flag, the layout xsd produces so that an absent element
    ''' can be told apart from a default value.
    ''' </summary>
    Private trvaleBydlisteVZarizeniField As AnoNeTyp

    ''' <summary>
    ''' Defaults to False, so a new object omits TrvaleBydlisteVZarizeni from the XML even after a
    ''' value is assigned. XmlSerializer sets it to True only when the element is present in the
    ''' input.
    ''' </summary>
    Private trvaleBydlisteVZarizeniFieldSpecified As Boolean

    ''' <summary>
    ''' Holds either an AnoNeTyp or an Integer. The two XmlElement attributes on Item pick the
    ''' element name from the runtime type, so the XML carries one of BydlisteZahranici or
    ''' KodOkresuBydlistePred, or neither when the field is Nothing.
    ''' </summary>
    Private itemField As Object

    Private pomocUkonPeceVlOsobaField As AnoNeTyp

    Private pomocUkonPeceVlOsobaFieldSpecified As Boolean

    Private pomocOsHygienPoskPodminekField As AnoNeTyp

    Private pomocOsHygienPoskPodminekFieldSpecified As Boolean

    Private zprostredKontaktSpolProstrANField As AnoNeTyp

    Private zprostredKontaktSpolProstrANFieldSpecified As Boolean

    ''' <summary>
    ''' AktivizacniCinnost belongs only to this form among the classes here; the Odlehcovaci forms
    ''' carry VychVzdelAktCinnosti instead, and DomyNaPulCestyPobytova carries neither.
    ''' </summary>
    Private aktivizacniCinnostField As AnoNeTyp

    Private aktivizacniCinnostFieldSpecified As Boolean

    Private pomocUplPravZajmuAJANField As AnoNeTyp

    Private pomocUplPravZajmuAJANFieldSpecified As Boolean

    Private socialneTerapeutCinnostANField As AnoNeTyp

    Private socialneTerapeutCinnostANFieldSpecified As Boolean

    ''' <summary>
    ''' PoskytZdravPece appears in no other class in this namespace block, so code that maps between
    ''' forms has no counterpart to copy it to.
    ''' </summary>
    Private poskytZdravPeceField As AnoNeTyp

    Private poskytZdravPeceFieldSpecified As Boolean

    ''' <summary>
    ''' Each array entry becomes one Obdobi element placed directly inside this element, in array
    ''' order, with no wrapper; a Nothing array writes no Obdobi elements.
    ''' </summary>
    Private obdobiField() As Obdobi

    '''<remarks/>
    Public Property TrvaleBydlisteVZarizeni() As AnoNeTyp
        Get
            ' Returns the stored value even when TrvaleBydlisteVZarizeniSpecified is False, so a
            ' reader of a deserialized object must check that flag before trusting the value.
            Return Me.trvaleBydlisteVZarizeniField
        End Get
        Set
            ' Assigning a value leaves the Specified flag untouched;
            ' TrvaleBydlisteVZarizeniSpecified must also be set to True, or the element is not
            ' serialized.
            Me.trvaleBydlisteVZarizeniField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TrvaleBydlisteVZarizeniSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to the
            ' TrvaleBydlisteVZarizeni property through the Specified name suffix, so renaming
            ' either property breaks that link.
            Return Me.trvaleBydlisteVZarizeniFieldSpecified
        End Get
        Set
            Me.trvaleBydlisteVZarizeniFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BydlisteZahranici", GetType(AnoNeTyp)), _
     System.Xml.Serialization.XmlElementAttribute("KodOkresuBydlistePred", GetType(Integer))> _
    Public Property Item() As Object
        Get
            ' Example: Item set to the Integer 12 serializes as a KodOkresuBydlistePred element
            ' with text 12. After reading XML that has BydlisteZahranici instead, Item holds an
            ' AnoNeTyp, so callers should test the type with TypeOf before casting.
            Return Me.itemField
        End Get
        Set
            ' No type check is done here. A value of any type other than AnoNeTyp or Integer, such
            ' as a Long or a String, is accepted now but makes XmlSerializer fail when the object
            ' is written.
            Me.itemField = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
        Get
            Return Me.pomocUkonPeceVlOsobaField
        End Get
        Set
            Me.pomocUkonPeceVlOsobaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
        Get
            ' Like every flag in this class, this one is independent of the value beside it.
            ' Clearing it to False drops PomocUkonPeceVlOsoba from the output without resetting
            ' the stored value.
            Return Me.pomocUkonPeceVlOsobaFieldSpecified
        End Get
        Set
            Me.pomocUkonPeceVlOsobaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
        Get
            Return Me.pomocOsHygienPoskPodminekField
        End Get
        Set
            Me.pomocOsHygienPoskPodminekField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
        Get
            Return Me.pomocOsHygienPoskPodminekFieldSpecified
        End Get
        Set
            Me.pomocOsHygienPoskPodminekFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
        Get
            Return Me.zprostredKontaktSpolProstrANField
        End Get
        Set
            Me.zprostredKontaktSpolProstrANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
        Get
            Return Me.zprostredKontaktSpolProstrANFieldSpecified
        End Get
        Set
            Me.zprostredKontaktSpolProstrANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property AktivizacniCinnost() As AnoNeTyp
        Get
            Return Me.aktivizacniCinnostField
        End Get
        Set
            Me.aktivizacniCinnostField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property AktivizacniCinnostSpecified() As Boolean
        Get
            Return Me.aktivizacniCinnostFieldSpecified
        End Get
        Set
            Me.aktivizacniCinnostFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
        Get
            Return Me.pomocUplPravZajmuAJANField
        End Get
        Set
            Me.pomocUplPravZajmuAJANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocUplPravZajmuAJANSpecified() As Boolean
        Get
            Return Me.pomocUplPravZajmuAJANFieldSpecified
        End Get
        Set
            Me.pomocUplPravZajmuAJANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
        Get
            Return Me.socialneTerapeutCinnostANField
        End Get
        Set
            Me.socialneTerapeutCinnostANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SocialneTerapeutCinnostANSpecified() As Boolean
        Get
            Return Me.socialneTerapeutCinnostANFieldSpecified
        End Get
        Set
            Me.socialneTerapeutCinnostANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PoskytZdravPece() As AnoNeTyp
        Get
            Return Me.poskytZdravPeceField
        End Get
        Set
            Me.poskytZdravPeceField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PoskytZdravPeceSpecified() As Boolean
        Get
            Return Me.poskytZdravPeceFieldSpecified
        End Get
        Set
            Me.poskytZdravPeceFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Obdobi")> _
    Public Property Obdobi() As Obdobi()
        Get
            ' XmlElement("Obdobi") on an array property turns off the default wrapper element, so
            ' Obdobi siblings follow the other members directly instead of sitting inside one
            ' container element.
            Return Me.obdobiField
        End Get
        Set
            Me.obdobiField = Value
        End Set
    End Property
End Class
#End Region


#Region " Domovy na půli cesty " 
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
Public Class DomyNaPulCesty

    ''' <summary>
    ''' Because DomyNaPulCesty is an XmlRoot class, XmlSerializer can write or read it as a whole
    ''' document. Its only child is this form object, which is left out of the XML when Nothing.
    ''' </summary>
    Private pobytovaField As DomyNaPulCestyPobytova

    ''' <summary>
    ''' The initializer presets the code to 21 for each new instance, so callers need not set it; it
    ''' is written as an attribute on the root element. XmlSerializer constructs the object before
    ''' reading, so a kodDruhuSluzby attribute in the input overwrites 21, and a document without it
    ''' leaves 21 in place.
    ''' </summary>
    Private kodDruhuSluzbyField As UShort = 21

    '''<remarks/>
    Public Property Pobytova() As DomyNaPulCestyPobytova
        Get
            ' Returns Nothing until a caller assigns a form object or deserialization finds a
            ' Pobytova child; the object is not created on demand.
            Return Me.pobytovaField
        End Get
        Set
            Me.pobytovaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property kodDruhuSluzby() As UShort
        Get
            ' There is no Specified flag and no DefaultValue for this attribute, so the value is
            ' written every time, including 0 if a caller assigns it.
            Return Me.kodDruhuSluzbyField
        End Get
        Set
            ' Any UShort from 0 to 65535 is stored and written as given; nothing here ties the
            ' value to the class it sits on.
            Me.kodDruhuSluzbyField = Value
        End Set
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
Public Class DomyNaPulCestyPobytova
    Inherits FormaSluzbyPobytovaTyp

    ''' <summary>
    ''' Counts here are UInteger, so negative values cannot be stored, and a missing count reads
    ''' back as 0 with its flag False. The flag is what tells a reported 0 apart from an absent
    ''' element.
    ''' </summary>
    Private pocetOsobZijicichSUzivatelemField As UInteger

    Private pocetOsobZijicichSUzivatelemFieldSpecified As Boolean

    ''' <summary>
    ''' The PocetSetkani counts below are separate elements. Nothing in this class sums them or
    ''' checks them against one another or against PocetOsobZijicichSUzivatelem.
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

    Private obdobiField() As Obdobi

    '''<remarks/>
    Public Property PocetOsobZijicichSUzivatelem() As UInteger
        Get
            Return Me.pocetOsobZijicichSUzivatelemField
        End Get
        Set
            ' Example: setting PocetOsobZijicichSUzivatelem to 3 while
            ' PocetOsobZijicichSUzivatelemSpecified stays False writes no element. Setting both
            ' writes the element with text 3.
            Me.pocetOsobZijicichSUzivatelemField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetOsobZijicichSUzivatelemSpecified() As Boolean
        Get
            Return Me.pocetOsobZijicichSUzivatelemFieldSpecified
        End Get
        Set
            Me.pocetOsobZijicichSUzivatelemFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PocetSetkaniDo15min() As UInteger
        Get
            Return Me.pocetSetkaniDo15minField
        End Get
        Set
            Me.pocetSetkaniDo15minField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetSetkaniDo15minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo15minFieldSpecified
        End Get
        Set
            ' When XmlSerializer reads a PocetSetkaniDo15min element, it stores the number and
            ' sets this flag to True. Element text outside the UInteger range, such as -1, makes
            ' deserialization fail instead.
            Me.pocetSetkaniDo15minFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PocetSetkaniDo30min() As UInteger
        Get
            Return Me.pocetSetkaniDo30minField
        End Get
        Set
            Me.pocetSetkaniDo30minField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetSetkaniDo30minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo30minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo30minFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PocetSetkaniDo60min() As UInteger
        Get
            Return Me.pocetSetkaniDo60minField
        End Get
        Set
            Me.pocetSetkaniDo60minField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetSetkaniDo60minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo60minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo60minFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PocetSetkaniDo90min() As UInteger
        Get
            Return Me.pocetSetkaniDo90minField
        End Get
        Set
            Me.pocetSetkaniDo90minField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetSetkaniDo90minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo90minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo90minFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PocetSetkaniDo120min() As UInteger
        Get
            Return Me.pocetSetkaniDo120minField
        End Get
        Set
            Me.pocetSetkaniDo120minField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetSetkaniDo120minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo120minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo120minFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PocetSetkaniNad120min() As UInteger
        Get
            Return Me.pocetSetkaniNad120minField
        End Get
        Set
            Me.pocetSetkaniNad120minField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetSetkaniNad120minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniNad120minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniNad120minFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Obdobi")> _
    Public Property Obdobi() As Obdobi()
        Get
            ' Unlike DomovySeZvlRezimemPobytova, this form has no Item choice, and Obdobi is its
            ' only repeating member.
            Return Me.obdobiField
        End Get
        Set
            Me.obdobiField = Value
        End Set
    End Property
End Class
#End Region


#Region " Odlehčovací služby - ambulantní - terénní - pobytová "
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
Public Class OdlehcovaciSluzby

    ''' <summary>
    ''' OdlehcovaciSluzby is the second XmlRoot class. It can carry up to three form objects at
    ''' once, and each one left as Nothing produces no child element.
    ''' </summary>
    Private ambulantniField As OdlehcovaciSluzbyAmbulantni

    Private terenniField As OdlehcovaciSluzbyTerenni

    Private pobytovaField As OdlehcovaciSluzbyPobytova

    ''' <summary>
    ''' Preset to 8 by the initializer and written as the kodDruhuSluzby attribute. Reading works as
    ''' in DomyNaPulCesty: an attribute in the input replaces the value, and an absent attribute
    ''' keeps 8.
    ''' </summary>
    Private kodDruhuSluzbyField As UShort = 8

    '''<remarks/>
    Public Property Ambulantni() As OdlehcovaciSluzbyAmbulantni
        Get
            Return Me.ambulantniField
        End Get
        Set
            Me.ambulantniField = Value
        End Set
    End Property

    '''<remarks/>
    Public Property Terenni() As OdlehcovaciSluzbyTerenni
        Get
            Return Me.terenniField
        End Get
        Set
            Me.terenniField = Value
        End Set
    End Property

    '''<remarks/>
    Public Property Pobytova() As OdlehcovaciSluzbyPobytova
        Get
            Return Me.pobytovaField
        End Get
        Set
            Me.pobytovaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property kodDruhuSluzby() As UShort
        Get
            Return Me.kodDruhuSluzbyField
        End Get
        Set
            Me.kodDruhuSluzbyField = Value
        End Set
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
Public Class OdlehcovaciSluzbyAmbulantni
    Inherits FormaSluzbyAmbulantniTyp

    ''' <summary>
    ''' This form derives from FormaSluzbyAmbulantniTyp. It adds day and hour totals as Decimal and
    ''' a UInteger meeting count, each with its own Specified flag, ahead of the AnoNeTyp pairs.
    ''' </summary>
    Private celkovyPocetDniField As Decimal

    Private celkovyPocetDniFieldSpecified As Boolean

    ''' <summary>
    ''' Decimal keeps fractional totals exact, so 2.5 is stored and written as 2.5 without binary
    ''' rounding. XmlSerializer formats it culture-invariantly, with a dot as the separator.
    ''' </summary>
    Private celkovyPocetHodinField As Decimal

    Private celkovyPocetHodinFieldSpecified As Boolean

    Private pocetSetkaniField As UInteger

    Private pocetSetkaniFieldSpecified As Boolean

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

    Private poskytStravyField As AnoNeTyp

    Private poskytStravyFieldSpecified As Boolean

    Private pomocPriZajistStravyField As AnoNeTyp

    Private pomocPriZajistStravyFieldSpecified As Boolean

    '''<remarks/>
    Public Property CelkovyPocetDni() As Decimal
        Get
            ' Reading this while CelkovyPocetDniSpecified is False yields 0 rather than Nothing,
            ' because Decimal is a value type.
            Return Me.celkovyPocetDniField
        End Get
        Set
            Me.celkovyPocetDniField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CelkovyPocetDniSpecified() As Boolean
        Get
            ' Deserialization sets this to True only if CelkovyPocetDni was present, even when its
            ' text is 0, so the flag, not the number, shows whether a total was reported.
            Return Me.celkovyPocetDniFieldSpecified
        End Get
        Set
            Me.celkovyPocetDniFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property CelkovyPocetHodin() As Decimal
        Get
            Return Me.celkovyPocetHodinField
        End Get
        Set
            Me.celkovyPocetHodinField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CelkovyPocetHodinSpecified() As Boolean
        Get
            Return Me.celkovyPocetHodinFieldSpecified
        End Get
        Set
            Me.celkovyPocetHodinFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PocetSetkani() As UInteger
        Get
            Return Me.pocetSetkaniField
        End Get
        Set
            Me.pocetSetkaniField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetSetkaniSpecified() As Boolean
        Get
            Return Me.pocetSetkaniFieldSpecified
        End Get
        Set
            Me.pocetSetkaniFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
        Get
            Return Me.pomocUkonPeceVlOsobaField
        End Get
        Set
            Me.pomocUkonPeceVlOsobaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
        Get
            Return Me.pomocUkonPeceVlOsobaFieldSpecified
        End Get
        Set
            Me.pomocUkonPeceVlOsobaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
        Get
            Return Me.pomocOsHygienPoskPodminekField
        End Get
        Set
            Me.pomocOsHygienPoskPodminekField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
        Get
            Return Me.pomocOsHygienPoskPodminekFieldSpecified
        End Get
        Set
            Me.pomocOsHygienPoskPodminekFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
        Get
            Return Me.zprostredKontaktSpolProstrANField
        End Get
        Set
            Me.zprostredKontaktSpolProstrANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
        Get
            Return Me.zprostredKontaktSpolProstrANFieldSpecified
        End Get
        Set
            Me.zprostredKontaktSpolProstrANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property VychVzdelAktCinnosti() As AnoNeTyp
        Get
            Return Me.vychVzdelAktCinnostiField
        End Get
        Set
            Me.vychVzdelAktCinnostiField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property VychVzdelAktCinnostiSpecified() As Boolean
        Get
            Return Me.vychVzdelAktCinnostiFieldSpecified
        End Get
        Set
            Me.vychVzdelAktCinnostiFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
        Get
            Return Me.pomocUplPravZajmuAJANField
        End Get
        Set
            Me.pomocUplPravZajmuAJANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocUplPravZajmuAJANSpecified() As Boolean
        Get
            Return Me.pomocUplPravZajmuAJANFieldSpecified
        End Get
        Set
            Me.pomocUplPravZajmuAJANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
        Get
            Return Me.socialneTerapeutCinnostANField
        End Get
        Set
            Me.socialneTerapeutCinnostANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SocialneTerapeutCinnostANSpecified() As Boolean
        Get
            Return Me.socialneTerapeutCinnostANFieldSpecified
        End Get
        Set
            Me.socialneTerapeutCinnostANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PoskytStravy() As AnoNeTyp
        Get
            ' PoskytStravy and PomocPriZajistStravy appear in OdlehcovaciSluzbyAmbulantni and
            ' OdlehcovaciSluzbyTerenni, but not in DomovySeZvlRezimemPobytova or
            ' DomyNaPulCestyPobytova.
            Return Me.poskytStravyField
        End Get
        Set
            Me.poskytStravyField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PoskytStravySpecified() As Boolean
        Get
            Return Me.poskytStravyFieldSpecified
        End Get
        Set
            Me.poskytStravyFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocPriZajistStravy() As AnoNeTyp
        Get
            Return Me.pomocPriZajistStravyField
        End Get
        Set
            Me.pomocPriZajistStravyField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocPriZajistStravySpecified() As Boolean
        Get
            Return Me.pomocPriZajistStravyFieldSpecified
        End Get
        Set
            Me.pomocPriZajistStravyFieldSpecified = Value
        End Set
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
Public Class OdlehcovaciSluzbyTerenni
    Inherits FormaSluzbyTerenniTyp

    ''' <summary>
    ''' This form derives from FormaSluzbyTerenniTyp and repeats the OdlehcovaciSluzbyAmbulantni
    ''' members except CelkovyPocetDni, so code that copies between the two must skip that pair.
    ''' </summary>
    Private celkovyPocetHodinField As Decimal

    Private celkovyPocetHodinFieldSpecified As Boolean

    ''' <summary>
    ''' PocetSetkani here is one overall count, not split into the several PocetSetkani elements
    ''' that DomyNaPulCestyPobytova uses.
    ''' </summary>
    Private pocetSetkaniField As UInteger

    Private pocetSetkaniFieldSpecified As Boolean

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

    Private poskytStravyField As AnoNeTyp

    Private poskytStravyFieldSpecified As Boolean

    Private pomocPriZajistStravyField As AnoNeTyp

    Private pomocPriZajistStravyFieldSpecified As Boolean

    '''<remarks/>
    Public Property CelkovyPocetHodin() As Decimal
        Get
            ' A value of 0 with CelkovyPocetHodinSpecified True writes an explicit 0 element,
            ' which a reader sees differently from an omitted one.
            Return Me.celkovyPocetHodinField
        End Get
        Set
            Me.celkovyPocetHodinField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CelkovyPocetHodinSpecified() As Boolean
        Get
            Return Me.celkovyPocetHodinFieldSpecified
        End Get
        Set
            Me.celkovyPocetHodinFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PocetSetkani() As UInteger
        Get
            Return Me.pocetSetkaniField
        End Get
        Set
            Me.pocetSetkaniField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PocetSetkaniSpecified() As Boolean
        Get
            Return Me.pocetSetkaniFieldSpecified
        End Get
        Set
            Me.pocetSetkaniFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
        Get
            Return Me.pomocUkonPeceVlOsobaField
        End Get
        Set
            Me.pomocUkonPeceVlOsobaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
        Get
            Return Me.pomocUkonPeceVlOsobaFieldSpecified
        End Get
        Set
            Me.pomocUkonPeceVlOsobaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
        Get
            Return Me.pomocOsHygienPoskPodminekField
        End Get
        Set
            Me.pomocOsHygienPoskPodminekField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
        Get
            Return Me.pomocOsHygienPoskPodminekFieldSpecified
        End Get
        Set
            Me.pomocOsHygienPoskPodminekFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
        Get
            Return Me.zprostredKontaktSpolProstrANField
        End Get
        Set
            Me.zprostredKontaktSpolProstrANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
        Get
            Return Me.zprostredKontaktSpolProstrANFieldSpecified
        End Get
        Set
            Me.zprostredKontaktSpolProstrANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property VychVzdelAktCinnosti() As AnoNeTyp
        Get
            Return Me.vychVzdelAktCinnostiField
        End Get
        Set
            Me.vychVzdelAktCinnostiField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property VychVzdelAktCinnostiSpecified() As Boolean
        Get
            Return Me.vychVzdelAktCinnostiFieldSpecified
        End Get
        Set
            Me.vychVzdelAktCinnostiFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
        Get
            Return Me.pomocUplPravZajmuAJANField
        End Get
        Set
            Me.pomocUplPravZajmuAJANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocUplPravZajmuAJANSpecified() As Boolean
        Get
            Return Me.pomocUplPravZajmuAJANFieldSpecified
        End Get
        Set
            Me.pomocUplPravZajmuAJANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
        Get
            Return Me.socialneTerapeutCinnostANField
        End Get
        Set
            Me.socialneTerapeutCinnostANField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SocialneTerapeutCinnostANSpecified() As Boolean
        Get
            Return Me.socialneTerapeutCinnostANFieldSpecified
        End Get
        Set
            Me.socialneTerapeutCinnostANFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PoskytStravy() As AnoNeTyp
        Get
            Return Me.poskytStravyField
        End Get
        Set
            Me.poskytStravyField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PoskytStravySpecified() As Boolean
        Get
            Return Me.poskytStravyFieldSpecified
        End Get
        Set
            Me.poskytStravyFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    Public Property PomocPriZajistStravy() As AnoNeTyp
        Get
            Return Me.pomocPriZajistStravyField
        End Get
        Set
            Me.pomocPriZajistStravyField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PomocPriZajistStravySpecified() As Boolean
        Get
            Return Me.pomocPriZajistStravyFieldSpecified
        End Get
        Set
            ' Last flag pair of the class. As elsewhere, a deserialized object has it True only if
            ' PomocPriZajistStravy was present in the input, whatever value that element held.
            Me.pomocPriZajistStravyFieldSpecified = Value
        End Set
    End Property
End Class
#End Region

#End Region
#End Region
End Namespace
