Namespace okpmodel
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>  _
Public Class KrizovaPomocAmbulantni
    Inherits FormaSluzbyAmbulantniTyp
    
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
    
    Public Property PocetSetkaniNad60min() As UInteger
        Get
            Return Me.pocetSetkaniNad60minField
        End Get
        Set
            Me.pocetSetkaniNad60minField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PocetSetkaniNad60minSpecified() As Boolean
        Get
            Return Me.pocetSetkaniNad60minFieldSpecified
        End Get
        Set
            Me.pocetSetkaniNad60minFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
