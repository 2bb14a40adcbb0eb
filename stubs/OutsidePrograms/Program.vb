' Stand-in for the outside programs that 001 starts from its own folder and that are not in the repo: the barcode
' reader's loader peepatch.exe (Čárové kódy › Načíst informace ze čtečky…) and the remote-support tools podpora2024.exe
' and podporaVNC2020.exe (Nápověda › Vzdálená pomoc). The build puts this one program beside
' pelvalix.exe under each of their names (OutsidePrograms.vbproj); started, it tells by its own file name which program
' it stands in for, says that it does none of that program's work, and ends when its message is closed.
Imports System.Windows.Forms

Module Program

    ' What each real program does, by its file name.
    Private ReadOnly Programy As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"peepatch", "načítá záznamy ze čtečky čárových kódů do databáze"},
        {"podpora2024", "připojuje vzdálenou pomoc k tomuto počítači"},
        {"podporaVNC2020", "připojuje vzdálenou pomoc k tomuto počítači přes VNC"}
    }

    Sub Main()
        Dim jmeno = IO.Path.GetFileNameWithoutExtension(Application.ExecutablePath)
        Dim prace As String = Nothing
        Programy.TryGetValue(jmeno, prace)
        MessageBox.Show(String.Format("Toto je zástupný program za {0}.exe (stubs/OutsidePrograms), ne skutečný program.{1}", jmeno,
                                      If(prace Is Nothing, "", String.Format(" Skutečný {0}.exe {1}; tento z toho nedělá nic.", jmeno, prace))),
                        String.Format("{0}.exe – zástupný program", jmeno), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Module
