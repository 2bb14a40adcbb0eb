Imports DevExpress.Utils

Public Class frmDialogOdpracKopie
	''' <summary>
	''' The bound editors write into this instance, and GetKopie returns it to the caller.
	''' </summary>
	Private _kopie As New OdpracKopie

	Public ReadOnly Property GetKopie As OdpracKopie
		Get
			Return _kopie
		End Get
	End Property

	Public Sub New()

		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		bsData.DataSource = _kopie
	End Sub
End Class

Public Class OdpracKopie
	Public Property DNES_DATUM As Boolean = True
	''' <summary>
	''' The date editor is enabled only while this is True.
	''' </summary>
	Public Property JINE_DATUM As Boolean = False
	Public Property DATUM As DateTime = Now
End Class
