' Two partial entity classes, one for an aid lookup and one for needs, give each a display string,
' defaults set on creation and a validation hook that runs on save. OnValidate takes the pending
' change action and works only for inserts and updates when validuj is set. It checks the
' annotations, adds any further errors and then calls VyhodChyby. For needs it also checks that
' the name is filled in and unique, and blocks factory rows; on insert it assigns the order and
' the key.
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq

<MetadataType(GetType(Metadata.KSSPOMUCKA))>
Partial Public Class KSSPOMUCKA
    Inherits BaseBusiness

    Public Overrides Function ToString() As String
        Try
            ' If building the text throws, the type name is returned instead.
            Return String.Format("KSS Pomůcka (číselník) - {0}", NAZEV)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' Deletes and no-op actions skip validation entirely.
        If action <> ChangeAction.None And action <> ChangeAction.Delete Then
            If Me.validuj Then
                Me.ValidujDleAnotaci()
                Me.VyhodChyby()
            End If
        End If
    End Sub

    Private Sub OnCreated()
        NAZEV = "(zadejte název pomůcky)"
    End Sub

End Class

<MetadataType(GetType(Metadata.KSSPOTREBA))>
Partial Public Class KSSPOTREBA
    Inherits BaseBusiness

    Public Overrides Function ToString() As String
        Try
            Dim s As String = "KSS Potřeba - Název={0}, Téma={1}"
            ' Uses the loaded theme's name when present, otherwise the raw TEMA value.
            If Me.KSSTEMA IsNot Nothing Then
                Return String.Format(s, Me.NAZEV, Me.KSSTEMA.NAZEV)
            Else
                Return String.Format(s, Me.NAZEV, Me.TEMA)
            End If

        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' Název vlastnosti z výrazu, např. Function(p) p.NAZEV vrátí "NAZEV"; pro validační chyby
    ''' vázané na pole.
    ''' </summary>
    Public Function GetPropertyName(Of TVlastnost)(vyraz As System.Linq.Expressions.Expression(Of Func(Of KSSPOTREBA, TVlastnost))) As String
        Dim telo As System.Linq.Expressions.Expression = vyraz.Body
        ' A value-type property (e.g. Boolean CUSTOMIZED) may come wrapped in a conversion.
        If TypeOf telo Is System.Linq.Expressions.UnaryExpression Then
            telo = DirectCast(telo, System.Linq.Expressions.UnaryExpression).Operand
        End If
        ' A body that is not a member access, such as a method call, fails this cast.
        Return DirectCast(telo, System.Linq.Expressions.MemberExpression).Member.Name
    End Function

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If action <> ChangeAction.None And action <> ChangeAction.Delete Then
            If Me.validuj Then
                Me.ValidujDleAnotaci()
                Dim ctx As DDataContext = GetContext(Me.validuj)

                If String.IsNullOrEmpty(Me.NAZEV) Then
                    Me.PridejValidacniChybu("Název potřeby musí být zadán.", Me.GetPropertyName(Function(p) p.NAZEV))
                End If

                ' Excludes its own ID so an update that keeps the name does not clash with itself;
                ' the comparison ignores case.
                If Not String.IsNullOrEmpty(Me.NAZEV) AndAlso (From p In ctx.KSSPOTREBAs Where p.ID <> Me.ID AndAlso p.NAZEV.ToLower = Me.NAZEV.ToLower).Count > 0 Then
                    Me.PridejValidacniChybu("Tato potřeba již v databázi existuje. Zvolte, prosím, jiný název.", Me.GetPropertyName(Function(p) p.NAZEV))
                End If

                ' OnCreated sets CUSTOMIZED to True, so this fails only for rows stored with
                ' False.
                If Not Me.CUSTOMIZED Then
                    Me.PridejValidacniChybu("Nemohu editovat tovární potřebu.", Me.GetPropertyName(Function(p) p.CUSTOMIZED))
                End If

                If action = ChangeAction.Insert Then

                    'doplnění pořadí do tabulky
                    Me.PORADI = (From p In ctx.KSSPOTREBAs Where p.TEMA = Me.TEMA Order By p.PORADI Descending Select p.PORADI).FirstOrDefault + 1

                    If Me.ID = 0 Then
                        'doplnění primárního klíče
                        Me.ID = (From p In ctx.KSSPOTREBAs Order By p.ID Descending Select p.ID).FirstOrDefault + 1
                    End If

                End If
                ' Called after all checks so every error found is collected first.
                Me.VyhodChyby()
            End If
        End If
    End Sub

    Private Sub OnCreated()
        Me.CUSTOMIZED = True
    End Sub


End Class
