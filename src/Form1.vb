Imports System.Text.RegularExpressions

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'set form title
        Me.Text = "Text Splitter"
    End Sub

    Private Sub btnSplit_Click(sender As Object, e As EventArgs) Handles btnSplit.Click

        'get the input text
        Dim inputText As String = txtInput.Text
        Dim joinChar As String = txtJoin.Text

        'set join character to newline if \n is input
        If joinChar = "\n" Then joinChar = vbNewLine

        'get the prefix and suffix
        Dim pre As String = txtPrefix.Text
        Dim suf As String = txtSuffix.Text

        'collection to hold split chunks
        Dim splitString As New List(Of String)

        Try
            'split by character input
            If rbChar.Checked Then
                splitString = inputText.Split(New String() {txtChar.Text}, StringSplitOptions.RemoveEmptyEntries).ToList
                'split by regex input
            ElseIf rbRegex.Checked Then
                ' Empty pieces from matches at the ends are dropped, but captured groups still
                ' appear as pieces.
                splitString = Regex.Split(inputText, txtRegex.Text).Where(Function(x) x <> "").ToList
                'split by width
            ElseIf rbWidth.Checked Then
                Dim width As Integer = Convert.ToInt32(numWidth.Value)
                ' With a step of 0 the loop would never move past startIndex 0, so width is
                ' checked first.
                If width = 0 Then
                    MessageBox.Show("Width must be greater than zero.")
                    Exit Sub
                End If
                For startIndex = 0 To inputText.Length - 1 Step width
                    ' Math.Min shortens the last piece so Substring stays within the text.
                    splitString.Add(inputText.Substring(startIndex, Math.Min(width, inputText.Length - startIndex)))
                Next
                'split into chunks
            ElseIf rbChunks.Checked Then
                Dim totalChunk As Integer = Convert.ToInt32(numChunks.Value)
                ' The remainder goes one character each to the first pieces, so sizes differ by at
                ' most one: 10 characters into 3 chunks gives 4, 3, 3, and into 6 gives 2, 2, 2, 2,
                ' 1, 1. Fewer characters than chunks gives one piece per character.
                Dim chunkSize As Integer = inputText.Length \ totalChunk
                Dim startIndex As Integer = 0
                For i = 0 To Math.Min(totalChunk, inputText.Length) - 1
                    Dim size As Integer = chunkSize + If(i < inputText.Length Mod totalChunk, 1, 0)
                    splitString.Add(inputText.Substring(startIndex, size))
                    startIndex += size
                Next
            End If

            'add prefix and suffix to each element
            Dim finalList = splitString.Select(Function(x) pre & x & suf)

            'join results texts and display in output text box
            txtOutput.Text = String.Join(joinChar, finalList)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
