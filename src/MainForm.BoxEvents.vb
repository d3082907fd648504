Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub EditorTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditorTextBox.Click
        SuggestionBox.Visible = False
    End Sub
    Private Sub EditorTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    Private Sub SuggestionBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SuggestionBox.Click


        Dim temp As Single
        Dim S1, S2 As String
        S1 = Mid(EditorTextBox.Text, 1, EditorTextBox.SelectionStart)
        S2 = Mid(EditorTextBox.Text, EditorTextBox.SelectionStart + 1, Len(EditorTextBox.Text))
        temp = Len(S1)
        ' Walk back from the cursor to the nearest space to find where the partly typed word
        ' starts.
        Do While temp >= 1
            If Mid$(S1, temp, 1) = " " Then
                Exit Do
            Else
                S1 = Mid$(S1, 1, temp)
                ' No space before the cursor, so the whole text up to the cursor is replaced.
                If temp = 1 Then
                    S1 = ""
                    Exit Do
                End If
            End If
            temp = temp - 1
        Loop
        ' S1 ends one character past the space here, even when the space is the first character.
        ' Trimming it keeps the text through the space, so "ab cd" becomes "ab " and "cd" is
        ' replaced. With no space S1 is already empty, and with the space right before the caret
        ' S1 ends at it and nothing is replaced.
        If Len(S1) > temp Then
            S1 = Mid(S1, 1, Len(S1) - 1)
        End If
        EditorTextBox.Text = S1 & Trim(SuggestionBox.Text) & S2
        ' Put the caret right after the inserted word.
        EditorTextBox.SelectionStart = Len(S1 & Trim(SuggestionBox.Text))
        SuggestionBox.Visible = False
        EditorTextBox.Focus()

    End Sub

    Private Sub ManglishTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManglishTextBox.Click
        SuggestionBox.Visible = False
    End Sub

    Private Sub ManglishTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ManglishTextBox.KeyPress

        If e.KeyChar = " " And Len(Trim(ManglishDispay.Text)) > 0 Then
            ' The length counts the trailing space, so "ka" is sent as "ka " with length 3.
            NewCharacterAdd(Trim(ManglishDispay.Text) & " ", Len(Trim(ManglishDispay.Text)) + 1)
            ManglishDispay.Text = ""
            ManglishTextBox.Text = ""
            ManglishTextBox.Focus()
        End If
    End Sub
End Class
