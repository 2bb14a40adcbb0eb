Namespace okpmodel
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
Public Class KontaktniCentraTerenni
    Inherits FormaSluzbyTerenniTyp
    
    Private pocetSetkaniDo15minField As UInteger
    
    Private pocetSetkaniDo15minFieldSpecified As Boolean
    
    Private pocetSetkaniDo30minField As UInteger
    
    Private pocetSetkaniDo30minFieldSpecified As Boolean
    
    Private pocetSetkaniDo60minField As UInteger
    
    Private pocetSetkaniDo60minFieldSpecified As Boolean
    
    Private pocetSetkaniDo90minField As UInteger
    
    Private pocetSetkaniDo90minFieldSpecified As Boolean
    
    Private pocetSetkaniDo120minField As UInteger
    
    Private pocetSetkaniDo120minFieldSpecified As Boolean
    
    Private pocetSetkaniDo150minField As UInteger
    
    Private pocetSetkaniDo150minFieldSpecified As Boolean
    
    Private pocetSetkaniDo180minField As UInteger
    
    Private pocetSetkaniDo180minFieldSpecified As Boolean
    
    Private pocetSetkaniNad180minField As UInteger
    
    Private pocetSetkaniNad180minFieldSpecified As Boolean
    
    Public Property PocetSetkaniDo15min() As UInteger
        Get
            Return Me.pocetSetkaniDo15minField
        End Get
        Set
            Me.pocetSetkaniDo15minField = value
        End Set
    End Property
    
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
    
    Public Property PocetSetkaniDo150min() As UInteger
        Get
            Return Me.pocetSetkaniDo150minField
        End Get
        Set
            Me.pocetSetkaniDo150minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniDo150minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo150minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo150minFieldSpecified = value
        End Set
    End Property
    
    Public Property PocetSetkaniDo180min() As UInteger
        Get
            Return Me.pocetSetkaniDo180minField
        End Get
        Set
            Me.pocetSetkaniDo180minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniDo180minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniDo180minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniDo180minFieldSpecified = value
        End Set
    End Property
    
    Public Property PocetSetkaniNad180min() As UInteger
        Get
            Return Me.pocetSetkaniNad180minField
        End Get
        Set
            Me.pocetSetkaniNad180minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniNad180minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniNad180minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniNad180minFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
