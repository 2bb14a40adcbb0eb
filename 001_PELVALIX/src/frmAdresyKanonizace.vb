''' <summary>
''' Checks client addresses and reports the results in a colour-coded console. On a button click it
''' goes through every client whose ADRESA_VALID is Nothing and checks city, street and postcode
''' through the clsAdresyValidace singleton. It sets the flag on valid clients and writes the others
''' to rtbKonzole. The form load must run first, because it sets both fields.
''' </summary>
Public Class frmAdresyKanonizace

    Private DB As DDataContext

    Private adresy As clsAdresyValidace


    Private Sub frmAdresyKanonizace_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DB = GetAnotherContext()
        adresy = clsAdresyValidace.GetSingleton

        Me.MdiParent = frmStart

    End Sub

    Private Sub btnKlient_Click(sender As Object, e As EventArgs) Handles btnKlient.Click


        rtbKonzole.Clear()

        For Each klient In DB.KLIENTs
            If klient.ADRESA_VALID Is Nothing Then
                Invoke(KonzoleTextDelegate, klient.PRAJM, KonzoleTextTyp.NORMAL)
                Dim psc_i As Integer = 0
                ' Spaces are removed before parsing, so "110 00" becomes 11000. An unparseable
                ' postcode leaves psc_i at 0 and is reported as unfilled.
                Integer.TryParse(Replace(klient.PSC, " ", ""), psc_i)

                If String.IsNullOrWhiteSpace(klient.MESTO) Or String.IsNullOrWhiteSpace(klient.ULICE) Or psc_i = 0 Then
                    Invoke(KonzoleTextDelegate, "Nevyplněná adresa", KonzoleTextTyp.SYSTEM)
                Else

                    Select Case adresy.ExistsAdresa(klient.MESTO, klient.ULICE, psc_i)
                        Case ValidaceAdresyEnum.VALID
                            klient.ADRESA_VALID = True
                        ' Non-valid results leave ADRESA_VALID as Nothing, so the next click
                        ' checks these clients again.
                        Case Else
                            Dim msg As String = String.Format("{0} {1} {2} - není validní", klient.ULICE, klient.PSC, klient.MESTO)
                            Invoke(KonzoleTextDelegate, msg, KonzoleTextTyp.CHYBA)
                    End Select
                End If
            End If
        Next

        ' Submits all flag changes together once the loop has finished.
        DB.SubmitChanges()

    End Sub

    Private KonzoleTextDelegate As New CallBackDelegate2(AddressOf KonzoleText)
    Private Sub KonzoleText(msg As Object, typ As Object)
        ' The delegate passes Objects, so the type is converted back to the enum.
        VypisKonzoleText(msg.ToString, CType(CInt(typ), KonzoleTextTyp))
    End Sub


    Private Sub VypisKonzoleText(text As String, typ As KonzoleTextTyp)

        Dim barva As Color

        Select Case typ
            Case KonzoleTextTyp.NORMAL
                barva = Color.Black
            Case KonzoleTextTyp.SYSTEM
                barva = Color.Blue
            Case KonzoleTextTyp.CHYBA
                barva = Color.Red
        End Select


        With rtbKonzole
            ' Puts the caret at the end with an empty selection, so only the appended text gets
            ' the colour.
            .SelectionStart = .TextLength
            .SelectionLength = 0
            .SelectionColor = barva
            .AppendText(text + vbNewLine)
            .ScrollToCaret()
            .SelectionColor = .ForeColor
        End With
    End Sub


End Class
