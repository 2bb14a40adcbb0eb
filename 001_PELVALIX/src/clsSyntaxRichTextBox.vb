Imports System.Text.RegularExpressions

''' <summary>
''' RichTextBox pro SQL skripty, který barví klíčová slova T-SQL (modře), řetězce v apostrofech
''' (červeně) a komentáře -- do konce řádku (zeleně). Barví se celý text při ColorRtb a po každé
''' změně textu; výběr a kurzor zůstávají.
''' </summary>
Public Class clsSyntaxRichTextBox
    Inherits RichTextBox

    Private Shared ReadOnly klicovaSlova As String() = {
        "ADD", "ALL", "ALTER", "AND", "ANY", "AS", "ASC", "BACKUP", "BEGIN", "BETWEEN", "BREAK", "BY",
        "CASE", "CAST", "CATCH", "CHECK", "CLOSE", "COLUMN", "COMMIT", "CONSTRAINT", "CONTINUE", "CONVERT",
        "CREATE", "CROSS", "CURSOR", "DATABASE", "DECLARE", "DEFAULT", "DELETE", "DESC", "DISTINCT", "DROP",
        "ELSE", "END", "EXEC", "EXECUTE", "EXISTS", "FETCH", "FOR", "FOREIGN", "FROM", "FULL", "FUNCTION",
        "GO", "GOTO", "GRANT", "GROUP", "HAVING", "IF", "IN", "INDEX", "INNER", "INSERT", "INTO", "IS",
        "JOIN", "KEY", "LEFT", "LIKE", "MERGE", "NOT", "NULL", "OF", "ON", "OPEN", "OR", "ORDER", "OUTER",
        "OVER", "PRIMARY", "PRINT", "PROCEDURE", "REFERENCES", "RETURN", "REVOKE", "RIGHT", "ROLLBACK",
        "SELECT", "SET", "TABLE", "THEN", "TOP", "TRAN", "TRANSACTION", "TRIGGER", "TRUNCATE", "TRY",
        "UNION", "UNIQUE", "UPDATE", "USE", "VALUES", "VIEW", "WHEN", "WHERE", "WHILE", "WITH"}

    Private barvim As Boolean = False

    ''' <summary>
    ''' False: klíčová slova se poznají bez ohledu na velikost písmen (select i SELECT).
    ''' </summary>
    Public Property CaseSensitive As Boolean = False

    ''' <summary>
    ''' Obarví celý text. Pořadí určuje přednost: klíčové slovo uvnitř řetězce nebo komentáře
    ''' dostane barvu řetězce nebo komentáře.
    ''' </summary>
    Public Sub ColorRtb()
        If barvim Then Return
        barvim = True
        Dim zacatek As Integer = Me.SelectionStart
        Dim delka As Integer = Me.SelectionLength
        Try
            Me.SelectAll()
            Me.SelectionColor = Me.ForeColor

            Dim volby As RegexOptions = If(CaseSensitive, RegexOptions.None, RegexOptions.IgnoreCase)
            Obarvi("\b(" & String.Join("|", klicovaSlova) & ")\b", volby, Color.Blue)
            Obarvi("'[^']*'?", RegexOptions.None, Color.Red)
            Obarvi("--[^\n]*", RegexOptions.None, Color.Green)
        Finally
            Me.Select(zacatek, delka)
            ' Text typed at the caret starts in the plain colour, not in the colour of the word before.
            If delka = 0 Then Me.SelectionColor = Me.ForeColor
            barvim = False
        End Try
    End Sub

    Private Sub Obarvi(vzor As String, volby As RegexOptions, barva As Color)
        For Each m As Match In Regex.Matches(Me.Text, vzor, volby)
            Me.Select(m.Index, m.Length)
            Me.SelectionColor = barva
        Next
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ColorRtb()
    End Sub
End Class
