' Carries six unsigned counts for XmlSerializer, each a UInteger field with a Boolean Specified
' flag that decides whether its element is written and records whether it was read. It repeats the
' Do15min to Nad120min group of IntervencniCentraPobytova but derives from FormaSluzbyTerenniTyp,
' so the two classes share no code and a change to one group has to be copied to the other by
' hand.
Namespace okpmodel
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
Public Class IntervencniCentraTerenni
    Inherits FormaSluzbyTerenniTyp
    
    ''' <summary>
    ''' Holds 0 until assigned; a 0 written to XML is only distinguishable from absence through the
    ''' flag that follows.
    ''' </summary>
    Private pocetSetkaniDo15minField As UInteger
    
    ''' <summary>
    ''' Default False means a freshly created instance serializes none of the six counts.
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
    ''' Getter and setter only move the value; assigning a count never raises its flag, so code
    ''' filling this object must also set PocetSetkaniDo15minSpecified to True or the element is
    ''' dropped on write.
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
    ''' Hidden from XML by XmlIgnore; XmlSerializer finds it by the exact name pattern of property
    ''' name plus Specified, and sets it True for each matching element it reads.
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
    
    ''' <summary>
    ''' An XML value outside 0 to 4294967295, such as -1, fails conversion to UInteger and stops
    ''' deserialization.
    ''' </summary>
    Public Property PocetSetkaniNad120min() As UInteger
        Get
            Return Me.pocetSetkaniNad120minField
        End Get
        Set
            Me.pocetSetkaniNad120minField = value
        End Set
    End Property
    
    ''' <summary>
    ''' After reading XML, False here with PocetSetkaniNad120min at 0 means the element was absent,
    ''' while True with 0 means it was present with value zero.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniNad120minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniNad120minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniNad120minFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
