' Exposes this form's buttons, integer text box and label as public WithEvents fields, so Handles
' clauses in other parts of the class can bind their events.
Partial Class frmKlient
    Inherits frmBasicEdit
    Implements IEditForm

    Public WithEvents btnPridelit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents txtOSCIS As IntegerTextBox
    Public WithEvents Label14 As Label
    Public WithEvents btnKopirovatPlan As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnZaznamKopie As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnZamekTisk As DevExpress.XtraEditors.SimpleButton
End Class
