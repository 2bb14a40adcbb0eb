' Carries the field-form counterpart of the meeting counters: four UInteger counts, each paired
' with a Specified flag. XmlSerializer reads the flag to decide whether to emit the element and
' sets it when the element is present on input. The class only extends FormaSluzbyTerenniTyp with
' these pass-through properties, and nothing checks how the counts relate to each other.
Imports System.Xml.Serialization

Namespace okpmodel

    ''' <summary>
    ''' The attributes match those on KrizovaPomocPobytova, so both types place their children in
    ''' the same XML namespace and serialize by the same rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class KrizovaPomocTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' A count and its flag are independent fields. Setting one never updates the other, so
        ''' code that fills the object must set both.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniNad60minField As UInteger

        Private pocetSetkaniNad60minFieldSpecified As Boolean

        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer never treats this flag as data; its value only switches the
        ''' PocetSetkaniDo15min element on or off.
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

        ''' <summary>
        ''' Output order follows declaration order, so this element is written last among the four,
        ''' after any members inherited from FormaSluzbyTerenniTyp.
        ''' </summary>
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
End Namespace
