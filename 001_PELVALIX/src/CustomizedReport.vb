''' <summary>
''' Holds a report's user-customized label texts, keyed by label name: adding a label replaces any
''' existing entry with the same name, and entries whose customized text equals the original can be
''' pruned. AddLabel and GetLabels create the list on demand, so IsEmpty treats a list that was
''' never created as empty. Clone builds a deep copy label by label through AddLabel. Equals
''' compares two reports as sorted label arrays, so it relies on CustomizedLabel's CompareTo and
''' Equals both working on name, original text and customized text.
''' </summary>
<Serializable>
Public Class CustomizedReport
    Implements ICloneable
    Implements IEquatable(Of CustomizedReport)

    Public Property CustomizedLabels As List(Of CustomizedLabel) = Nothing

    Public Sub AddLabel(newLabel As CustomizedLabel)
        Dim oldLabel As CustomizedLabel = Nothing

        If CustomizedLabels Is Nothing Then
            CustomizedLabels = New List(Of CustomizedLabel)
        End If

        ' Matching is by LabelName only, so as long as every insertion goes through AddLabel there
        ' is at most one entry per name; adding "Title" twice leaves only the second label.
        oldLabel = CustomizedLabels.Where(Function(l) l.LabelName = newLabel.LabelName).FirstOrDefault

        ' The replacement is appended at the end of the list, not put back in the old entry's
        ' position.
        If oldLabel IsNot Nothing Then CustomizedLabels.Remove(oldLabel)

        CustomizedLabels.Add(newLabel)

    End Sub

    Public Function GetLabels() As CustomizedLabel()
        If CustomizedLabels Is Nothing Then
            CustomizedLabels = New List(Of CustomizedLabel)
        End If
        ' ToArray returns a separate array, so sorting it in Equals does not reorder the stored
        ' list.
        Return CustomizedLabels.ToArray
    End Function

    Public Sub ProcistiLabely()
        Dim labelyKeSmazani As List(Of CustomizedLabel)

        If CustomizedLabels IsNot Nothing Then
            labelyKeSmazani = New List(Of CustomizedLabel)

            ' Removal waits for a second pass because removing from a List inside its own For Each
            ' throws.
            For Each l As CustomizedLabel In CustomizedLabels
                ' VB string = treats Nothing and "" as equal, so a label whose texts are both
                ' Nothing, or Nothing and "", is removed as well.
                If l.OriginalText = l.CustomizedText Then
                    labelyKeSmazani.Add(l)
                End If
            Next

            For Each l As CustomizedLabel In labelyKeSmazani
                CustomizedLabels.Remove(l)
            Next
        End If
    End Sub

    Public Function IsEmpty() As Boolean
        If CustomizedLabels Is Nothing Then
            Return True
        Else
            Return (CustomizedLabels.Count = 0)
        End If
    End Function

    Public Function Clone() As Object Implements ICloneable.Clone
        Dim o As New CustomizedReport
        If CustomizedLabels IsNot Nothing Then
            For Each l As CustomizedLabel In CustomizedLabels
                ' Because the copy goes through AddLabel, duplicate names in the source collapse
                ' to the last such label in the clone.
                o.AddLabel(l.Clone)
            Next
        End If
        Return o
    End Function

    Public Overloads Function Equals(other As CustomizedReport) As Boolean Implements IEquatable(Of CustomizedReport).Equals
        Dim c1 As CustomizedLabel() = Me.GetLabels
        Dim c2 As CustomizedLabel() = other.GetLabels
        ' Sorting both arrays makes the result independent of insertion order; for example, labels
        ' [B, A] and [A, B] compare equal, and SequenceEqual then checks each pair with
        ' CustomizedLabel.Equals.
        Array.Sort(c1)
        Array.Sort(c2)
        Return c1.SequenceEqual(c2)
    End Function

End Class


Public Class CustomizedLabel
    Implements ICloneable
    Implements IEquatable(Of CustomizedLabel)
    Implements IComparable(Of CustomizedLabel)


        Public Property LabelName As String
        Public Property OriginalText As String
        Public Property CustomizedText As String


        Public Function Clone() As Object Implements ICloneable.Clone
        Dim newLabel As New CustomizedLabel
        newLabel.LabelName = Me.LabelName
        newLabel.OriginalText = Me.OriginalText
        newLabel.CustomizedText = Me.CustomizedText
        Return newLabel
    End Function

    Public Overloads Function Equals(other As CustomizedLabel) As Boolean Implements IEquatable(Of CustomizedLabel).Equals
        Try
            If other Is Nothing Then Return False
            If Me.LabelName = other.LabelName And Me.OriginalText = other.OriginalText And Me.CustomizedText = other.CustomizedText Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' The exception is swallowed and the labels are reported as unequal.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try

    End Function

    Public Function CompareTo(other As CustomizedLabel) As Integer Implements IComparable(Of CustomizedLabel).CompareTo
        Try
            ' Labels are ordered by LabelName, then OriginalText, then CustomizedText, using
            ' String.CompareTo, which is culture-sensitive.
            If (If(Me.LabelName, "")).CompareTo(If(other.LabelName, "")) <> 0 Then Return (If(Me.LabelName, "")).CompareTo(If(other.LabelName, ""))
            If (If(Me.OriginalText, "")).CompareTo(If(other.OriginalText, "")) <> 0 Then Return (If(Me.OriginalText, "")).CompareTo(If(other.OriginalText, ""))
            ' Each text is guarded against Nothing, which compares as "", matching Equals.
            Return (If(Me.CustomizedText, "")).CompareTo(If(other.CustomizedText, ""))

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            ' Any exception yields 0, so the pair sorts as equal.
            Return 0
        End Try

    End Function

End Class
