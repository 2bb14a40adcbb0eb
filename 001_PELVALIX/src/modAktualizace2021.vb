Imports IniParser
Imports IniParser.Model
Imports System.IO
Imports System.Security
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Writes autoupdate.ini into the application folder with the user name and stored password taken
''' from the single AKTUALIZACE row. If that table is empty, a "user|password" string is parsed, one
''' row is inserted with the password encrypted, and the INI step is run again. All failures are
''' silently ignored.
''' </summary>
Module modAktualizace2021

    Public Sub GenerujAutoupdateIni(ByVal CoRikaWeb As String)
        Try
            ' An existing INI file is left untouched outside the IDE; inside the IDE it is
            ' rewritten on every call.
            If File.Exists(My.Application.Info.DirectoryPath & "\autoupdate.ini") And Not IsIDE() Then Exit Sub
            Dim a = GetContext(False).AKTUALIZACEs.ToList()
            ' With more than one row it is unclear which credentials to use, so nothing is
            ' written.
            If a.Count > 1 Then Exit Sub

            If a.Count = 0 Then
                zavolejMagii(CoRikaWeb)
                Exit Sub
            End If

            Dim AKTUALIZACE = a.First
            Dim parser As New FileIniDataParser()
            Dim data As New IniData

            data.Sections.AddSection("General")
            data.Sections("General").AddKey("UZIVATEL", AKTUALIZACE.UZIVATEL)
            data.Sections("General").AddKey("HESLO", AKTUALIZACE.HESLO)
            ' HESLO is written exactly as stored, which is the Base64 text produced by
            ' SifrujHeslo.
            parser.WriteFile(My.Application.Info.DirectoryPath & "\autoupdate.ini", data)
        Catch ex As Exception
        End Try
    End Sub

    Public Sub zavolejMagii(ByVal CoRikaWeb As String)
        Try
            ' Accepts only strings of 6 to 99 characters with exactly one "|", for example
            ' "abc|xyz", which splits into user "abc" and password "xyz".
            If CoRikaWeb.Length > 5 And CoRikaWeb.Length < 100 And CoRikaWeb.Contains("|") Then
                Dim t = Split(CoRikaWeb, "|")
                If t.Length = 2 Then
                    Dim DB = GetContext(False)
                    ' Inserting only into an empty table means the recursive call below finds
                    ' exactly one row and writes the INI instead of looping.
                    If DB.AKTUALIZACEs.ToList.Count > 0 Then Exit Sub
                    Dim AKT As New AKTUALIZACE
                    AKT.UZIVATEL = t(0)
                    AKT.HESLO = SifrujHeslo(t(1), "My.Settings.Password")
                    DB.AKTUALIZACEs.InsertOnSubmit(AKT)
                    DB.SubmitChanges()
                    GenerujAutoupdateIni(CoRikaWeb)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Function SifrujHeslo(strText As String, strEncrKey As String) As String
        Dim IV As Byte() = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        Try
            ' DES needs an 8-byte key, so only the first 8 characters of the key string are used;
            ' the fixed IV makes equal inputs encrypt to equal output.
            Dim byKey() As Byte = System.Text.Encoding.UTF8.GetBytes(Left(strEncrKey, 8))
            Dim inputByteArray() As Byte = Encoding.UTF8.GetBytes(strText)
            Using des As New DESCryptoServiceProvider()
                Using enc As ICryptoTransform = des.CreateEncryptor(byKey, IV)
                    Dim ms As New MemoryStream()
                    Using cs As New CryptoStream(ms, enc, CryptoStreamMode.Write)
                        cs.Write(inputByteArray, 0, inputByteArray.Length)
                        cs.FlushFinalBlock()
                        ' The default PKCS7 padding rounds up to whole 8-byte blocks, so a 5-byte
                        ' password gives 8 bytes, which is 12 Base64 characters.
                        Return Convert.ToBase64String(ms.ToArray())
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function
End Module
