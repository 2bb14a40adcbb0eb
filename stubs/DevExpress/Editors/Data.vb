' Stand-in for DevExpress.Data, DevExpress.LookAndFeel and DevExpress.Skins: plain enums and settings objects, with only the members the programs call.
Imports System.ComponentModel

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

    ''' <summary>Which rows were (un)selected: the row handle, or a refresh of the whole selection.</summary>
    Public Class SelectionChangedEventArgs
        Inherits EventArgs

        Public Sub New()
            Me.New(CollectionChangeAction.Refresh, Integer.MinValue)
        End Sub

        Public Sub New(action As CollectionChangeAction, controllerRow As Integer)
            Me.Action = action
            Me.ControllerRow = controllerRow
        End Sub

        Public ReadOnly Property Action As CollectionChangeAction
        Public ReadOnly Property ControllerRow As Integer
    End Class

    Public Delegate Sub SelectionChangedEventHandler(sender As Object, e As SelectionChangedEventArgs)

End Namespace

Namespace DevExpress.Data.Filtering

    ''' <summary>A filter condition written as text ("[Field] = 'x'").</summary>
    Public Class CriteriaOperator
        Private ReadOnly fText As String

        Protected Sub New(text As String)
            fText = text
        End Sub

        ''' <summary>
        ''' The text is kept as given, without being parsed or checked, and the parameters are
        ''' ignored, unlike DevExpress, where Parse builds an operator tree, fills ? placeholders
        ''' from the parameters and throws on bad syntax.
        ''' </summary>
        Public Shared Function Parse(text As String, ParamArray parameters As Object()) As CriteriaOperator
            Return New CriteriaOperator(text)
        End Function

        Public Overloads Shared Function ToString(op As CriteriaOperator) As String
            If op Is Nothing Then Return ""
            Return op.fText
        End Function

        ''' <summary>
        ''' Returns the stored text verbatim rather than the normalised form DevExpress builds from
        ''' the tree.
        ''' </summary>
        Public Overloads Overrides Function ToString() As String
            Return fText
        End Function
    End Class

End Namespace

Namespace DevExpress.Data.Linq.Helpers
End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    ''' <summary>Paint style settings of a control (the stand-in keeps them; WinForms paints).</summary>
    Public Class UserLookAndFeel
        Private Shared ReadOnly fDefault As New UserLookAndFeel

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return fDefault
            End Get
        End Property

        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property SkinName As String = "DevExpress Style"
        Public Property ParentLookAndFeel As UserLookAndFeel

        Public Sub Assign(source As UserLookAndFeel)
            If source Is Nothing Then Return
            UseDefaultLookAndFeel = source.UseDefaultLookAndFeel
            Style = source.Style
            SkinName = source.SkinName
        End Sub

    End Class

End Namespace

Namespace DevExpress.Skins

    ''' <summary>The skin manager (the programs only import this namespace).</summary>
    Public Class SkinManager
    End Class

End Namespace
