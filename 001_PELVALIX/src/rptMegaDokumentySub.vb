''' <summary>
''' The client's documents in the overall client report (SpPrintMegaSestavaKlientDokumenty: date,
''' file, description, size).
''' </summary>
Public Class rptMegaDokumentySub

End Class
