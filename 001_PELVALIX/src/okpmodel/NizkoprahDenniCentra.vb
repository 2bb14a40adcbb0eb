' Defines a second root-capable service element with the same outline as NizkoPrahZarDetiMladez:
' optional Ambulantni and Terenni parts plus a kodDruhuSluzby attribute that starts at 24. Here
' both parts carry the same six counters, each a UInteger paired with a Specified flag.
' XmlSerializer descends from the root into each non-null part. Within each part it writes a
' counter only when its flag is True, after any members of that part's base type. The classes do
' no validation, so callers must keep the two parts consistent.
Imports System.Xml.Serialization

Namespace okpmodel

    ''' <summary>
    ''' XmlRoot allows a document whose top element is this class, qualified with the same namespace
    ''' as the part classes below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class NizkoprahDenniCentra

        ''' <summary>
        ''' A Nothing part is left out of the XML, and a document without the element deserializes
        ''' to Nothing here. Readers must test the reference before reading its counters.
        ''' </summary>
        Private ambulantniField As NizkoprahDenniCentraAmbulantni

        ''' <summary>
        ''' The two part classes declare identical counters but differ in base type,
        ''' FormaSluzbyTerenniTyp versus FormaSluzbyAmbulantniTyp, so they are not interchangeable.
        ''' </summary>
        Private terenniField As NizkoprahDenniCentraTerenni

        ''' <summary>
        ''' Starts at 24 on construction. Being a UShort, it is always written as an attribute. On
        ''' reading, an attribute that is present overwrites the 24, while an absent one leaves it.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = CType(24, UShort)

        Public Property Ambulantni() As NizkoprahDenniCentraAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(ByVal value As NizkoprahDenniCentraAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        Public Property Terenni() As NizkoprahDenniCentraTerenni
            Get
                Return Me.terenniField
            End Get
            Set(ByVal value As NizkoprahDenniCentraTerenni)
                Me.terenniField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an attribute of the root element under its lower-case property name.
        ''' Renaming the property renames the attribute in both the XML produced and the XML
        ''' accepted.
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
    ''' Ambulantni part: adds six flagged counters to FormaSluzbyAmbulantniTyp. Its members appear
    ''' in the output only after the inherited ones, and only when their flags are set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class NizkoprahDenniCentraAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniNad60minField As UInteger

        Private pocetSetkaniNad60minFieldSpecified As Boolean

        ''' <summary>
        ''' Paired fields like this one keep value and presence apart. A count of 0 with a False
        ''' flag is absent from the XML, while 0 with a True flag is written as 0.
        ''' </summary>
        Private pomocOsHygienPoskPodmPocetField As UInteger

        Private pomocOsHygienPoskPodmPocetFieldSpecified As Boolean

        Private pocUzivPoskytStravaField As UInteger

        Private pocUzivPoskytStravaFieldSpecified As Boolean

        ''' <summary>
        ''' UInteger caps each count at 4294967295. Larger or negative numbers in incoming XML make
        ''' deserialization fail rather than wrap around.
        ''' </summary>
        Private pocPoskytJidelField As UInteger

        Private pocPoskytJidelFieldSpecified As Boolean

        Private pocUzivZajistPomocZajistStravyField As UInteger

        Private pocUzivZajistPomocZajistStravyFieldSpecified As Boolean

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
        ''' No setter here touches the matching Specified flag, so assigning a count does not by
        ''' itself put it into the XML.
        ''' </summary>
        Public Property PomocOsHygienPoskPodmPocet() As UInteger
            Get
                Return Me.pomocOsHygienPoskPodmPocetField
            End Get
            Set(ByVal value As UInteger)
                Me.pomocOsHygienPoskPodmPocetField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocOsHygienPoskPodmPocetSpecified() As Boolean
            Get
                Return Me.pomocOsHygienPoskPodmPocetFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocOsHygienPoskPodmPocetFieldSpecified = value
            End Set
        End Property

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

        ''' <summary>
        ''' Read and written independently of PocUzivPoskytStrava. Nothing relates the two counts or
        ''' requires one to be set when the other is.
        ''' </summary>
        Public Property PocPoskytJidel() As UInteger
            Get
                Return Me.pocPoskytJidelField
            End Get
            Set(ByVal value As UInteger)
                Me.pocPoskytJidelField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocPoskytJidelSpecified() As Boolean
            Get
                Return Me.pocPoskytJidelFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocPoskytJidelFieldSpecified = value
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
    End Class

    ''' <summary>
    ''' Terenni part: declares the same six counters in the same order as the Ambulantni part.
    ''' Copying one into the other is therefore a member-by-member assignment of values and flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class NizkoprahDenniCentraTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Each value field defaults to 0 and each flag to False, so a new part object serializes
        ''' to an element containing none of these counters.
        ''' </summary>
        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniNad60minField As UInteger

        Private pocetSetkaniNad60minFieldSpecified As Boolean

        Private pomocOsHygienPoskPodmPocetField As UInteger

        Private pomocOsHygienPoskPodmPocetFieldSpecified As Boolean

        Private pocUzivPoskytStravaField As UInteger

        Private pocUzivPoskytStravaFieldSpecified As Boolean

        Private pocPoskytJidelField As UInteger

        Private pocPoskytJidelFieldSpecified As Boolean

        Private pocUzivZajistPomocZajistStravyField As UInteger

        Private pocUzivZajistPomocZajistStravyFieldSpecified As Boolean

        ''' <summary>
        ''' The setter only stores the value. For example, assigning 12 here while
        ''' PocetSetkaniDo60minSpecified stays False writes no element, so after a round trip the
        ''' property reads back 0.
        ''' </summary>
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

        Public Property PomocOsHygienPoskPodmPocet() As UInteger
            Get
                Return Me.pomocOsHygienPoskPodmPocetField
            End Get
            Set(ByVal value As UInteger)
                Me.pomocOsHygienPoskPodmPocetField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocOsHygienPoskPodmPocetSpecified() As Boolean
            Get
                Return Me.pomocOsHygienPoskPodmPocetFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocOsHygienPoskPodmPocetFieldSpecified = value
            End Set
        End Property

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

        Public Property PocPoskytJidel() As UInteger
            Get
                Return Me.pocPoskytJidelField
            End Get
            Set(ByVal value As UInteger)
                Me.pocPoskytJidelField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocPoskytJidelSpecified() As Boolean
            Get
                Return Me.pocPoskytJidelFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocPoskytJidelFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Last in declaration order, hence last among the six counters in the output. Its flag
        ''' controls whether it is emitted, the same way as for the others.
        ''' </summary>
        Public Property PocUzivZajistPomocZajistStravy() As UInteger
            Get
                Return Me.pocUzivZajistPomocZajistStravyField
            End Get
            Set(ByVal value As UInteger)
                Me.pocUzivZajistPomocZajistStravyField = value
            End Set
        End Property

        ''' <summary>
        ''' Marked XmlIgnore so the flag never appears in the XML. The serializer sets it to True
        ''' only when it reads the matching element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocUzivZajistPomocZajistStravySpecified() As Boolean
            Get
                Return Me.pocUzivZajistPomocZajistStravyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocUzivZajistPomocZajistStravyFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
