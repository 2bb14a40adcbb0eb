' Maps a third service record to XML for XmlSerializer. The root holds only an optional
' TerapeutickeKomunityPobytova element and a kodDruhuSluzby attribute preset to 31. The Pobytova
' element is omitted when Nothing, while the code is always written.
Imports System.Xml.Serialization
Imports Result

Namespace okpmodel
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class TerapeutickeKomunity

        Private pobytovaField As TerapeutickeKomunityPobytova

        ''' <summary>
        ''' The initializer runs each time an instance is constructed, including by the serializer,
        ''' so input without the attribute keeps 31.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 31

        Public Property Pobytova() As TerapeutickeKomunityPobytova
            Get
                Return Me.pobytovaField
            End Get
            Set(ByVal value As TerapeutickeKomunityPobytova)
                Me.pobytovaField = value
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

End Namespace
