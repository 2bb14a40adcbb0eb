Option Explicit On
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel
Imports System.Linq.Expressions
Imports System.Runtime.CompilerServices

<MetadataType(GetType(PELVALIX.Metadata.TRASY))>
Partial Public Class TRASY
	Public ReadOnly Property VikendovaSlovy() As String
		Get
			Return If(Me.VIKENDOVA, "Ano", "Ne")
		End Get
	End Property

	Public Overrides Function tostring() As String
		Try
			' Boolean ignores format strings, so GetHashCode first turns it into 1 or 0. The
			' sections "Ano;0;Ne" then map positive 1 to "Ano" and zero to "Ne".
			Return String.Format("Trasa - {0}, Zkratka={1}, Skupina={2}, Víkendová={3:Ano;0;Ne}", Me.NAZEV, Me.ZKRATKA, Me.SKUPINA, Me.VIKENDOVA.GetHashCode())
		Catch ex As Exception
			' Any formatting failure falls back to the type name, so ToString never throws.
			Return Me.GetType.Name
		End Try
	End Function

	Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
		' Only inserts and updates are validated; unchanged and deleted rows are skipped.
		If Not ((action = System.Data.Linq.ChangeAction.None) Or (action = System.Data.Linq.ChangeAction.Delete)) Then
			' V případě tohoto metadata se automaticky validuje proti nim, pokud není smazána nebo nezměněna. Automatickou validaci lze potlačit nastavením atributu validuj
			If Me.validuj Then
				ValidujDleAnotaci()
				VyhodChyby()
			End If
		End If
	End Sub
End Class

<MetadataType(GetType(PELVALIX.Metadata.TYPBYTU))>
Partial Public Class TYPBYTU
	Public Overrides Function tostring() As String
		Try
			Return String.Format("Typ bytu - {0}", Me.NAZEV)
		Catch ex As Exception
			Return Me.GetType.Name
		End Try
	End Function

	Private Sub OnValidate(ByVal action As ChangeAction)
		' Same rule as TRASY: only inserts and updates are validated.
		If Not ((action = ChangeAction.None) Or (action = ChangeAction.Delete)) Then
			' V případě tohoto metadata se automaticky validuje proti nim, pokud není smazána nebo nezměněna. Automatickou validaci lze potlačit nastavením atributu validuj
			If Me.validuj Then
				ValidujDleAnotaci()
				VyhodChyby()
			End If
		End If
	End Sub

	Private Sub OnCreated() ' Zavolá se volání standardního konstruktoru entity, takže ho nelze jednoduše vyvolat. Místo toho je nutno pro podchycení Create vytvořit parciální metodu OnCreated().
		' Určíme defaultní hodnoty sloupců
		Me.NAZEV = ""
	End Sub
End Class
