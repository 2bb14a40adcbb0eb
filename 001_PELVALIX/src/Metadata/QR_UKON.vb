' Declares an empty class, so it sets no validation rule for any property.
Namespace Metadata
Public Class QR_UKON


End Class
End Namespace
