''' <summary>
''' Tasks of one individual plan in rptIPP (spPS9TiskRevizeSub: task, frequency, description, way of
''' support, aids and risks); rptIPP sets its SQL for each plan.
''' </summary>
Public Class rptIppSub

End Class
