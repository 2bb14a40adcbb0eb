' Maps another social service record to XML for XmlSerializer. The root class carries an optional
' residential part, an optional StupenZavislosti number and a kodDruhuSluzby attribute preset to
' 16. The residential class adds six AnoNeTyp flags and a repeated Obdobi element to the members
' of FormaSluzbyPobytovaTyp. Each value-typed element reaches the XML only when its XmlIgnore'd
' Specified partner is True, and the serializer also sets that flag when it reads the element.
Imports System.Xml.Serialization
Imports Result
Imports Common
Imports BL

Namespace okpmodel
    ''' <summary>
    ''' Residential form whose inherited base-type elements come first, followed by six
    ''' Specified-gated AnoNeTyp flags and the Obdobi list.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SocSlPoskytZdrZarizUPPobytova
        Inherits FormaSluzbyPobytovaTyp

        ''' <summary>
        ''' Holds the default AnoNeTyp value until assigned, and stays out of the XML until
        ''' pomocUkonPeceVlOsobaFieldSpecified is True.
        ''' </summary>
        Private pomocUkonPeceVlOsobaField As AnoNeTyp

        Private pomocUkonPeceVlOsobaFieldSpecified As Boolean

        Private pomocOsHygienPoskPodminekField As AnoNeTyp

        Private pomocOsHygienPoskPodminekFieldSpecified As Boolean

        Private zprostredKontaktSpolProstrANField As AnoNeTyp

        Private zprostredKontaktSpolProstrANFieldSpecified As Boolean

        Private pomocUplPravZajmuAJANField As AnoNeTyp

        Private pomocUplPravZajmuAJANFieldSpecified As Boolean

        Private socialneTerapeutCinnostANField As AnoNeTyp

        Private socialneTerapeutCinnostANFieldSpecified As Boolean

        Private aktivizacniCinnostField As AnoNeTyp

        Private aktivizacniCinnostFieldSpecified As Boolean

        Private obdobiField() As Obdobi

        ''' <summary>
        ''' Assigning here leaves PomocUkonPeceVlOsobaSpecified as it was; callers set both to emit
        ''' the element.
        ''' </summary>
        Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
            Get
                Return Me.pomocUkonPeceVlOsobaField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.pomocUkonPeceVlOsobaField = value
            End Set
        End Property

        ''' <summary>
        ''' Linked to PomocUkonPeceVlOsoba only by its Specified name suffix; renaming either breaks
        ''' the link silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
            Get
                Return Me.pomocUkonPeceVlOsobaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocUkonPeceVlOsobaFieldSpecified = value
            End Set
        End Property

        Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
            Get
                Return Me.pomocOsHygienPoskPodminekField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.pomocOsHygienPoskPodminekField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
            Get
                Return Me.pomocOsHygienPoskPodminekFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocOsHygienPoskPodminekFieldSpecified = value
            End Set
        End Property

        Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
            Get
                Return Me.zprostredKontaktSpolProstrANField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.zprostredKontaktSpolProstrANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrANFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.zprostredKontaktSpolProstrANFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
            Get
                Return Me.pomocUplPravZajmuAJANField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.pomocUplPravZajmuAJANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocUplPravZajmuAJANSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJANFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocUplPravZajmuAJANFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as the flags above: the value is emitted only with
        ''' SocialneTerapeutCinnostANSpecified set to True.
        ''' </summary>
        Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
            Get
                Return Me.socialneTerapeutCinnostANField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.socialneTerapeutCinnostANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SocialneTerapeutCinnostANSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostANFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.socialneTerapeutCinnostANFieldSpecified = value
            End Set
        End Property

        Public Property AktivizacniCinnost() As AnoNeTyp
            Get
                Return Me.aktivizacniCinnostField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.aktivizacniCinnostField = value
            End Set
        End Property

        ''' <summary>
        ''' Last flag gate in the class; reading XML sets it to True only when the
        ''' AktivizacniCinnost element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AktivizacniCinnostSpecified() As Boolean
            Get
                Return Me.aktivizacniCinnostFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aktivizacniCinnostFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated Obdobi elements with no wrapping container. Nothing or an empty array writes
        ''' none, and the getter returns the stored array itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Obdobi")> _
        Public Property Obdobi() As Obdobi()
            Get
                Return Me.obdobiField
            End Get
            Set(ByVal value As Obdobi())
                Me.obdobiField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root element of this record, holding the residential part, a Specified-gated number and the
    ''' kind code attribute.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class SocSlPoskytZdrZarizUP

        ''' <summary>
        ''' Reference type with no Specified partner; omitted from the XML when Nothing.
        ''' </summary>
        Private pobytovaField As SocSlPoskytZdrZarizUPPobytova

        ''' <summary>
        ''' UShort, so it ranges from 0 to 65535; no narrower bound is enforced here.
        ''' </summary>
        Private stupenZavislostiField As UShort

        ''' <summary>
        ''' False by default, so a new instance writes no StupenZavislosti element even though the
        ''' field holds 0; set this to True to emit it.
        ''' </summary>
        Private stupenZavislostiFieldSpecified As Boolean

        ''' <summary>
        ''' Preset to 16 for every new instance, including one built by the serializer. It is always
        ''' written because nothing gates it, and an attribute in the input replaces it.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 16

        Public Property Pobytova() As SocSlPoskytZdrZarizUPPobytova
            Get
                Return Me.pobytovaField
            End Get
            Set(ByVal value As SocSlPoskytZdrZarizUPPobytova)
                Me.pobytovaField = value
            End Set
        End Property

        Public Property StupenZavislosti() As UShort
            Get
                Return Me.stupenZavislostiField
            End Get
            Set(ByVal value As UShort)
                Me.stupenZavislostiField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property StupenZavislostiSpecified() As Boolean
            Get
                Return Me.stupenZavislostiFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.stupenZavislostiFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute of the root element under this lowercase name, not as a child
        ''' element.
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

End Namespace
