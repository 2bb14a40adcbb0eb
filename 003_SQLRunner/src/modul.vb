' The message helpers SQL Runner calls from PELVALIX (001): AplikaceVerze and ChyboveHlaseni stand in 001's modul.vb,
' DotazovaciHlaseni in mod9.4.vb. Those two files can't be taken in as links: they are parts of 001's big modules and
' use its data context, reports and Cloud. So the three members are joined here, as 001 has them (the version without
' 001's cloud/desktop suffix).
Public Module modul

    ReadOnly Property AplikaceVerze As String
        Get
            Return $"Eltator edition {My.Application.Info.Version.Major}.{My.Application.Info.Version.Minor}"
        End Get
    End Property

    Public Sub ChyboveHlaseni(zprava As String)
        MsgBox(zprava, vbCritical, AplikaceVerze)
    End Sub

    Public Function DotazovaciHlaseni(zprava As String) As MsgBoxResult
        Return MsgBox(zprava, MsgBoxStyle.Question + MsgBoxStyle.YesNo, AplikaceVerze)
    End Function

End Module
