' Extends the CISOBEDA entity with a readable ToString and a validation hook, with MetadataType
' pointing data annotations at a separate metadata class.
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<MetadataType(GetType(Global.PELVALIX.Metadata.CISOBEDA))> _
Partial Public Class CISOBEDA
    Inherits BaseBusiness

    Public Overrides Function ToString() As String
        Try
            Return String.Format("Typ obědů - {0}, Zkratka={1}", Me.NAZEV, Me.ZKRATKA)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function


    Private Sub OnValidate(action As ChangeAction)
        ' Validation runs only on insert or update, and only while validuj is set. Deletes and
        ' unchanged rows skip it.
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
            Me.ValidujDleAnotaci()
            Me.VyhodChyby()
        End If
    End Sub

End Class
