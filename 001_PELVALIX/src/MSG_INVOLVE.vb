' Gives MSG_INVOLVE a readable ToString that names the linked event and looks up the involved
' person's PRAJM. ENTITA chooses whether ENTITA_ID is searched in KLIENTs or PRACOVNIKs, and each
' lookup gets a context from mod9.GetContext(False) and queries it.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel.DataAnnotations

Partial Public Class MSG_INVOLVE

    Public Overrides Function ToString() As String
        Try
            Dim zprava = "Přiřazení k události - Událost={0}, Entita={1}, Jméno={2}"
            ' When MSG_UDALOST is set, its PREDMET labels the event. Otherwise the raw UDALOST
            ' value is shown.
            Select Case Me.MSG_UDALOST IsNot Nothing
                Case True
                    Select Case Me.ENTITA
                        Case "KLIENT"
                            Dim context = mod9.GetContext(False)
                            ' FirstOrDefault gives Nothing when no row matches, and String.Format
                            ' then leaves the name slot empty instead of failing.
                            Dim jmeno = (From k In context.KLIENTs Where k.ID = Me.ENTITA_ID Select k.PRAJM).FirstOrDefault
                            Return String.Format(zprava, Me.MSG_UDALOST.PREDMET, ENTITA, jmeno)
                        Case "PRACOVNIK"
                            Dim context = mod9.GetContext(False)
                            Dim jmeno = (From k In context.PRACOVNIKs Where k.ID = Me.ENTITA_ID Select k.PRAJM).FirstOrDefault
                            Return String.Format(zprava, Me.MSG_UDALOST.PREDMET, ENTITA, jmeno)
                        ' Any other ENTITA value, including Nothing, falls back to the type name.
                        Case Else
                            Return Me.GetType.Name
                    End Select
                Case Else
                    Select Case Me.ENTITA
                        Case "KLIENT"
                            Dim context = mod9.GetContext(False)
                            Dim jmeno = (From k In context.KLIENTs Where k.ID = Me.ENTITA_ID Select k.PRAJM).FirstOrDefault
                            Return String.Format(zprava, Me.UDALOST, ENTITA, jmeno)
                        Case "PRACOVNIK"
                            Dim context = mod9.GetContext(False)
                            Dim jmeno = (From k In context.PRACOVNIKs Where k.ID = Me.ENTITA_ID Select k.PRAJM).FirstOrDefault
                            Return String.Format(zprava, Me.UDALOST, ENTITA, jmeno)
                        Case Else
                            Return Me.GetType.Name
                    End Select

            End Select

        Catch ex As Exception
            ' An exception, such as a failed query, also yields just the type name.
            Return Me.GetType.Name
        End Try

    End Function

End Class
