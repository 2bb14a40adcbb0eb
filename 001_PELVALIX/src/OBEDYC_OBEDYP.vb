' Extends two entity classes with the same behaviour; they differ only in which price column they
' copy and in their fixed display text. Each treats POCET as a boolean switch and, when CISOBEDA
' changes, copies a price from the record mod9.NajdiCisloObeda returns, using its own context.
Imports System.ComponentModel.DataAnnotations

<MetadataType(GetType(Metadata.OBEDYC))> _
Partial Public Class OBEDYC
    Inherits BaseBusinessWithContext

    ''' <summary>
    ''' Reading needs POCET to hold a value, and any positive count, such as 2, reads True; setting
    ''' writes exactly 1 or 0.
    ''' </summary>
    Public Property ObedPrihlasen() As Boolean
        Get
            Return Me.POCET.Value > 0D
        End Get
        Set(ByVal value As Boolean)
            Me.SendPropertyChanging()
            If value Then
                Me.POCET = 1D
            Else
                Me.POCET = 0D
            End If
            Me.SendPropertyChanged("ObedPrihlasen")
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return String.Format("Oběd cizí strávník")
    End Function

    Private Sub OnCISOBEDAChanged()
        If Me.CISOBEDA.HasValue Then
            ' Copies the CENAOBEDAC price; a missing price or a cleared CISOBEDA leaves CENAOBEDA
            ' unchanged.
            Dim vCenaObeda As Decimal? = mod9.NajdiCisloObeda(Me.CISOBEDA.Value, MyContext).CENAOBEDAC
            If vCenaObeda.HasValue Then
                Me.CENAOBEDA = vCenaObeda
            End If
        End If
    End Sub
End Class

<MetadataType(GetType(Metadata.OBEDYP))> _
Partial Public Class OBEDYP
    Inherits BaseBusinessWithContext

    Public Property ObedPrihlasen() As Boolean
        Get
            Return Me.POCET.Value > 0D
        End Get
        Set(ByVal value As Boolean)
            Me.SendPropertyChanging()
            If value Then
                Me.POCET = 1D
            Else
                Me.POCET = 0D
            End If
            Me.SendPropertyChanged("ObedPrihlasen")
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return String.Format("Oběd pracovníka")
    End Function

    Private Sub OnCISOBEDAChanged()
        If Me.CISOBEDA.HasValue Then
            ' Same as in OBEDYC, but copies CENAOBEDAP.
            Dim vCenaObeda As Decimal? = mod9.NajdiCisloObeda(Me.CISOBEDA.Value, MyContext).CENAOBEDAP
            If vCenaObeda.HasValue Then
                Me.CENAOBEDA = vCenaObeda
            End If
        End If
    End Sub
End Class
