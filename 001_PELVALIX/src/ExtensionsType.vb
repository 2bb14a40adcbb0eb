' Carries arbitrary extension XML next to the typed invoice data, without a model for its
' contents.
Imports System.Xml

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class ExtensionsType

	Private anyField() As System.Xml.XmlElement

	''' <summary>
	''' XmlAnyElement collects every child element that is not otherwise mapped into this array on
	''' reading and writes them back unchanged on output, so unknown extensions round-trip.
	''' </summary>
	<System.Xml.Serialization.XmlAnyElementAttribute()> _
	Public Property [Any]() As System.Xml.XmlElement()
		Get
			Return Me.anyField
		End Get
		Set
			Me.anyField = value
		End Set
	End Property
End Class
