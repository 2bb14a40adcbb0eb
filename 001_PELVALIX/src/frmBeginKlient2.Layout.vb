' Captures the grid's layout and find-panel filter into the form's shared fields
' myKonfiguraceGridu and myFiltr, then writes them to the database together with the current
' Agenda. It also adjusts the right-hand buttons for the KSS, lock and document agendas.
Imports System.Text.Json
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports INIFileParser
Imports System.IO

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    Private WithEvents btnKssKopie As DevExpress.XtraEditors.SimpleButton

#Region "Uložení a obnovení layoutu"
    Private Sub SaveLayout()
        Dim s As New System.IO.MemoryStream
        grdTabulkaView.SaveLayoutToStream(s, OptionsLayoutBase.FullLayout)
        ' ToArray copies the stream's contents, so the stream can be closed right after.
        myKonfiguraceGridu = s.ToArray
        s.Close()

        ' Filter text is kept only while the find panel is shown; otherwise an empty filter is
        ' stored.
        If grdTabulkaView.IsFindPanelVisible Then
            myFiltr = grdTabulkaView.FindFilterText
        Else
            myFiltr = ""
        End If
    End Sub

    Private Sub UlozLayoutDB()
        ' Must run first, because SaveDBConfigGridy writes the two fields that SaveLayout fills.
        SaveLayout()

        ' Zápis layoutu do databáze

        ' Uložit paměťovou proměnnou do databáze.
        SaveDBConfigGridy(myContext, Me.Agenda, myKonfiguraceGridu, myFiltr)
    End Sub
#End Region

    Private Sub LoadGUIAndVariables()
        Select Case Me.Agenda
            Case TypAgendy.KSS
                Me.btnKssKopie = New DevExpress.XtraEditors.SimpleButton
                '
                'btnKssKopie
                '
                Me.btnKssKopie.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
                Me.btnKssKopie.Appearance.Options.UseTextOptions = True
                Me.btnKssKopie.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                Me.btnKssKopie.Image = Global.PELVALIX.My.Resources.Resources.organizatortras16x16
                ' Aligns with cmdNovy and sits one button step below cmdNapoveda, using the
                ' spacing between cmdNovy and cmdOtevrit; e.g. with tops 10, 40 and 100 the new
                ' top is 130.
                Me.btnKssKopie.Location = New System.Drawing.Point(cmdNovy.Left, cmdNapoveda.Top + (cmdOtevrit.Top - cmdNovy.Top))
                Me.btnKssKopie.Name = "btnKssKopie"
                Me.btnKssKopie.Size = cmdNovy.Size
                Me.btnKssKopie.TabIndex = 7
                Me.btnKssKopie.Text = "Kopírovat..."
                Me.panRight.Controls.Add(btnKssKopie)

            Case TypAgendy.ZamkyKlienti
                Me.cmdNovy.Text = "Zamknout..."
                Me.cmdNovy.Image = Global.PELVALIX.My.Resources.Resources.lock_red16x16

                ' The lock agenda only locks and unlocks, so opening is disabled.
                Me.cmdOtevrit.Enabled = False
                Me.cmdOdstranit.Text = "Odemknout"
                Me.cmdOdstranit.Image = Global.PELVALIX.My.Resources.Resources.lock_green16x16

            Case TypAgendy.Dokumenty
                ' Follows the user's right to the Pracovnici agenda.
                Me.DokProPracovnikaTool.Enabled = JePravo(PravaEnum.Pracovnici, "")
        End Select
    End Sub
End Class
