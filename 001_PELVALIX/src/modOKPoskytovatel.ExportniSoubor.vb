' Exports one year's data for MPSV to a file and validates it. DoIT first reads the configuration
' through ZentetroKonfigurace and stops with an error message unless that yields a row with a
' nonzero service identifier. It then picks a year-specific Fill routine, passes the returned file
' to CheckValid, and shows the file's path to the user. A StatistikaMPSVException raised while
' filling is shown as an error message and ends the export.
Partial Module modOKPoskytovatel

#Region "Vytvoření exportního souboru"

    Public Sub CheckValid(myFileInfo As System.IO.FileInfo)
        If myFileInfo Is Nothing Then Exit Sub
        Dim myvalidace As New clsValidaceXML(myFileInfo.FullName)
        myvalidace.ValidaceZENTETRO()

    End Sub

    Public Sub DoIT(ByVal Rok As Integer)
        Dim MyKonfigurace = ZentetroKonfigurace(mod9.GetContext(False))
        If MyKonfigurace Is Nothing Then
            modul.ChyboveHlaseni("Je třeba nejprve nastavit identifikátor služby a druh sociální služby pomocí menu Nastavení / Ok Poskytovatel.")
            Exit Sub
        End If
        ' An empty identifier or 0 is treated as not set.
        If If(MyKonfigurace.IDENTIFIKATORSLUZBY, 0) = 0 Then
            modul.ChyboveHlaseni("Je třeba nejprve nastavit identifikátor služby a druh sociální služby pomocí menu Nastavení / Ok Poskytovatel.")
            Exit Sub
        End If

        Dim myfile As System.IO.FileInfo = Nothing
        Try
            ' A year below 2010 matches no case, so myfile stays Nothing and the export ends with
            ' no message after CheckValid.
            Select Case Rok
                Case 2010
                    myfile = Fill(MyKonfigurace)
                Case 2011
                    myfile = Fill2011(MyKonfigurace)
                Case 2012
                    myfile = Fill2012(MyKonfigurace)
                Case 2013
                    myfile = Fill2013(MyKonfigurace)
                Case 2014
                    myfile = Fill2014(MyKonfigurace)
                Case 2015
                    myfile = Fill2015(MyKonfigurace)
                Case 2016
                    myfile = Fill2016(MyKonfigurace)
                Case 2017
                    myfile = Fill2017(MyKonfigurace)
                Case 2018
                    myfile = Fill2018(MyKonfigurace)
                Case 2019
                    myfile = Fill2019(MyKonfigurace)
                Case 2020
                    myfile = Fill2020(MyKonfigurace)
                ' Every year from 2021 on shares one routine that receives the year itself, e.g.
                ' 2023 goes to Fill20XX(2023, MyKonfigurace).
                Case Is >= 2021
                    myfile = Fill20XX(Rok, MyKonfigurace)
            End Select
        Catch ex2 As StatistikaMPSVException
            modul.ChyboveHlaseni(ex2.Message)
            Exit Sub
        End Try
        ' CheckValid returns at once for Nothing, so it can run before the null check below.
        CheckValid(myfile)
        If myfile Is Nothing Then Exit Sub
        modul.InformacniHlaseni($"Soubor s daty pro MPSV byl exportován na disk jako {myfile.FullName}")
    End Sub

    Public Function ZentetroKonfigurace(ByVal myContext As DDataContext) As ZENTETRO
        Dim myKonfigurace As ZENTETRO = Nothing
        ' Only a single ZENTETRO row counts as configuration. No rows or several rows both return
        ' Nothing, which DoIT reports as not yet set up.
        If myContext.OKPs.Count = 1 Then
            myKonfigurace = myContext.OKPs.First()
        ElseIf myContext.OKPs.Count = 0 Then
            myKonfigurace = Nothing
        End If
        Return myKonfigurace
    End Function

#End Region


End Module
