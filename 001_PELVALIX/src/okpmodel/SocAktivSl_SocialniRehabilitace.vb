' Defines the data classes that System.Xml.Serialization.XmlSerializer maps to and from XML in one
' namespace. SocAktivSlProSenioryAOZP and SocialniRehabilitace can be document roots. Each root
' holds child objects for the forms of service, plus Byte values and a kodDruhuSluzby attribute;
' the children hold UInteger meeting counts split into duration buckets. A caller builds the tree,
' sets each value together with its matching Specified flag, and passes the root to the
' serializer. Reading runs the same way in reverse: the serializer sets a flag to True for each
' element it finds, so callers should check the flags before trusting a value.
Namespace okpmodel

    '''<remarks/>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SocAktivSlProRodinySDetmiAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' Count for the first duration bucket of this ambulant child. It defaults to 0, and it is
        ''' written only while pocetSetkaniDo15minFieldSpecified is True. Members inherited from
        ''' FormaSluzbyAmbulantniTyp are serialized ahead of the members declared here.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Presence flag for the count above. XmlSerializer looks for a public Boolean property
        ''' named after the member plus "Specified". Because the flag starts as False, a new object
        ''' writes none of its optional counts until the caller turns the flags on.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        ''' <summary>
        ''' Second bucket. It follows the same value-plus-flag pattern as the 15-minute pair, and
        ''' the element is named after the property, PocetSetkaniDo30min.
        ''' </summary>
        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        ''' <summary>
        ''' Third bucket. The buckets are separate counters, and nothing here adds them up or checks
        ''' them against each other.
        ''' </summary>
        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        ''' <summary>
        ''' Fourth bucket. Its range is the UInteger range, 0 to 4294967295, and element text
        ''' outside that range makes deserialization fail.
        ''' </summary>
        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        ''' <summary>
        ''' Fifth bucket. As with every other count in this class, a value with no flag set is kept
        ''' in memory but is not written out.
        ''' </summary>
        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        ''' <summary>
        ''' Open-ended top bucket (Nad rather than Do). It is the sixth count in this class, so the
        ''' buckets run 15, 30, 60, 90, 120 and then above 120.
        ''' </summary>
        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        '''<remarks/>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                ' Returns the stored number whether or not the flag is set. After reading a
                ' document without this element the getter gives 0, which cannot be told apart
                ' from an explicit 0 unless PocetSetkaniDo15minSpecified is checked.
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                ' Only stores the number; the flag is left alone. Example: setting 7 while the
                ' flag stays False writes no PocetSetkaniDo15min element at all, so set
                ' PocetSetkaniDo15minSpecified = True as well.
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag from being written as an element of its own. The
                ' serializer still reads the flag to decide whether to write the count.
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this to False after a read drops the element on the next write, but the
                ' stored count is kept and reappears if the flag is turned back on.
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                ' Plain read of the second bucket; its meaning depends on the flag in the same way
                ' as the first bucket.
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(ByVal value As UInteger)
                ' Store and flag are independent here too, so a caller copying counts between
                ' objects must copy both.
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                ' Reports whether PocetSetkaniDo30min was present in the XML that was read, or
                ' whether it will be written.
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Turning the flag on with the count still at its default writes an explicit 0
                ' element.
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo60min() As UInteger
            Get
                ' Returns the raw third-bucket count with no check against the flag.
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                ' Any UInteger is accepted unchanged; no ordering against the other buckets is
                ' enforced.
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                ' Consulted by the serializer before it writes PocetSetkaniDo60min.
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Deserialization sets this to True when the element appears, so a round trip
                ' keeps the element present.
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo90min() As UInteger
            Get
                ' Raw fourth-bucket count.
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(ByVal value As UInteger)
                ' The flag is not set as a side effect; set PocetSetkaniDo90minSpecified too.
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                ' Tells whether PocetSetkaniDo90min takes part in serialization.
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag only; the stored count is untouched.
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo120min() As UInteger
            Get
                ' Raw fifth-bucket count.
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(ByVal value As UInteger)
                ' Stores without validation; any UInteger value is kept as given.
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                ' Presence flag read by the serializer for PocetSetkaniDo120min.
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing this drops the element on the next write without resetting the count.
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                ' Raw count for the open-ended bucket.
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(ByVal value As UInteger)
                ' As with the other buckets, this value reaches the XML only when
                ' PocetSetkaniNad120minSpecified is True.
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                ' Presence flag for the last bucket of the ambulant form.
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting True with no count assigned writes PocetSetkaniNad120min as 0.
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SocAktivSlProRodinySDetmiTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Field-form counterpart of the ambulant class above. It has the same six buckets and the
        ''' same value-plus-flag pairs; only the base class, FormaSluzbyTerenniTyp, differs, and its
        ''' members are serialized before these.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Starts False, so this count is left out of the output until the flag is set.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        ''' <summary>
        ''' Second field-form bucket; it has the same element name as the ambulant one, and the two
        ''' are told apart only by their parent element.
        ''' </summary>
        Private pocetSetkaniDo30minField As UInteger

        ''' <summary>
        ''' The flag that gates the 30-minute count.
        ''' </summary>
        Private pocetSetkaniDo30minFieldSpecified As Boolean

        ''' <summary>
        ''' Third bucket.
        ''' </summary>
        Private pocetSetkaniDo60minField As UInteger

        ''' <summary>
        ''' The flag that gates the 60-minute count.
        ''' </summary>
        Private pocetSetkaniDo60minFieldSpecified As Boolean

        ''' <summary>
        ''' Fourth bucket.
        ''' </summary>
        Private pocetSetkaniDo90minField As UInteger

        ''' <summary>
        ''' The flag that gates the 90-minute count.
        ''' </summary>
        Private pocetSetkaniDo90minFieldSpecified As Boolean

        ''' <summary>
        ''' Fifth bucket.
        ''' </summary>
        Private pocetSetkaniDo120minField As UInteger

        ''' <summary>
        ''' The flag that gates the 120-minute count.
        ''' </summary>
        Private pocetSetkaniDo120minFieldSpecified As Boolean

        ''' <summary>
        ''' Open-ended top bucket; it is the sixth count, as in the ambulant class.
        ''' </summary>
        Private pocetSetkaniNad120minField As UInteger

        ''' <summary>
        ''' The flag that gates the count above 120 minutes.
        ''' </summary>
        Private pocetSetkaniNad120minFieldSpecified As Boolean

        '''<remarks/>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                ' Returns the count even when its flag is False, so 0 here may mean the element
                ' was absent.
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                ' Setting a value alone does not put it in the XML; pair it with
                ' PocetSetkaniDo15minSpecified = True.
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML.
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Changes only whether the count is emitted, never the count itself.
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                ' Raw read of the second bucket.
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                ' True after reading a document that contains PocetSetkaniDo30min.
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Controls emission of the 30-minute element.
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo60min() As UInteger
            Get
                ' Raw read of the third bucket.
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                ' Read by the serializer before it writes the element.
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo90min() As UInteger
            Get
                ' Raw read of the fourth bucket.
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo120min() As UInteger
            Get
                ' Raw read of the fifth bucket.
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                ' Raw read of the open-ended bucket.
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store; any UInteger value is kept.
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                ' Presence flag for the last field-form bucket.
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' When this is False, PocetSetkaniNad120min is left out even if the count is
                ' nonzero.
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
    System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class SocAktivSlProSenioryAOZP
        Inherits System.Object

        ''' <summary>
        ''' Child for the ambulant form. XmlElement does not mark it nullable, so leaving it Nothing
        ''' omits the element entirely instead of writing an empty or nil element. Because of
        ''' XmlRoot, this class can also be the top element of a document.
        ''' </summary>
        Private ambulantniField As SocAktivSlProSenioryAOZPAmbulantni

        ''' <summary>
        ''' Child for the field form; it is optional in the same way, and it may be set, left
        ''' Nothing, or set together with Ambulantni.
        ''' </summary>
        Private terenniField As SocAktivSlProSenioryAOZPTerenni

        ''' <summary>
        ''' Byte value, serialized as an unsignedByte element, so only 0 to 255 can be stored or
        ''' read. It is optional through the flag below.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcField As Byte

        ''' <summary>
        ''' Presence flag for ZprostredKontaktSpolProstrProc; it is False until set or until the
        ''' element is read.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        ''' <summary>
        ''' Second Byte value. No code here relates it to the other Byte values; each is stored and
        ''' written independently.
        ''' </summary>
        Private pomocUplPravZajmuAJProcField As Byte

        ''' <summary>
        ''' Presence flag for PomocUplPravZajmuAJProc.
        ''' </summary>
        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        ''' <summary>
        ''' Third Byte value; it has the same 0 to 255 limit.
        ''' </summary>
        Private socialneTerapeutCinnostProcField As Byte

        ''' <summary>
        ''' Presence flag for SocialneTerapeutCinnostProc.
        ''' </summary>
        Private socialneTerapeutCinnostProcFieldSpecified As Boolean

        ''' <summary>
        ''' Attribute value starting at 29. It has no Specified flag and no DefaultValue, so it is
        ''' always written. When a document is read, the attribute's value replaces 29; if the
        ''' attribute is absent, 29 stays.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = CType(29, UShort)

        '''<remarks/>
        Public Property Ambulantni() As SocAktivSlProSenioryAOZPAmbulantni
            Get
                ' Returns Nothing unless a child has been assigned or read from the XML.
                Return Me.ambulantniField
            End Get
            Set(ByVal value As SocAktivSlProSenioryAOZPAmbulantni)
                ' Holds a reference to the caller's object, so later changes to that object show
                ' up in what is serialized.
                Me.ambulantniField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Terenni() As SocAktivSlProSenioryAOZPTerenni
            Get
                ' Nothing when the field-form element was absent.
                Return Me.terenniField
            End Get
            Set(ByVal value As SocAktivSlProSenioryAOZPTerenni)
                ' Assigning Nothing removes the field-form element from the next write.
                Me.terenniField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                ' Raw Byte, returned whatever the flag says.
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set(ByVal value As Byte)
                ' Assigning does not set ZprostredKontaktSpolProstrProcSpecified; without it the
                ' value is not written.
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                ' Hidden from XML by XmlIgnore; used only to gate the element.
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                ' Raw Byte for PomocUplPravZajmuAJProc.
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set(ByVal value As Byte)
                ' Any Byte from 0 to 255 is accepted as given.
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter; the stored Byte is unaffected.
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SocialneTerapeutCinnostProc() As Byte
            Get
                ' Raw Byte for SocialneTerapeutCinnostProc.
                Return Me.socialneTerapeutCinnostProcField
            End Get
            Set(ByVal value As Byte)
                ' Unvalidated store.
                Me.socialneTerapeutCinnostProcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SocialneTerapeutCinnostProcSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.socialneTerapeutCinnostProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.socialneTerapeutCinnostProcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property kodDruhuSluzby() As UShort
            Get
                ' Written as the attribute kodDruhuSluzby on the root element, not as a child
                ' element.
                Return Me.kodDruhuSluzbyField
            End Get
            Set(ByVal value As UShort)
                ' Overwrites the preset 29; the serializer does the same when the attribute
                ' appears in the input.
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SocAktivSlProSenioryAOZPAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' Ambulant child of SocAktivSlProSenioryAOZP. It has the same six count buckets as the
        ''' family ambulant class, each gated by its own flag, with the FormaSluzbyAmbulantniTyp
        ''' members written first.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Starts False, so the 15-minute count is left out until the flag is set.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        ''' <summary>
        ''' Second bucket.
        ''' </summary>
        Private pocetSetkaniDo30minField As UInteger

        ''' <summary>
        ''' The flag that gates the 30-minute count.
        ''' </summary>
        Private pocetSetkaniDo30minFieldSpecified As Boolean

        ''' <summary>
        ''' Third bucket.
        ''' </summary>
        Private pocetSetkaniDo60minField As UInteger

        ''' <summary>
        ''' The flag that gates the 60-minute count.
        ''' </summary>
        Private pocetSetkaniDo60minFieldSpecified As Boolean

        ''' <summary>
        ''' Fourth bucket.
        ''' </summary>
        Private pocetSetkaniDo90minField As UInteger

        ''' <summary>
        ''' The flag that gates the 90-minute count.
        ''' </summary>
        Private pocetSetkaniDo90minFieldSpecified As Boolean

        ''' <summary>
        ''' Fifth bucket.
        ''' </summary>
        Private pocetSetkaniDo120minField As UInteger

        ''' <summary>
        ''' The flag that gates the 120-minute count.
        ''' </summary>
        Private pocetSetkaniDo120minFieldSpecified As Boolean

        ''' <summary>
        ''' Open-ended sixth bucket.
        ''' </summary>
        Private pocetSetkaniNad120minField As UInteger

        ''' <summary>
        ''' The flag that gates the count above 120 minutes.
        ''' </summary>
        Private pocetSetkaniNad120minFieldSpecified As Boolean

        '''<remarks/>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                ' Raw count; check PocetSetkaniDo15minSpecified to tell an absent element from 0.
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                ' Store only; set the flag too for the value to be written.
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                ' XmlIgnore'd presence flag.
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo60min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo90min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo120min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                ' Raw count for the open-ended bucket.
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' When False, PocetSetkaniNad120min is left out of the output.
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SocAktivSlProSenioryAOZPTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Field-form child of SocAktivSlProSenioryAOZP. It has the same six gated buckets, with
        ''' the FormaSluzbyTerenniTyp members serialized before them.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Starts False, so the count is left out until the flag is set.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        ''' <summary>
        ''' Second bucket.
        ''' </summary>
        Private pocetSetkaniDo30minField As UInteger

        ''' <summary>
        ''' The flag that gates the 30-minute count.
        ''' </summary>
        Private pocetSetkaniDo30minFieldSpecified As Boolean

        ''' <summary>
        ''' Third bucket.
        ''' </summary>
        Private pocetSetkaniDo60minField As UInteger

        ''' <summary>
        ''' The flag that gates the 60-minute count.
        ''' </summary>
        Private pocetSetkaniDo60minFieldSpecified As Boolean

        ''' <summary>
        ''' Fourth bucket.
        ''' </summary>
        Private pocetSetkaniDo90minField As UInteger

        ''' <summary>
        ''' The flag that gates the 90-minute count.
        ''' </summary>
        Private pocetSetkaniDo90minFieldSpecified As Boolean

        ''' <summary>
        ''' Fifth bucket.
        ''' </summary>
        Private pocetSetkaniDo120minField As UInteger

        ''' <summary>
        ''' The flag that gates the 120-minute count.
        ''' </summary>
        Private pocetSetkaniDo120minFieldSpecified As Boolean

        ''' <summary>
        ''' Open-ended sixth bucket.
        ''' </summary>
        Private pocetSetkaniNad120minField As UInteger

        ''' <summary>
        ''' The flag that gates the count above 120 minutes.
        ''' </summary>
        Private pocetSetkaniNad120minFieldSpecified As Boolean

        '''<remarks/>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                ' Raw count, returned whatever the flag says.
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                ' Store only; the flag is separate.
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                ' XmlIgnore'd presence flag.
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo60min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo90min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo120min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                ' Raw count for the open-ended bucket.
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter; the last member of this class.
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
    System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class SocialniRehabilitace
        Inherits System.Object

        ''' <summary>
        ''' Root with three form children instead of two. The XML element takes the property name
        ''' Ambulatni exactly as spelled, so renaming the property changes the element that is
        ''' written and expected on reading.
        ''' </summary>
        Private ambulatniField As SocialniRehabilitaceAmbulatni

        ''' <summary>
        ''' Field-form child; it is omitted when Nothing.
        ''' </summary>
        Private terenniField As SocialniRehabilitaceTerenni

        ''' <summary>
        ''' Residential-form child, which the other root here does not have; it is omitted when
        ''' Nothing.
        ''' </summary>
        Private pobytovaField As SocialniRehabilitacePobytova

        ''' <summary>
        ''' Byte value limited to 0 to 255; gated by the flag below.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcField As Byte

        ''' <summary>
        ''' Presence flag for ZprostredKontaktSpolProstrProc.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        ''' <summary>
        ''' Byte value found only on this root, not on SocAktivSlProSenioryAOZP.
        ''' </summary>
        Private vychVzdelAktCinnostiProcField As Byte

        ''' <summary>
        ''' Presence flag for VychVzdelAktCinnostiProc.
        ''' </summary>
        Private vychVzdelAktCinnostiProcFieldSpecified As Boolean

        ''' <summary>
        ''' Byte value shared in name with the other root; the two are separate fields in separate
        ''' classes.
        ''' </summary>
        Private pomocUplPravZajmuAJProcField As Byte

        ''' <summary>
        ''' Presence flag for PomocUplPravZajmuAJProc.
        ''' </summary>
        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        ''' <summary>
        ''' Fourth Byte value of this root.
        ''' </summary>
        Private nacvikDovedKSocZaclProcField As Byte

        ''' <summary>
        ''' Presence flag for NacvikDovedKSocZaclProc.
        ''' </summary>
        Private nacvikDovedKSocZaclProcFieldSpecified As Boolean

        ''' <summary>
        ''' Attribute value starting at 33. It is always written, and it is replaced only by an
        ''' explicit assignment or by the attribute in the XML being read.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = CType(33, UShort)

        '''<remarks/>
        Public Property Ambulatni() As SocialniRehabilitaceAmbulatni
            Get
                ' Returns Nothing unless an Ambulatni child was assigned or read.
                Return Me.ambulatniField
            End Get
            Set(ByVal value As SocialniRehabilitaceAmbulatni)
                ' Stores the caller's reference.
                Me.ambulatniField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Terenni() As SocialniRehabilitaceTerenni
            Get
                ' Nothing when the field-form element was absent.
                Return Me.terenniField
            End Get
            Set(ByVal value As SocialniRehabilitaceTerenni)
                ' Assigning Nothing removes the element from the output.
                Me.terenniField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Pobytova() As SocialniRehabilitacePobytova
            Get
                ' Nothing when the residential element was absent.
                Return Me.pobytovaField
            End Get
            Set(ByVal value As SocialniRehabilitacePobytova)
                ' Stores the caller's reference.
                Me.pobytovaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                ' Raw Byte, returned whatever the flag says.
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set(ByVal value As Byte)
                ' Set ZprostredKontaktSpolProstrProcSpecified as well, or the value is not
                ' written.
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                ' XmlIgnore'd presence flag.
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property VychVzdelAktCinnostiProc() As Byte
            Get
                ' Raw Byte.
                Return Me.vychVzdelAktCinnostiProcField
            End Get
            Set(ByVal value As Byte)
                ' Any value from 0 to 255 is accepted.
                Me.vychVzdelAktCinnostiProcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property VychVzdelAktCinnostiProcSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.vychVzdelAktCinnostiProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.vychVzdelAktCinnostiProcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                ' Raw Byte.
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set(ByVal value As Byte)
                ' Unvalidated store.
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property NacvikDovedKSocZaclProc() As Byte
            Get
                ' Raw Byte.
                Return Me.nacvikDovedKSocZaclProcField
            End Get
            Set(ByVal value As Byte)
                ' Unvalidated store.
                Me.nacvikDovedKSocZaclProcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NacvikDovedKSocZaclProcSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.nacvikDovedKSocZaclProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.nacvikDovedKSocZaclProcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property kodDruhuSluzby() As UShort
            Get
                ' Written as an XML attribute of the root.
                Return Me.kodDruhuSluzbyField
            End Get
            Set(ByVal value As UShort)
                ' Overwrites the preset 33.
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SocialniRehabilitaceAmbulatni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' Ambulant child of SocialniRehabilitace with only four buckets: 15, 30 and 60 minutes,
        ''' then above 60. Counts from the six-bucket classes therefore cannot be copied across one
        ''' to one.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Starts False, so the count is left out until the flag is set.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        ''' <summary>
        ''' Second bucket.
        ''' </summary>
        Private pocetSetkaniDo30minField As UInteger

        ''' <summary>
        ''' The flag that gates the 30-minute count.
        ''' </summary>
        Private pocetSetkaniDo30minFieldSpecified As Boolean

        ''' <summary>
        ''' Third bucket.
        ''' </summary>
        Private pocetSetkaniDo60minField As UInteger

        ''' <summary>
        ''' The flag that gates the 60-minute count.
        ''' </summary>
        Private pocetSetkaniDo60minFieldSpecified As Boolean

        ''' <summary>
        ''' Open-ended bucket above 60 minutes. Here it plays the role that the above-120 bucket
        ''' plays in the six-bucket classes.
        ''' </summary>
        Private pocetSetkaniNad60minField As UInteger

        ''' <summary>
        ''' The flag that gates the count above 60 minutes.
        ''' </summary>
        Private pocetSetkaniNad60minFieldSpecified As Boolean

        '''<remarks/>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                ' Store only; set the flag too.
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                ' XmlIgnore'd presence flag.
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo60min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniNad60min() As UInteger
            Get
                ' Raw count for the bucket above 60 minutes.
                Return Me.pocetSetkaniNad60minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniNad60minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad60minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniNad60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' When False, PocetSetkaniNad60min is left out of the output.
                Me.pocetSetkaniNad60minFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class SocialniRehabilitaceTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Field-form child of SocialniRehabilitace. It has the same four-bucket layout as
        ''' SocialniRehabilitaceAmbulatni, with the FormaSluzbyTerenniTyp members serialized first.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Starts False, so the count is left out until the flag is set.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        ''' <summary>
        ''' Second bucket.
        ''' </summary>
        Private pocetSetkaniDo30minField As UInteger

        ''' <summary>
        ''' The flag that gates the 30-minute count.
        ''' </summary>
        Private pocetSetkaniDo30minFieldSpecified As Boolean

        ''' <summary>
        ''' Third bucket.
        ''' </summary>
        Private pocetSetkaniDo60minField As UInteger

        ''' <summary>
        ''' The flag that gates the 60-minute count.
        ''' </summary>
        Private pocetSetkaniDo60minFieldSpecified As Boolean

        ''' <summary>
        ''' Open-ended bucket above 60 minutes.
        ''' </summary>
        Private pocetSetkaniNad60minField As UInteger

        ''' <summary>
        ''' The flag that gates the count above 60 minutes.
        ''' </summary>
        Private pocetSetkaniNad60minFieldSpecified As Boolean

        '''<remarks/>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(ByVal value As UInteger)
                ' Store only; the flag is separate.
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                ' XmlIgnore'd presence flag.
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniDo60min() As UInteger
            Get
                ' Raw count.
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Flag setter.
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PocetSetkaniNad60min() As UInteger
            Get
                ' Raw count for the bucket above 60 minutes.
                Return Me.pocetSetkaniNad60minField
            End Get
            Set(ByVal value As UInteger)
                ' Unvalidated store.
                Me.pocetSetkaniNad60minField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad60minSpecified() As Boolean
            Get
                ' Presence flag getter.
                Return Me.pocetSetkaniNad60minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' When False, PocetSetkaniNad60min is left out even if the count is nonzero.
                Me.pocetSetkaniNad60minFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
