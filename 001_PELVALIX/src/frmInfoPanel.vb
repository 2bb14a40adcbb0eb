''' <summary>
''' Chooses which info panels the agenda window shows. It lists every panel of the agenda, checked
''' when switched on in the user configuration, and on OK saves the choice. Panels of other agendas
''' keep their setting.
''' </summary>
Public Class frmInfoPanel

    Private ReadOnly agenda As TypAgendy
    Private ReadOnly ipm As New clsInfoPanelMapping

    Public Sub New(agenda As TypAgendy)
        InitializeComponent()
        Me.agenda = agenda

        Dim zapnute As List(Of clsInfoPanel) = ipm.LoadConfigInfoPanels()
        For Each panel In ipm.GetAllInfoPanels().Where(Function(p) p.GetAgenda = agenda)
            Me.cklPanely.Items.Add(panel, zapnute.Contains(panel))
        Next
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Dim panely As List(Of clsInfoPanel) = ipm.LoadConfigInfoPanels().Where(Function(p) p.GetAgenda <> agenda).ToList
        panely.AddRange(Me.cklPanely.CheckedItems.Cast(Of clsInfoPanel))
        ipm.SaveConfigInfoPanels(panely)
    End Sub

End Class
