' Shows one CTECKAZPRACOVANI record in a form and lets the user view related positions on a map.
' On load the record is bound to the form's controls, and up to two GPS links are filled from
' reader data linked to the record. The links and the route button all share one lazily created
' clsMapa instance.
Imports DevExpress.XtraEditors

Public Class frmCteckaZpracovani

    Private _totoZpracovani As CTECKAZPRACOVANI
    ''' <summary>
    ''' Created on the first map request and reused by both links and the route button.
    ''' </summary>
    Private mapa As clsMapa

    Public Property TotoZpracovani As CTECKAZPRACOVANI
        Get
            Return _totoZpracovani
        End Get
        Set(value As CTECKAZPRACOVANI)
            _totoZpracovani = value
        End Set
    End Property

    Private Sub frmCteckaZpracovani_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        PripojCombo(cmbUkon, VsechnyUkony, "ID", "NAZEV", bsCteckaZpracovani, "UKON")
        ' TotoZpracovani must be set before the form loads, because Load dereferences it without a
        ' check.
        bsCteckaZpracovani.DataSource = TotoZpracovani

        If TotoZpracovani.CTECKADATAODCTECKADATA IsNot Nothing Then
            Dim ct As CTECKADATA = TotoZpracovani.CTECKADATAODCTECKADATA
            If ct.LAT.HasValue And ct.LNG.HasValue Then
                ' A zero in either coordinate counts as no position. For example, LAT 50.1 with
                ' LNG 0 leaves the link unchanged.
                If ct.LAT.Value <> 0 And ct.LNG.Value <> 0 Then
                    Dim poloha As New GPS With {.LAT = ct.LAT.Value, .LNG = ct.LNG.Value}
                    lnkGPS1.Visible = True
                    lnkGPS1.Text = poloha.ToString
                    ' The GPS object is kept in Tag so that the click handler can reuse it without
                    ' parsing the text.
                    lnkGPS1.Tag = poloha
                End If
            End If
        End If
        ' The second link uses the record's own CTECKADATA and follows the same rules as the
        ' first.
        If TotoZpracovani.CTECKADATA IsNot Nothing Then
            Dim ct As CTECKADATA = TotoZpracovani.CTECKADATA
            If ct.LAT.HasValue And ct.LNG.HasValue Then
                If ct.LAT.Value <> 0 And ct.LNG.Value <> 0 Then
                    Dim poloha As New GPS With {.LAT = ct.LAT.Value, .LNG = ct.LNG.Value}
                    lnkGPS2.Visible = True
                    lnkGPS2.Text = poloha.ToString
                    lnkGPS2.Tag = poloha
                End If
            End If
        End If

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub lnkGPS1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkGPS1.LinkClicked
        ' If Tag holds no GPS, for instance because no position was found on load, the click does
        ' nothing.
        If lnkGPS1.Tag IsNot Nothing AndAlso TypeOf lnkGPS1.Tag Is GPS Then
            Dim poloha As GPS = CType(lnkGPS1.Tag, GPS)
            If mapa Is Nothing Then
                mapa = New clsMapa()
            End If
            mapa.ZobrazAdresu(poloha)
        End If
    End Sub

    Private Sub lnkGPS2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkGPS2.LinkClicked
        If lnkGPS2.Tag IsNot Nothing AndAlso TypeOf lnkGPS2.Tag Is GPS Then
            Dim poloha As GPS = CType(lnkGPS2.Tag, GPS)
            If mapa Is Nothing Then
                mapa = New clsMapa()
            End If
            mapa.ZobrazAdresu(poloha)
        End If
    End Sub

    Private Sub btnCesta_Click(sender As Object, e As EventArgs) Handles btnCesta.Click

        If Not TotoZpracovani.PRACOVNIK.HasValue Then
            InformacniHlaseni("Péče nebyla přiřazena pracovníkovi, a proto nemohu zobrazit cestu pracovníka.")
        Else
            ' Fetches the report rows for the record's start date and worker through a separate
            ' context.
            Dim vykaz As List(Of SpQrVykazResult) = GetAnotherContext().SpQrVykaz(TotoZpracovani.DATUMOD, TotoZpracovani.PRACOVNIK).ToList
            If vykaz.Count = 0 Then
                InformacniHlaseni("Cesta pracovníka musí mít alespoň 2 body.")
            Else
                Dim trasa As New List(Of GPS)
                ' The counter always equals trasa.Count, so pocet - 1 indexes the last point kept.
                Dim pocet As Integer = 0
                For Each z As SpQrVykazResult In vykaz
                    If z.POZICE IsNot Nothing Then
                        If trasa.Count > 0 Then
                            ' Each position is compared only with the previous point kept, so a
                            ' return to an earlier place is added again.
                            If Not trasa.Item(pocet - 1).Equals50Metru(z.POZICE) Then
                                trasa.Add(z.POZICE)
                                pocet += 1
                            End If
                        Else
                            trasa.Add(z.POZICE)
                            pocet += 1
                        End If
                    End If
                Next

                If mapa Is Nothing Then
                    mapa = New clsMapa()
                End If

                mapa.ZobrazTrasu(trasa, True)
            End If
        End If


    End Sub

End Class
