' Defines a root-capable service element whose only child part is Ambulantni, together with a
' kodDruhuSluzby attribute that starts at 26. The part extends FormaSluzbyAmbulantniTyp with two
' UInteger counters. XmlSerializer writes each counter only when its Specified flag is True, and
' sets the flag when it reads the counter back.
Imports System.Xml.Serialization

Namespace okpmodel

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class Nocleharny

        ''' <summary>
        ''' Unlike the other service roots, this class has no Terenni member, so a Terenni child in
        ''' incoming XML has no property to land in.
        ''' </summary>
        Private ambulantniField As NocleharnyAmbulantni

        ''' <summary>
        ''' Set to 26 at construction. It is always serialized as an attribute and is overwritten
        ''' only when incoming XML supplies the attribute.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = CType(26, UShort)

        Public Property Ambulantni() As NocleharnyAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(ByVal value As NocleharnyAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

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
    ''' The counters added here follow any inherited members in output order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class NocleharnyAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        Private pomocOsHygienPoskPodmPocetField As UInteger

        Private pomocOsHygienPoskPodmPocetFieldSpecified As Boolean

        Private poskytPrenocovaniField As UInteger

        Private poskytPrenocovaniFieldSpecified As Boolean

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

        ''' <summary>
        ''' Whether this value appears in the XML depends on PoskytPrenocovaniSpecified, not on
        ''' whether the value is non-zero.
        ''' </summary>
        Public Property PoskytPrenocovani() As UInteger
            Get
                Return Me.poskytPrenocovaniField
            End Get
            Set(ByVal value As UInteger)
                Me.poskytPrenocovaniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PoskytPrenocovaniSpecified() As Boolean
            Get
                Return Me.poskytPrenocovaniFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.poskytPrenocovaniFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
