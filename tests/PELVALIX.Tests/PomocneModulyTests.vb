Imports System.Collections
Imports Xunit

''' <summary>
''' mod9's shared helpers and the integer box as their callers use them.
''' </summary>
Public Class PomocneModulyTests

    ''' <summary>A list whose server checksum is 0, as for an empty table or a function that returned null.</summary>
    Private Class SeznamSNulovymSouctem
        Inherits PELVALIX.Cache

        ''' <summary>
        ''' Both loaders report checksum 0, so the server's checksum never changes between loads;
        ''' only the full load carries the list, which holds the one name.
        ''' </summary>
        Protected Overrides Function LoadCheckSumData() As PELVALIX.CheckSumList
            Return New PELVALIX.CheckSumList With {.CHECKSUM = 0, .LIST = New List(Of String) From {"Nováková"}}
        End Function

        ''' <summary>
        ''' The checksum-only load gives the same 0 as the full load and no list.
        ''' </summary>
        Protected Overrides Function LoadCheckSumOnly() As PELVALIX.CheckSumList
            Return New PELVALIX.CheckSumList With {.CHECKSUM = 0}
        End Function

        ''' <summary>
        ''' Makes the protected GetCheckSumData callable from the test.
        ''' </summary>
        Public Function Seznam() As IList
            Return GetCheckSumData()
        End Function
    End Class

    <Fact>
    Public Sub ACacheClearedWhileTheServerChecksumIsZeroLoadsItsListAgain()
        ' The first read must load the one-name list; after ClearCache, the second read must give
        ' that name again even though the server checksum is still 0.
        Dim cache As New SeznamSNulovymSouctem
        Assert.Single(cache.Seznam())
        cache.ClearCache()
        Assert.Equal({"Nováková"}, cache.Seznam().Cast(Of String))
    End Sub

    ''' <summary>
    ''' POCET is Integer?, so the conversion must produce an Integer column and not a Nullable one.
    ''' </summary>
    Public Class Radek
        Public Property JMENO As String
        Public Property POCET As Integer?
    End Class

    <Fact>
    Public Sub AListWithANullableMemberBecomesATable()
        ' The second row leaves POCET as Nothing, which the table is expected to hold as DBNull.
        Dim tabulka = PELVALIX.mod9.GenericListToDataTable(New List(Of Radek) From {New Radek With {.JMENO = "Jan", .POCET = 3}, New Radek With {.JMENO = "Eva"}})
        Assert.Equal(GetType(Integer), tabulka.Columns("POCET").DataType)
        Assert.Equal(3, tabulka.Rows(0)("POCET"))
        Assert.Equal(DBNull.Value, tabulka.Rows(1)("POCET"))
    End Sub

    <Fact>
    Public Sub TheIntegerBoxKeepsDigitsAndDropsAPastedSignedValue()
        Using box As New PELVALIX.IntegerTextBox
            box.Text = "42"
            Assert.Equal("42", box.Text)
            ' A pasted signed value is expected to empty the box completely, not to keep the digit
            ' 3.
            box.Text = "-3"
            Assert.Equal("", box.Text)
        End Using
    End Sub

End Class
