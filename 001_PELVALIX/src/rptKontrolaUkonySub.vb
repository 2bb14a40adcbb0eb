''' <summary>
''' Tasks done for the client on the visit day in rptKontrolaUkony (nazev, pocet, jednotka);
''' rptKontrolaUkony sets its SQL for each visit.
''' </summary>
Public Class rptKontrolaUkonySub

End Class
