Namespace Metadata

	''' <summary>
	''' Target of the MetadataType attribute on PELVALIX.VZDELAVANI; declares no annotated members.
	''' </summary>
	Public Class VZDELAVANI

	End Class

End Namespace
