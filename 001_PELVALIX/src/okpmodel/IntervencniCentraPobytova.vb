' Holds a set of unsigned counts that XmlSerializer maps to and from XML, each kept in a UInteger
' field paired with a Boolean Specified flag. When writing, the serializer emits a count's element
' only if its flag is True. When reading, it sets the flag for each element it finds and leaves
' the others False. Callers must therefore set both the value and its flag, in either order, for a
' count to appear in output. Members of the inherited base type are serialized alongside these.
Namespace okpmodel
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
Public Class IntervencniCentraPobytova
    Inherits FormaSluzbyPobytovaTyp
    
    ''' <summary>
    ''' Zero is both the default and a legal count, so this field alone cannot tell an absent
    ''' element from an explicit 0; the paired flag below carries that distinction.
    ''' </summary>
    Private pocetSetkaniDo15minField As UInteger
    
    ''' <summary>
    ''' Starts False, so a new instance writes none of these elements until a flag is raised, even
    ''' if values have been assigned.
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
    
    Private pocetSetkaniNad120minField As UInteger
    
    Private pocetSetkaniNad120minFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Strava counts and flags work the same way as the Do15min to Nad120min group above; each
    ''' value and flag pair is independent of the rest.
    ''' </summary>
    Private pocUzivPoskytStravaField As UInteger
    
    Private pocUzivPoskytStravaFieldSpecified As Boolean
    
    Private pocUzivZajistPomocZajistStravyField As UInteger
    
    Private pocUzivZajistPomocZajistStravyFieldSpecified As Boolean
    
    ''' <summary>
    ''' These two counts are stored separately and nothing in this class compares them, so any
    ''' relation between them must be kept by the caller.
    ''' </summary>
    Private pocSkutVyuzLuzkodnuField As UInteger
    
    Private pocSkutVyuzLuzkodnuFieldSpecified As Boolean
    
    Private maxPocVyuzLuzkodnuField As UInteger
    
    Private maxPocVyuzLuzkodnuFieldSpecified As Boolean
    
    ''' <summary>
    ''' The setter stores the value with no range check and does not touch the flag; for example,
    ''' setting 5 while PocetSetkaniDo15minSpecified stays False omits the element, and reading that
    ''' XML back yields 0.
    ''' </summary>
    Public Property PocetSetkaniDo15min() As UInteger
        Get
            Return Me.pocetSetkaniDo15minField
        End Get
        Set
            Me.pocetSetkaniDo15minField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer pairs it with
    ''' PocetSetkaniDo15min only because its name is that property's name plus Specified, so
    ''' renaming either one breaks the pairing.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniDo15minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo15minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo15minFieldSpecified = value
        End Set
    End Property
    
    Public Property PocetSetkaniDo30min() As UInteger
        Get
            Return Me.pocetSetkaniDo30minField
        End Get
        Set
            Me.pocetSetkaniDo30minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniDo30minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo30minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo30minFieldSpecified = value
        End Set
    End Property
    
    Public Property PocetSetkaniDo60min() As UInteger
        Get
            Return Me.pocetSetkaniDo60minField
        End Get
        Set
            Me.pocetSetkaniDo60minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniDo60minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo60minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo60minFieldSpecified = value
        End Set
    End Property
    
    Public Property PocetSetkaniDo90min() As UInteger
        Get
            Return Me.pocetSetkaniDo90minField
        End Get
        Set
            Me.pocetSetkaniDo90minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniDo90minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo90minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo90minFieldSpecified = value
        End Set
    End Property
    
    Public Property PocetSetkaniDo120min() As UInteger
        Get
            Return Me.pocetSetkaniDo120minField
        End Get
        Set
            Me.pocetSetkaniDo120minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniDo120minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo120minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo120minFieldSpecified = value
        End Set
    End Property
    
    Public Property PocetSetkaniNad120min() As UInteger
        Get
            Return Me.pocetSetkaniNad120minField
        End Get
        Set
            Me.pocetSetkaniNad120minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniNad120minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniNad120minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniNad120minFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An XML value that is negative or above 4294967295 cannot be read into this UInteger and
    ''' makes deserialization fail rather than being clamped.
    ''' </summary>
    Public Property PocUzivPoskytStrava() As UInteger
        Get
            Return Me.pocUzivPoskytStravaField
        End Get
        Set
            Me.pocUzivPoskytStravaField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocUzivPoskytStravaSpecified() As Boolean
        Get
            Return Me.pocUzivPoskytStravaFieldSpecified
        End Get
        Set
            Me.pocUzivPoskytStravaFieldSpecified = value
        End Set
    End Property
    
    Public Property PocUzivZajistPomocZajistStravy() As UInteger
        Get
            Return Me.pocUzivZajistPomocZajistStravyField
        End Get
        Set
            Me.pocUzivZajistPomocZajistStravyField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocUzivZajistPomocZajistStravySpecified() As Boolean
        Get
            Return Me.pocUzivZajistPomocZajistStravyFieldSpecified
        End Get
        Set
            Me.pocUzivZajistPomocZajistStravyFieldSpecified = value
        End Set
    End Property
    
    Public Property PocSkutVyuzLuzkodnu() As UInteger
        Get
            Return Me.pocSkutVyuzLuzkodnuField
        End Get
        Set
            Me.pocSkutVyuzLuzkodnuField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocSkutVyuzLuzkodnuSpecified() As Boolean
        Get
            Return Me.pocSkutVyuzLuzkodnuFieldSpecified
        End Get
        Set
            Me.pocSkutVyuzLuzkodnuFieldSpecified = value
        End Set
    End Property
    
    Public Property MaxPocVyuzLuzkodnu() As UInteger
        Get
            Return Me.maxPocVyuzLuzkodnuField
        End Get
        Set
            Me.maxPocVyuzLuzkodnuField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last flag in the class; after deserialization it reads True only if the source XML contained
    ''' this element, which lets callers tell a missing maximum from a maximum of zero.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxPocVyuzLuzkodnuSpecified() As Boolean
        Get
            Return Me.maxPocVyuzLuzkodnuFieldSpecified
        End Get
        Set
            Me.maxPocVyuzLuzkodnuFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
