' Declares an empty class, so it sets no validation rule for any property.
Namespace Metadata

Public Class MSG_UDALOST


End Class

End Namespace
