''' <summary>
''' Asks for the key that deanonymisation needs; the caller compares txtKlic with its key after OK.
''' </summary>
Public Class frmGDPRDialog

End Class
