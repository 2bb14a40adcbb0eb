''' <summary>
''' Multi-select dialog: the caller fills Seznam with id/text pairs before showing it, Shown binds
''' them to a checked list, the two links check or clear every item, and OK gathers the checked
''' pairs into Vybrane and closes with DialogResult.OK, after which the caller reads Vybrane or its
''' comma-joined ids or texts.
''' </summary>
Public Class frmVyberZVicePolozek

    Private _Seznam As Dictionary(Of Integer, String)
    Private _Vybrane As Dictionary(Of Integer, String)
    Public Property Seznam() As Dictionary(Of Integer, String)
        Get
            Return _Seznam
        End Get
        Set(ByVal value As Dictionary(Of Integer, String))
            _Seznam = value
        End Set
    End Property
    Public Property Vybrane() As Dictionary(Of Integer, String)
        Get
            Return _Vybrane
        End Get
        Set(ByVal value As Dictionary(Of Integer, String))
            _Vybrane = value
        End Set
    End Property

    Private Sub frmVyberZVicePolozek_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Seznam must be set before the form is shown; ToList yields KeyValuePair items, which is
        ' why Key and Value work as member names.
        Me.chkbList.DataSource = Seznam.ToList()
        Me.chkbList.ValueMember = "Key"
        Me.chkbList.DisplayMember = "Value"
    End Sub

    Private Sub lnkVse_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkVse.LinkClicked
        For i = 0 To chkbList.Items.Count - 1
            chkbList.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub lnkNic_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNic.LinkClicked
        For i = 0 To chkbList.Items.Count - 1
            chkbList.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Vybrane is rebuilt on each OK; closing any other way leaves its previous value, which is
        ' Nothing if it was never set.
        Vybrane = New Dictionary(Of Integer, String)
        For Each Radek In chkbList.CheckedItems
            ' Radek is typed as Object, so key and value are resolved late-bound at run time
            ' against the KeyValuePair.
            Vybrane.Add(Radek.key, Radek.value)
        Next
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public ReadOnly Property VybraneAsSeznamID() As String
        Get
            ' A missing or empty selection gives an empty string rather than an error.
            If Vybrane Is Nothing Then Return ""
            If Vybrane.Count = 0 Then Return ""
            ' Keys 3 and 7 give "3,7".
            Dim ret() As String = Array.ConvertAll(Vybrane.Keys.ToArray, Function(str As Integer) str.ToString())
            Return String.Join(",", ret)
        End Get
    End Property

    Public ReadOnly Property VybraneAsSeznamNazvu() As String
        Get
            If Vybrane Is Nothing Then Return ""
            If Vybrane.Count = 0 Then Return ""
            ' Texts are joined unchanged, so "A" and "B" give "A,B".
            Dim ret() As String = Array.ConvertAll(Vybrane.Values.ToArray, Function(str As String) str.ToString())
            Return String.Join(",", ret)
        End Get
    End Property

End Class
