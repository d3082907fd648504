''' <summary>
''' Exercises the Copy and Clear buttons and the two font-size boxes on the main form, checking the
''' editor text, the clipboard and font sizes after each action. The Clear tests wrap the click in a
''' MessageBoxAnswer set to "Yes" and read its Answered count to see whether a prompt was raised.
''' </summary>
Public Class ButtonTests
    <Fact>
    Sub CopyPutsTheWholeTextOnTheClipboardButNotBlankText()
        Ui.Run(Sub(form)
                   form.EditorTextBox.Text = " കട "
                   Ui.Raise(form.CopyButton, "OnClick", EventArgs.Empty)
                   Assert.Equal(" കട ", Clipboard.GetText())
                   ' The second copy has only spaces, so the clipboard must still hold the earlier
                   ' text; blank text is not copied.
                   form.EditorTextBox.Text = "   "
                   Ui.Raise(form.CopyButton, "OnClick", EventArgs.Empty)
                   Assert.Equal(" കട ", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Sub ClearAsksAndYesEmptiesTheEditor()
        Ui.Run(Sub(form)
                   form.EditorTextBox.Text = "കട"
                   Using answer As New Ui.MessageBoxAnswer("Yes")
                       Ui.Raise(form.ClearButton, "OnClick", EventArgs.Empty)
                       ' An Answered count of 1 shows exactly one confirmation came up before the
                       ' editor was emptied.
                       Assert.Equal(1, answer.Answered)
                   End Using
                   Assert.Equal("", form.EditorTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ClearAsksNothingForBlankText()
        Ui.Run(Sub(form)
                   form.EditorTextBox.Text = "  "
                   Using answer As New Ui.MessageBoxAnswer("Yes")
                       Ui.Raise(form.ClearButton, "OnClick", EventArgs.Empty)
                       Assert.Equal(0, answer.Answered)
                   End Using
                   ' With no prompt raised, whitespace-only text is left exactly as it was.
                   Assert.Equal("  ", form.EditorTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub EditorSizeBoxSetsTheEditorFontSize()
        Ui.Run(Sub(form)
                   form.EditorFontSizeCombo.SelectedIndex = form.EditorFontSizeCombo.Items.IndexOf("30")
                   Assert.Equal(30.0F, form.EditorTextBox.Font.Size)
               End Sub)
    End Sub

    <Fact>
    Sub ManglishSizeBoxSetsTheManglishBoxAndMovesTheDisplayByTheSameStep()
        Ui.Run(Sub(form)
                   ' Pinning the display at 12 makes the expected 17 a shift of 5 points, the step
                   ' the box's move to 20 is expected to mirror.
                   form.ManglishDispay.Font = New Font(form.ManglishDispay.Font.FontFamily, 12.0F)
                   form.ManglishFontSize.SelectedIndex = form.ManglishFontSize.Items.IndexOf("20")
                   Assert.Equal(20.0F, form.ManglishTextBox.Font.Size)
                   Assert.Equal(17.0F, form.ManglishDispay.Font.Size)
               End Sub)
    End Sub
End Class
