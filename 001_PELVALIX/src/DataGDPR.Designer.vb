Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Partial Public Class DataGDPR
    
    Private idField As Integer
    
    Private entitaField As String
    
    Private údajField As List(Of Údaj)
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property  ID() As Integer
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public  Property Entita() As String
        Get
            Return Me.entitaField
        End Get
        Set
            Me.entitaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Údaj", Order:=2)>  _
    Public  Property Údaj() As List(Of Údaj)
        Get
            Return Me.údajField
        End Get
        Set
            Me.údajField = value
        End Set
    End Property
    
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Partial Public Class Údaj
    
    Private názevField As String
    
    Private itemField As Object
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Název() As String
        Get
            Return Me.názevField
        End Get
        Set
            Me.názevField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CeléČíslo", GetType(System.Nullable(Of Integer)), Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute("Datum", GetType(System.Nullable(Of Date)), DataType:="date", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute("Soubor", GetType(Byte()), DataType:="base64Binary", IsNullable:=true, Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute("Text", GetType(String), IsNullable:=true, Order:=1)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
End Class
