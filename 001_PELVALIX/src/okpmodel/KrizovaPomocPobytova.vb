' Holds one record's counters for the residential form of the service as XML-serializable data.
' Each count is an unsigned 32-bit value paired with a Boolean flag. XmlSerializer writes a count
' only when its flag is True, and it sets the flag when it reads the element. Callers therefore
' set both the value and its matching Specified property, because neither accessor checks or
' changes the other. The class adds these counters to whatever members FormaSluzbyPobytovaTyp
' supplies, and all state lives in private fields behind pass-through properties.
Imports System.Xml.Serialization

Namespace okpmodel

    ''' <summary>
    ''' Because the XML type is anonymous, the element name comes from the member that uses this
    ''' class, and every child element is qualified with the namespace URI given here. Serializable
    ''' lets binary formatters copy the private fields, including the flags, and DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class KrizovaPomocPobytova
        Inherits FormaSluzbyPobytovaTyp

        ''' <summary>
        ''' Every count field is UInteger, so it holds 0 to 4294967295. An incoming XML value that
        ''' is negative, fractional or above that range makes deserialization fail rather than being
        ''' clamped.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Starts False, so a freshly constructed object writes none of these counters even when
        ''' the value fields are non-zero.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniNad60minField As UInteger

        Private pocetSetkaniNad60minFieldSpecified As Boolean

        Private pocUzivPoskytStravaField As UInteger

        Private pocUzivPoskytStravaFieldSpecified As Boolean

        Private pocUzivZajistPomocZajistStravyField As UInteger

        Private pocUzivZajistPomocZajistStravyFieldSpecified As Boolean

        Private pocSkutVyuzLuzkodnuField As UInteger

        Private pocSkutVyuzLuzkodnuFieldSpecified As Boolean

        Private maxPocVyuzLuzkodnuField As UInteger

        Private maxPocVyuzLuzkodnuFieldSpecified As Boolean

        ''' <summary>
        ''' The element name is taken from the property name. For example, setting this to 3 while
        ''' PocetSetkaniDo15minSpecified stays False produces no element, and reading that XML back
        ''' yields 0 with the flag still False.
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
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still recognises the
        ''' Specified suffix and uses the flag to decide whether PocetSetkaniDo15min is written and
        ''' to record whether it was read.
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

        ''' <summary>
        ''' Declaration order sets the order in which XmlSerializer writes these elements, after any
        ''' base-class members, so moving a property here changes the produced document.
        ''' </summary>
        Public Property PocUzivPoskytStrava() As UInteger
            Get
                Return Me.pocUzivPoskytStravaField
            End Get
            Set(ByVal value As UInteger)
                Me.pocUzivPoskytStravaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocUzivPoskytStravaSpecified() As Boolean
            Get
                Return Me.pocUzivPoskytStravaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocUzivPoskytStravaFieldSpecified = value
            End Set
        End Property

        Public Property PocUzivZajistPomocZajistStravy() As UInteger
            Get
                Return Me.pocUzivZajistPomocZajistStravyField
            End Get
            Set(ByVal value As UInteger)
                Me.pocUzivZajistPomocZajistStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocUzivZajistPomocZajistStravySpecified() As Boolean
            Get
                Return Me.pocUzivZajistPomocZajistStravyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocUzivZajistPomocZajistStravyFieldSpecified = value
            End Set
        End Property

        Public Property PocSkutVyuzLuzkodnu() As UInteger
            Get
                Return Me.pocSkutVyuzLuzkodnuField
            End Get
            Set(ByVal value As UInteger)
                Me.pocSkutVyuzLuzkodnuField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocSkutVyuzLuzkodnuSpecified() As Boolean
            Get
                Return Me.pocSkutVyuzLuzkodnuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocSkutVyuzLuzkodnuFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The last pair follows the same rule. Clearing MaxPocVyuzLuzkodnuSpecified drops the
        ''' element on output but leaves the stored number unchanged, so setting the flag True later
        ''' writes the old value again.
        ''' </summary>
        Public Property MaxPocVyuzLuzkodnu() As UInteger
            Get
                Return Me.maxPocVyuzLuzkodnuField
            End Get
            Set(ByVal value As UInteger)
                Me.maxPocVyuzLuzkodnuField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property MaxPocVyuzLuzkodnuSpecified() As Boolean
            Get
                Return Me.maxPocVyuzLuzkodnuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.maxPocVyuzLuzkodnuFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
