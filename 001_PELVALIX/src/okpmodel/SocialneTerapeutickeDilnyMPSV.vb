Imports System.Xml.Serialization
Imports Result

Namespace okpmodel
    ''' <summary>
    ''' Root element with only an outpatient form. A Nothing Ambulantni is omitted from the output.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class SocialneTerapeutDilny

        ''' <summary>
        ''' The only child element; while it is Nothing, the serialized root carries just the
        ''' kodDruhuSluzby attribute.
        ''' </summary>
        Private ambulantniField As SocialneTerapeutDilnyAmbulantni

        ''' <summary>
        ''' Set by the initializer, so new and deserialized instances start with 30. An incoming
        ''' kodDruhuSluzby attribute replaces it.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 30

        ''' <summary>
        ''' No XmlElement attribute renames this property, so the element takes the property's name.
        ''' Filling counts on a form that was never assigned here has no effect on this root's
        ''' output.
        ''' </summary>
        Public Property Ambulantni() As SocialneTerapeutDilnyAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(ByVal value As SocialneTerapeutDilnyAmbulantni)
                ' Because the type is a class, this stores the caller's own instance rather than a
                ' copy. Later changes made through that reference are what gets serialized.
                Me.ambulantniField = value
            End Set
        End Property

        ''' <summary>
        ''' Always emitted as an attribute, because it has no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set(ByVal value As UShort)
                ' The only range check is the UShort type itself. Any value from 0 to 65535
                ' replaces the default 30. An incoming attribute outside that range makes
                ' deserialization fail rather than being clamped.
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outpatient form for SocialneTerapeutDilny. It holds Decimal day and hour totals, six
    ''' duration counts, one hygiene-help count and two yes/no flags. Members inherited from
    ''' FormaSluzbyAmbulantniTyp are written first. Every member here is written only when its
    ''' Specified flag is True.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SocialneTerapeutDilnyAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' Decimal, so partial days can be reported, for example 2.5. XmlConvert writes it as "2.5"
        ''' regardless of culture.
        ''' </summary>
        Private pocetDniVeSluzbeField As Decimal

        ''' <summary>
        ''' XmlSerializer finds this flag by name, through the PocetDniVeSluzbeSpecified property.
        ''' Like every flag here it starts False, so a freshly created form writes none of its own
        ''' elements.
        ''' </summary>
        Private pocetDniVeSluzbeFieldSpecified As Boolean

        ''' <summary>
        ''' Decimal hours keep fractions exactly: 37.75 is written as "37.75". It is independent of
        ''' PocetDniVeSluzbe, and nothing here checks that the two agree.
        ''' </summary>
        Private pocetHodinVeSluzbeField As Decimal

        ''' <summary>
        ''' Setting PocetHodinVeSluzbe to 37.75 on its own leaves this flag False, and the hours are
        ''' then dropped from the output.
        ''' </summary>
        Private pocetHodinVeSluzbeFieldSpecified As Boolean

        ''' <summary>
        ''' The six duration counts are UInteger, with a range of 0 to 4294967295. Each needs its
        ''' Specified flag set to True to appear, including when the count is 0.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Without the flag, a count of 0 and an unset count would look the same. The flag is what
        ''' tells them apart on both write and read.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        ''' <summary>
        ''' The buckets are separate counters. Nothing here derives one from another or checks a
        ''' total, so a meeting placed in both Do15min and Do30min is written twice.
        ''' </summary>
        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        ''' <summary>
        ''' This is the last duration bucket. It follows the same rule as the five before it: it
        ''' appears only when its own flag is True.
        ''' </summary>
        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        ''' <summary>
        ''' A count here, unlike the yes/no PomocOsHygienPoskPodminek in the health-facility form.
        ''' It is written only when PomocOsHygienPoskPodmPocetSpecified is True.
        ''' </summary>
        Private pomocOsHygienPoskPodmPocetField As UInteger

        ''' <summary>
        ''' On read, the serializer sets this flag to True when the element is present. A document
        ''' that carried 0 therefore round-trips as an explicit 0 rather than disappearing.
        ''' </summary>
        Private pomocOsHygienPoskPodmPocetFieldSpecified As Boolean

        ''' <summary>
        ''' The two AnoNeTyp members are omitted unless their Specified flags are True.
        ''' </summary>
        Private pomocPriZajistStravyField As AnoNeTyp

        ''' <summary>
        ''' When unset, the field holds the default AnoNeTyp value. That default is never written,
        ''' because this flag is False.
        ''' </summary>
        Private pomocPriZajistStravyFieldSpecified As Boolean

        ''' <summary>
        ''' This field and pomocPriZajistStravyField are independent. Nothing ties one to the other,
        ''' so either may be flagged without the other.
        ''' </summary>
        Private poskytStravyField As AnoNeTyp

        Private poskytStravyFieldSpecified As Boolean

        ''' <summary>
        ''' This property reads and writes only the value and never touches
        ''' PocetDniVeSluzbeSpecified, so code filling a form must set both. For example,
        ''' PocetDniVeSluzbe = 2.5 plus PocetDniVeSluzbeSpecified = True produces the element, while
        ''' 2.5 alone produces nothing.
        ''' </summary>
        Public Property PocetDniVeSluzbe() As Decimal
            Get
                Return Me.pocetDniVeSluzbeField
            End Get
            Set(ByVal value As Decimal)
                Me.pocetDniVeSluzbeField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still consults it because
        ''' its name is the value property's name plus Specified, so renaming either side breaks the
        ''' pairing and the value is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetDniVeSluzbeSpecified() As Boolean
            Get
                Return Me.pocetDniVeSluzbeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetDniVeSluzbeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal avoids binary rounding, so a value such as 0.1 hours that is written and read
        ''' back compares equal to the original.
        ''' </summary>
        Public Property PocetHodinVeSluzbe() As Decimal
            Get
                Return Me.pocetHodinVeSluzbeField
            End Get
            Set(ByVal value As Decimal)
                Me.pocetHodinVeSluzbeField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this to False after a read drops the hours from the next write, even though
        ''' PocetHodinVeSluzbe keeps its value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetHodinVeSluzbeSpecified() As Boolean
            Get
                Return Me.pocetHodinVeSluzbeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetHodinVeSluzbeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Unsigned, so negative counts cannot be stored. An incoming negative or over-large number
        ''' fails deserialization instead of wrapping around.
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
        ''' Reading a document without this element leaves the flag False and the count at 0.
        ''' Callers should check the flag before trusting the 0.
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

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This covers meetings longer than 120 minutes; the other five buckets are bounded above.
        ''' As with them, no upper limit beyond UInteger applies.
        ''' </summary>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(ByVal value As UInteger)
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This is a count, not a yes/no. A value of 0 with the flag set reports that no help was
        ''' given, while a cleared flag omits the element entirely.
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

        ''' <summary>
        ''' The value is stored exactly as given, with no check against PoskytStravy.
        ''' </summary>
        Public Property PomocPriZajistStravy() As AnoNeTyp
            Get
                Return Me.pomocPriZajistStravyField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.pomocPriZajistStravyField = value
            End Set
        End Property

        ''' <summary>
        ''' Clearing this after assigning PomocPriZajistStravy keeps the stored value but removes
        ''' the element from the next write.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocPriZajistStravySpecified() As Boolean
            Get
                Return Me.pomocPriZajistStravyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pomocPriZajistStravyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning a value here does not make it eligible for output until PoskytStravySpecified
        ''' is also True.
        ''' </summary>
        Public Property PoskytStravy() As AnoNeTyp
            Get
                Return Me.poskytStravyField
            End Get
            Set(ByVal value As AnoNeTyp)
                Me.poskytStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PoskytStravySpecified() As Boolean
            Get
                Return Me.poskytStravyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Like every other setter here, this one only stores the value. Nothing resets the
                ' flag when PoskytStravy changes, so a flag set earlier keeps the newest value in
                ' the output.
                Me.poskytStravyFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
