' Drives Form1 as a user would: fills its controls, clicks Split and reads the output.
Public Class Form1Tests

    ' Titles of the windows that opened over the form and were closed.
    Private ReadOnly closed As New List(Of String)

    ' Closes, while Split runs, every window but keep (all, when keep is Nothing).
    Private Function CloseOthersLater(keep As Form) As Timer
        ' A WinForms timer ticks only while a message loop is pumping, such as a modal window's
        ' loop during the click, so it can close windows that open before the call returns.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                ' ToList copies the collection first, because closing a window changes OpenForms
                ' while it is being enumerated.
                For Each window As Form In Application.OpenForms.Cast(Of Form).ToList()
                    ' The title is stored before Close so tests can count and name the windows
                    ' that appeared.
                    If window IsNot keep Then closed.Add(window.Text) : window.Close()
                Next
            End Sub
        closer.Start()
        Return closer
    End Function

    Private Function Split(input As String, way As String, setting As String, value As Object,
                           Optional join As String = "|", Optional pre As String = "", Optional suf As String = "") As String
        Using form As New Form1()
            form.Show()
            form.Controls("txtInput").Text = input
            form.Controls("txtJoin").Text = join
            form.Controls("txtPrefix").Text = pre
            form.Controls("txtSuffix").Text = suf
            CType(form.Controls(way), RadioButton).Checked = True
            Dim field As Object = form.Controls(setting)
            ' The call is late-bound: a NumericUpDown gets the value as its Value, for example
            ' numWidth = 3, and any other control gets it as text.
            If TypeOf field Is NumericUpDown Then field.Value = value Else field.Text = value
            ' Disposing the timer after the click stops it, so it cannot close windows opened
            ' later.
            Using closer = CloseOthersLater(form)
                CType(form.Controls("btnSplit"), Button).PerformClick()
            End Using
            ' The output is read before the form is disposed.
            Return form.Controls("txtOutput").Text
        End Using
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Using closer = CloseOthersLater(Nothing)
            ' With no window to keep, the timer closes whatever the entry point opens, and the
            ' assert expects exactly one window, the main one.
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        End Using
        Assert.Equal({"Text Splitter"}, closed)
    End Sub

    <Fact>
    Public Sub SplitByCharacterDropsEmptyPieces()
        ' "--" yields a, "b c", "", "d", "", and the empty pieces are dropped.
        Assert.Equal("a|b c|d", Split("a--b c----d--", "rbChar", "txtChar", "--"))
    End Sub

    <Fact>
    Public Sub SplitByRegexSplitsAtEachMatch()
        ' The matches 1, 22, 333 and 4 leave empty pieces at both ends, which are dropped as well.
        Assert.Equal("a|b|c", Split("1a22b333c4", "rbRegex", "txtRegex", "\d+"))
    End Sub

    <Fact>
    Public Sub SplitByWidthShortensTheLastPiece()
        Assert.Equal("abc|def|g", Split("abcdefg", "rbWidth", "numWidth", 3))
    End Sub

    ''' <summary>
    ''' Ten characters in 3 chunks gives sizes 4, 3, 3, so the remainder goes to the first chunks,
    ''' and 3 characters never give more than 3 chunks.
    ''' </summary>
    <Theory>
    <InlineData("abcdefghij", 3, "abcd|efg|hij")>
    <InlineData("abcdefghij", 6, "ab|cd|ef|gh|i|j")>
    <InlineData("abc", 5, "a|b|c")>
    Public Sub SplitIntoChunksGivesTheNumberAsked(input As String, chunks As Integer, expected As String)
        Assert.Equal(expected, Split(input, "rbChunks", "numChunks", chunks))
    End Sub

    <Fact>
    Public Sub OutputWrapsEachPieceAndJoinsByNewLine()
        ' The join text "\n" becomes a real line break.
        Assert.Equal("<a>" & vbNewLine & "<b>", Split("a,b", "rbChar", "txtChar", ",", "\n", "<", ">"))
        Assert.Empty(closed)
    End Sub

    <Theory>
    <InlineData("rbWidth", "numWidth", 0)>
    <InlineData("rbRegex", "txtRegex", "(")>
    <InlineData("rbChunks", "numChunks", 0)>
    Public Sub BadSettingsShowAMessageAndNoOutput(way As String, setting As String, value As Object)
        Assert.Equal("", Split("abc", way, setting, value))
        ' Exactly one window, the message, must have opened and been closed.
        Assert.Single(closed)
    End Sub

End Class
