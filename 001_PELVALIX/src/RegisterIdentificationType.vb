' Holds register details as an ordered list of choice items: preformatted text, a register date, a
' file reference or a kept-at string. Items and ItemsElementName are parallel arrays, and the
' serializer reads the ItemsElementName entry at the same index to choose each element's name,
' which it needs because three of the choices share the String type.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class RegisterIdentificationType

	Private itemsField() As Object

	Private itemsElementNameField() As ItemsChoiceType

	<System.Xml.Serialization.XmlElementAttribute("Preformatted", GetType(String)), _
	 System.Xml.Serialization.XmlElementAttribute("RegisterDate", GetType(Date), DataType:="date"), _
	 System.Xml.Serialization.XmlElementAttribute("RegisterFileRef", GetType(String)), _
	 System.Xml.Serialization.XmlElementAttribute("RegisterKeptAt", GetType(String)), _
	 System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName")> _
	Public Property Items() As Object()
		Get
			Return Me.itemsField
		End Get
		Set
			Me.itemsField = value
		End Set
	End Property

	''' <summary>
	''' This array must be the same length as Items. XmlIgnore keeps it out of the output, and
	''' deserializing fills it one entry per item read.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("ItemsElementName")> _
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property ItemsElementName() As ItemsChoiceType()
		Get
			Return Me.itemsElementNameField
		End Get
		Set
			Me.itemsElementNameField = value
		End Set
	End Property
End Class
