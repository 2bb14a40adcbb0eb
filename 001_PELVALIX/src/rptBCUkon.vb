Partial Public Class rptBCUkon 
	Public Sub New()
		MyBase.New()
		' This call is required by the Windows Form Designer.
		InitializeComponent()
		' Set once the layout is built, so every instance starts with it False.
		muzuBarvitRadkyZprincipu = False
	End Sub

End Class
