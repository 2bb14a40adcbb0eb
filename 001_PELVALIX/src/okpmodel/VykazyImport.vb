' Classes here describe the import document so that XmlSerializer can read it into objects and
' write it back, with every class bound to the one XML namespace given in its attributes.
' VykazyImport is the root: it holds a Hlavicka header and an Items array whose entries are chosen
' by element name among three record classes. CinnostiAnonymUzivatelum holds one Item chosen by
' element name among fourteen service classes, such as IntervencniCentra, plus optional
' FakultativniCinnosti. In IntervencniCentra the two Byte members are paired with ...Specified
' flags that decide whether they appear in the XML. Several attribute fields have initializer
' defaults that remain when the input omits the attribute.
Imports System.Xml.Serialization

Namespace okpmodel
''' <summary>
''' The anonymous type together with XmlRoot maps this class to a root element named VykazyImport in
''' the schema namespace, so a document whose root name or namespace differs cannot be deserialized
''' into it.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
Public Class VykazyImport
    
    ''' <summary>
    ''' Header element: it stays Nothing when the input has no Hlavicka element, and when Nothing it
    ''' is left out on serialization.
    ''' </summary>
    Private hlavickaField As Hlavicka
    
    ''' <summary>
    ''' Typed as Object so that one array can hold the three record classes mixed together, in the
    ''' order their elements appear in the document.
    ''' </summary>
    Private itemsField() As Object
    
    '''<remarks/>
    Public Property Hlavicka() As Hlavicka
        Get
            Return Me.hlavickaField
        End Get
        Set
            Me.hlavickaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CinnostiAnonymUzivatelum", GetType(CinnostiAnonymUzivatelum)),  _
     System.Xml.Serialization.XmlElementAttribute("KartaZamestnance", GetType(KartaZamestnance)),  _
     System.Xml.Serialization.XmlElementAttribute("KartyUzivateluSluzby", GetType(KartyUzivateluSluzby))>  _
    Public Property Items() As Object()
        Get
            ' Returns the stored array itself, so a caller who edits its entries changes what is
            ' serialized next.
            Return Me.itemsField
        End Get
        Set
            ' On reading, each matching element becomes an instance of its class; for example, a
            ' KartaZamestnance element yields a KartaZamestnance object. On writing, the runtime
            ' type of each entry picks the element name, and an entry of any unlisted type makes
            ' the serializer throw InvalidOperationException.
            Me.itemsField = value
        End Set
    End Property
End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
    Public Class Hlavicka
        
        ''' <summary>
        ''' Import format version as read from the header; nothing here checks its value.
        ''' </summary>
        Private verzeImportuField As Integer
        
        ''' <summary>
        ''' UShort, so the year text must parse to a value from 0 to 65535, otherwise
        ''' deserialization fails.
        ''' </summary>
        Private rokVykazuField As UShort
        
        ''' <summary>
        ''' Parsed from XML dateTime text; if the element is missing, the field keeps Date's default
        ''' value.
        ''' </summary>
        Private datumACasVytvoreniField As Date
        
        ''' <summary>
        ''' Free-text description: Nothing when the element is absent, and then omitted again on
        ''' writing.
        ''' </summary>
        Private popisField As String
        
        '''<remarks/>
        Public Property VerzeImportu() As Integer
            Get
                Return Me.verzeImportuField
            End Get
            Set
                Me.verzeImportuField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RokVykazu() As UShort
            Get
                Return Me.rokVykazuField
            End Get
            Set
                Me.rokVykazuField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DatumACasVytvoreni() As Date
            Get
                Return Me.datumACasVytvoreniField
            End Get
            Set
                Me.datumACasVytvoreniField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Popis() As String
            Get
                Return Me.popisField
            End Get
            Set
                Me.popisField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
    Public Class FormaSluzbyPobytovaTyp
        
        ''' <summary>
        ''' The initializer makes each new instance report form code 1, and an element read without
        ''' the kodFormy attribute keeps that 1. With no default-value marker on the property, the
        ''' attribute is always written.
        ''' </summary>
        Private kodFormyField As UShort = 1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property kodFormy() As UShort
            Get
                Return Me.kodFormyField
            End Get
            Set
                Me.kodFormyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
    Public Class FormaSluzbyAmbulantniTyp
        
        ''' <summary>
        ''' Same pattern with code 2: a FormaSluzbyAmbulantniTyp created in code, or read without
        ''' the attribute, reports 2.
        ''' </summary>
        Private kodFormyField As UShort = 2
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property kodFormy() As UShort
            Get
                Return Me.kodFormyField
            End Get
            Set
                Me.kodFormyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
    Public Class FormaSluzbyTerenniTyp
        
        ''' <summary>
        ''' Same pattern with code 3; the three form classes differ only in this default and their
        ''' type name.
        ''' </summary>
        Private kodFormyField As UShort = 3
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property kodFormy() As UShort
            Get
                Return Me.kodFormyField
            End Get
            Set
                Me.kodFormyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
    Public Class CinnostiAnonymUzivatelum
        
        ''' <summary>
        ''' ULong, so the identifier text must be a non-negative integer that fits 64 bits, or
        ''' deserialization fails.
        ''' </summary>
        Private identifikatorSluzbyField As ULong
        
        ''' <summary>
        ''' The element name chooses the class stored here; for example, a Nocleharny element yields
        ''' a Nocleharny object. On writing, the runtime type picks the element name, and a type
        ''' outside the fourteen listed makes the serializer throw.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Optional child element that stays Nothing when it is absent from the input.
        ''' </summary>
        Private fakultativniCinnostiField As FakultativniCinnosti
        
        '''<remarks/>
        Public Property IdentifikatorSluzby() As ULong
            Get
                Return Me.identifikatorSluzbyField
            End Get
            Set
                Me.identifikatorSluzbyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IntervencniCentra", GetType(IntervencniCentra)),  _
         System.Xml.Serialization.XmlElementAttribute("KontaktniCentra", GetType(KontaktniCentra)),  _
         System.Xml.Serialization.XmlElementAttribute("KrizovaPomoc", GetType(KrizovaPomoc)),  _
         System.Xml.Serialization.XmlElementAttribute("NizkoPrahZarDetiMladez", GetType(NizkoPrahZarDetiMladez)),  _
         System.Xml.Serialization.XmlElementAttribute("NizkoprahDenniCentra", GetType(NizkoprahDenniCentra)),  _
         System.Xml.Serialization.XmlElementAttribute("Nocleharny", GetType(Nocleharny)),  _
         System.Xml.Serialization.XmlElementAttribute("OdborneSocPoradenstvi", GetType(OdborneSocPoradenstvi)),  _
         System.Xml.Serialization.XmlElementAttribute("RanaPece", GetType(RanaPece)),  _
         System.Xml.Serialization.XmlElementAttribute("SocAktivSlProRodinySDetmi", GetType(SocAktivSlProRodinySDetmi)),  _
         System.Xml.Serialization.XmlElementAttribute("SocAktivSlProSenioryAOZP", GetType(SocAktivSlProSenioryAOZP)),  _
         System.Xml.Serialization.XmlElementAttribute("SocialniRehabilitace", GetType(SocialniRehabilitace)),  _
         System.Xml.Serialization.XmlElementAttribute("TelefKrizovaPomoc", GetType(TelefKrizovaPomoc)),  _
         System.Xml.Serialization.XmlElementAttribute("TerenniProgramy", GetType(TerenniProgramy)),  _
         System.Xml.Serialization.XmlElementAttribute("TlumocnickeSluzby", GetType(TlumocnickeSluzby))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FakultativniCinnosti() As FakultativniCinnosti
            Get
                Return Me.fakultativniCinnostiField
            End Get
            Set
                Me.fakultativniCinnostiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
    Public Class IntervencniCentra
        
        ''' <summary>
        ''' Each of the three service-form children is optional and stays Nothing when absent, so
        ''' code that reads them must check before use.
        ''' </summary>
        Private ambulantniField As IntervencniCentraAmbulantni
        
        Private terenniField As IntervencniCentraTerenni
        
        Private pobytovaField As IntervencniCentraPobytova
        
        ''' <summary>
        ''' Byte, so the element text must be 0 to 255; a value such as 300 makes deserialization
        ''' fail.
        ''' </summary>
        Private pomocUplPravZajmuAJProcField As Byte
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads the PomocUplPravZajmuAJProc element. While
        ''' it is False, that element is left out on writing whatever the Byte holds.
        ''' </summary>
        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean
        
        Private socTerapCinnKrizInterADalsiField As Byte
        
        ''' <summary>
        ''' Specified flag for SocTerapCinnKrizInterADalsi, with the same read and write rule; both
        ''' flags start False.
        ''' </summary>
        Private socTerapCinnKrizInterADalsiFieldSpecified As Boolean
        
        ''' <summary>
        ''' A new instance writes 34 as its kodDruhuSluzby attribute, and the value stays 34 when an
        ''' input element lacks the attribute.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 34
        
        '''<remarks/>
        Public Property Ambulantni() As IntervencniCentraAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set
                Me.ambulantniField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Terenni() As IntervencniCentraTerenni
            Get
                Return Me.terenniField
            End Get
            Set
                Me.terenniField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Pobytova() As IntervencniCentraPobytova
            Get
                Return Me.pobytovaField
            End Get
            Set
                Me.pobytovaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set
                ' Setting the value does not set the flag: assigning 50 here while
                ' PomocUplPravZajmuAJProcSpecified is still False produces XML without this
                ' element.
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML, while the serializer still finds
                ' and uses it through its ...Specified name.
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SocTerapCinnKrizInterADalsi() As Byte
            Get
                Return Me.socTerapCinnKrizInterADalsiField
            End Get
            Set
                ' Same range rule as PomocUplPravZajmuAJProc; set
                ' SocTerapCinnKrizInterADalsiSpecified too, or the value is not written.
                Me.socTerapCinnKrizInterADalsiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SocTerapCinnKrizInterADalsiSpecified() As Boolean
            Get
                Return Me.socTerapCinnKrizInterADalsiFieldSpecified
            End Get
            Set
                Me.socTerapCinnKrizInterADalsiFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property kodDruhuSluzby() As UShort
            Get
                ' Serialized as an attribute of the IntervencniCentra element rather than as a
                ' child element.
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class
    
End Namespace
