Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Runs a job of the program and closes the modal dialogs (messages, questions) it opens on the
''' way; gives back their captions in the order they came.
''' </summary>
Module Dialogy

    Function Zavirej(akce As Action) As List(Of String)
        Dim videne As New List(Of String)
        Dim predtim = Application.OpenForms.Cast(Of Form)().ToList()
        Using hlidac As New Timer With {.Interval = 150}
            AddHandler hlidac.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form)().Except(predtim).Where(Function(x) x.Modal).ToList()
                                            videne.Add(f.Text)
                                            f.Close()
                                        Next
                                    End Sub
            hlidac.Start()
            akce()
            hlidac.Stop()
        End Using
        Return videne
    End Function

    ''' <summary>
    ''' Runs a job and answers each modal question it asks with its Yes button; a message without one
    ''' is closed. Gives back how many it met.
    ''' </summary>
    Function Ano(akce As Action) As Integer
        Dim pocet = 0
        Using hlidac As New Timer With {.Interval = 150}
            AddHandler hlidac.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                            pocet += 1
                                            Dim b = f.Controls.OfType(Of Button).FirstOrDefault(Function(x) x.Text.Contains("Yes") OrElse x.Text.Contains("Ano"))
                                            If b IsNot Nothing Then b.PerformClick() Else f.Close()
                                        Next
                                    End Sub
            hlidac.Start()
            akce()
            hlidac.Stop()
        End Using
        Return pocet
    End Function

    ''' <summary>
    ''' Runs a job with a connection to a server that isn't there: the program makes its data
    ''' context (as after login) and every query of it fails.
    ''' </summary>
    Sub BezServeru(akce As Action)
        PELVALIX.myConnection = New System.Data.SqlClient.SqlConnection("Data Source=127.0.0.1,1;Initial Catalog=PS;User ID=sa;Password=x")
        Try
            akce()
        Finally
            PELVALIX.myConnection = Nothing
        End Try
    End Sub

    ''' <summary>Tisk… of an agenda with the report chosen in its dialog (frmReportDialog2, answered OK); the report window.</summary>
    Function Tiskni(agenda As PELVALIX.frmBeginKlient2, sestava As String) As PELVALIX.frmTisk
        PELVALIX.clsKonfiguraceUser.GetSingleton.zvolenasestava = sestava
        Using hlidac As New Timer With {.Interval = 200}
            AddHandler hlidac.Tick, Sub()
                                        For Each f In Application.OpenForms.OfType(Of PELVALIX.frmReportDialog2).Where(Function(x) x.Visible).ToList()
                                            f.DialogResult = DialogResult.OK
                                        Next
                                    End Sub
            hlidac.Start()
            agenda.cmdTisk.PerformClick()
            hlidac.Stop()
        End Using
        Return Application.OpenForms.OfType(Of PELVALIX.frmTisk).Single()
    End Function

End Module
