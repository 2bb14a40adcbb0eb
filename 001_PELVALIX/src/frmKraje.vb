' Lets the user choose which regions are allowed by showing every row from SpKrajePusobnost as a
' checked item, pre-ticked from its ALLOWED flag. On OK, the ticked and unticked region IDs go to
' setOpravneniKraje on the first ZENTETRO row. The region IDs it returns are then passed to
' Reklama, which sends one NahrajReklamuKraj call per region. The constructor must set myContext
' and myZENTETRO before OpravneniKraje fills the list.
Imports System.Linq
Imports System.IO

Public Class frmKraje
    Private myContext As DDataContext
    Private myZENTETRO As ZENTETRO

    Sub New()
        ' Tento volání je vyžadováno návrhářem.
        InitializeComponent()

        ' Přidejte libovolné inicializační kódy po volání InitializeComponent().
        myContext = GetContext(True)
        ' First throws when the ZENTETRO table is empty, so this dialog needs at least one row there.
        myZENTETRO = myContext.OKPs.First
        OpravneniKraje()

    End Sub

    Private Sub OpravneniKraje()
        Dim krajes As List(Of SpKrajePusobnostResult)

        krajes = myContext.SpKrajePusobnost.ToList

        For Each k In krajes
            chlKraje.Items.Add(k, k.ALLOWED)
        Next
    End Sub

    Private Sub NastavKraje()
        Dim povolene As New List(Of Integer)
        Dim zakazane As New List(Of Integer)
        For Each i In chlKraje.Items
            Dim kraj = DirectCast(i, DevExpress.XtraEditors.Controls.CheckedListBoxItem)
            If kraj.CheckState = CheckState.Checked Then
                ' KRAJ is read through .Value, so a row whose KRAJ is Nothing throws here.
                povolene.Add(DirectCast(kraj.Value, SpKrajePusobnostResult).KRAJ.Value)
            Else
                zakazane.Add(DirectCast(kraj.Value, SpKrajePusobnostResult).KRAJ.Value)
            End If
        Next

        Dim kraje = myZENTETRO.setOpravneniKraje(povolene.ToArray, zakazane.ToArray)
        ' Any exception from Reklama is discarded, so the OK click still goes on to the PUSOBNOSTs
        ' check.
        Try
            Reklama(kraje)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        NastavKraje()
        If (myZENTETRO IsNot Nothing AndAlso myZENTETRO.PUSOBNOSTs.Count = 0) Then
            InformacniHlaseni("Informace o kraji je důležitá. Vyplňte ji prosím co nejdříve v Nastavení / Ok poskytovatel.")

        End If
    End Sub

    Private Sub Reklama(kraje As Integer())
        Dim service As String
        service = GetFileContents(Path.Combine(Application.StartupPath, "service"))
        ' An empty or blank service file yields "unknown" as the prefix.
        If (service = "") Then service = "unknown"
        If Not myZENTETRO Is Nothing Then
            service = service & String.Format("-{0}", myZENTETRO.IDENTIFIKATORSLUZBY)
        End If

        ' The tag is cut to 30 characters; for example, "unknown-" followed by a 25-character
        ' identifier is 33 characters and is cut to 30.
        service = Microsoft.VisualBasic.Left(service, 30) 'bacha aby tam nebylo přes limit

        ' Picks the city shared by the most KLIENT rows; with an empty table, SingleOrDefault
        ' gives Nothing.
        Dim radius = myContext.ExecuteQuery(Of String)("select top 1 MESTO from KLIENT group by MESTO order by COUNT (*) desc").SingleOrDefault
        If radius Is Nothing Then radius = ""
        Dim pocet_klientu = myContext.VwIntervalAktivnis.Select(Function(sml) sml).Count
        Dim kraje_dic = myContext.KRAJEs.Select(Function(kr) New With {.ID = kr.ID, kr.NAZEV}).ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)


        For Each kraj As Integer In kraje
            ' Throws KeyNotFoundException if a returned ID has no KRAJE row.
            NahrajReklamuKraj(service, pocet_klientu, radius, kraje_dic(kraj))
        Next
    End Sub


    Private Sub lnkProc_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkProc.LinkClicked
        Napoveda("proc_kraje")
    End Sub
End Class
