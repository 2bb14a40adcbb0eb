Namespace okpmodel
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
 Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
Public Class KontaktniCentra
    
    Private ambulantniField As KontaktniCentraAmbulantni
    
    Private terenniField As KontaktniCentraTerenni
    
    Private pomocUplPravZajmuAJProcField As Byte
    
    Private pomocUplPravZajmuAJProcFieldSpecified As Boolean
    
    Private socialneTerapeutCinnostProcField As Byte
    
    Private socialneTerapeutCinnostProcFieldSpecified As Boolean
    
    Private poskytPomOsHygienaProcField As Byte
    
    Private poskytPomOsHygienaProcFieldSpecified As Boolean
    
    Private kodDruhuSluzbyField As UShort = 22
    
    Public Property Ambulantni() As KontaktniCentraAmbulantni
        Get
            Return Me.ambulantniField
        End Get
        Set
            Me.ambulantniField = value
        End Set
    End Property
    
    Public Property Terenni() As KontaktniCentraTerenni
        Get
            Return Me.terenniField
        End Get
        Set
            Me.terenniField = value
        End Set
    End Property
    
    Public Property PomocUplPravZajmuAJProc() As Byte
        Get
            Return Me.pomocUplPravZajmuAJProcField
        End Get
        Set
            Me.pomocUplPravZajmuAJProcField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
        Get
            Return Me.pomocUplPravZajmuAJProcFieldSpecified
        End Get
        Set
            Me.pomocUplPravZajmuAJProcFieldSpecified = value
        End Set
    End Property
    
    Public Property SocialneTerapeutCinnostProc() As Byte
        Get
            Return Me.socialneTerapeutCinnostProcField
        End Get
        Set
            Me.socialneTerapeutCinnostProcField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SocialneTerapeutCinnostProcSpecified() As Boolean
        Get
            Return Me.socialneTerapeutCinnostProcFieldSpecified
        End Get
        Set
            Me.socialneTerapeutCinnostProcFieldSpecified = value
        End Set
    End Property
    
    Public Property PoskytPomOsHygienaProc() As Byte
        Get
            Return Me.poskytPomOsHygienaProcField
        End Get
        Set
            Me.poskytPomOsHygienaProcField = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PoskytPomOsHygienaProcSpecified() As Boolean
        Get
            Return Me.poskytPomOsHygienaProcFieldSpecified
        End Get
        Set
            Me.poskytPomOsHygienaProcFieldSpecified = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property kodDruhuSluzby() As UShort
        Get
            Return Me.kodDruhuSluzbyField
        End Get
        Set
            Me.kodDruhuSluzbyField = value
        End Set
    End Property
End Class
End Namespace
