Namespace okpmodel
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),  _
 System.Xml.Serialization.XmlRootAttribute("Pohlavi", [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=false)>  _
Public Enum PohlaviTyp
    
    '''<remarks/>
    M
    
    '''<remarks/>
    F
End Enum
End Namespace
