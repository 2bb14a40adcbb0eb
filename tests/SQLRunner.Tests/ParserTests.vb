Imports Xunit
Imports SQL_Runner

Public Class ParserTests

    ''' <summary>
    ''' Each call uses a fresh clsParser, so no state carries over from one case to the next.
    ''' </summary>
    Private Shared Function Davky(ByVal skript As String) As List(Of String)
        Return New clsParser().ParseQuery(skript)
    End Function

    <Fact>
    Public Sub GoOnItsOwnLineSplitsTheScriptIntoBatches()
        Assert.Equal({"SELECT 1", "SELECT 2"}, Davky("SELECT 1" & vbCrLf & "GO" & vbCrLf & "SELECT 2"))
    End Sub

    <Theory>
    <InlineData("go")>
    <InlineData("Go")>
    <InlineData("GO")>
    Public Sub GoInAnyLetterCaseAndAnywhereAsAWordSplits(ByVal go As String)
        ' GO in the middle of a line also separates batches when it stands as its own word, and
        ' the blanks around it are trimmed from both batches.
        Assert.Equal({"select a", "select b"}, Davky("select a " & go & " select b"))
    End Sub

    <Fact>
    Public Sub GoInsideAWordOrAStringDoesNotSplit()
        ' Neither cargo, gox nor the quoted 'GO' counts as a separator, so the script stays one
        ' batch.
        Assert.Equal({"SELECT cargo, 'GO' FROM gox"}, Davky("SELECT cargo, 'GO' FROM gox"))
    End Sub

    <Fact>
    Public Sub StringLiteralsKeepTheirSpacesAndDoubledQuotes()
        ' the word after a literal is joined with a space, as every word is
        Assert.Equal({"SELECT 'a   b' , 'it''s'"}, Davky("SELECT 'a   b', 'it''s'"))
    End Sub

    <Fact>
    Public Sub AUnicodeLiteralStaysInOnePiece()
        Assert.Equal({"SELECT N'žluťoučký kůň' AS x"}, Davky("SELECT N'žluťoučký kůň' AS x"))
    End Sub

    <Fact>
    Public Sub RunsOfBlanksOutsideLiteralsCollapseToOneSpace()
        ' Leading and trailing blanks are dropped, and the tab counts as a blank.
        Assert.Equal({"SELECT a, b FROM t"}, Davky("  SELECT   a," & vbTab & "b    FROM t  "))
    End Sub

    <Fact>
    Public Sub LineBreaksBecomeCrLfAndTheNextWordKeepsItsSpace()
        ' A bare LF comes back as CrLf, and the word on the next line keeps its joining space,
        ' which gives " FROM t".
        Assert.Equal({"SELECT 1" & vbCrLf & " FROM t"}, Davky("SELECT 1" & vbLf & "FROM t"))
    End Sub

    <Fact>
    Public Sub ACrLfLineBreakIsOneLine()
        Assert.Equal({"SELECT 1" & vbCrLf & " FROM t"}, Davky("SELECT 1" & vbCrLf & "FROM t"))
    End Sub

    <Fact>
    Public Sub AnApostropheOrGoInACommentSplitsNoBatch()
        Assert.Equal({"SELECT 1 -- it's one" & vbCrLf & " /* don't" & vbCrLf & "GO */", "SELECT 2"},
                     Davky("SELECT 1 -- it's one" & vbCrLf & "/* don't" & vbCrLf & "GO */" & vbCrLf & "GO" & vbCrLf & "SELECT 2"))
    End Sub

    <Fact>
    Public Sub EmptyBatchesBetweenGosComeBackEmpty()
        ' A leading GO yields an empty first batch; the trailing GO adds no empty batch at the
        ' end.
        Assert.Equal({"", "SELECT 1"}, Davky("GO" & vbLf & "SELECT 1" & vbLf & "GO"))
    End Sub

    <Fact>
    Public Sub AnUnterminatedLiteralIsKeptAsItIs()
        ' An unclosed quote is returned as typed, with no error and no added quote.
        Assert.Equal({"SELECT 'abc"}, Davky("SELECT 'abc"))
    End Sub

End Class

Public Class ReadyScriptTests

    <Fact>
    Public Sub ChoosingAReadyScriptFillsTheEditor()
        Using f As New Form1
            Dim polozka = f.conSkripty.Items.OfType(Of Windows.Forms.ToolStripMenuItem)().Single(Function(p) p.Text = "DBCC CHECKDB")
            polozka.PerformClick()
            ' The editor receives the resource text unchanged.
            Assert.Equal(SQL_Runner.My.Resources.checkdb, f.rtbSkript.Text)
            Assert.Contains("DBCC CHECKDB", f.rtbSkript.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheMenuOffersEveryReadyScript()
        Using f As New Form1
            ' Count takes every item of the context menu, so any separator would count toward the
            ' 10 too.
            Assert.Equal(10, f.conSkripty.Items.Count)
        End Using
    End Sub

End Class
