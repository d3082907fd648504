''' <summary>
''' Types through keypad buttons and checks the suggestion list: matching library words fill it,
''' clicking an entry completes the partial word before the caret, and the list hides when its first
''' entry already equals the typed word or nothing matches.
''' </summary>
Public Class SuggestionTests
    <Fact>
    Sub TypedWordListsUpToFiveLibraryWordsThatStartWithIt()
        Ui.Run(Sub(form)
                   form.Button34.PerformClick()
                   form.Button138.PerformClick()
                   Assert.True(form.SuggestionBox.Visible)
                   ' At most five entries come back, in this order, and the tests below pick
                   ' entries by these positions.
                   Assert.Equal({"കുട", "കുടുംബം", "കുട്ടി", "കുതിര", "കുളം"}, form.SuggestionBox.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Sub ClickingASuggestionReplacesThePartlyTypedWord()
        Ui.Run(Sub(form)
                   form.EditorTextBox.Text = "നല്ല "
                   ' The caret sits at the end of the five-character prefix, so the typed letters
                   ' follow the space.
                   form.EditorTextBox.SelectionStart = 5
                   form.Button34.PerformClick()
                   form.Button138.PerformClick()
                   ' Index 1 picks the second entry shown above.
                   form.SuggestionBox.SelectedIndex = 1
                   ' A list box has no public way to raise Click, so the protected OnClick is
                   ' called as a user's click would.
                   Ui.Raise(form.SuggestionBox, "OnClick", EventArgs.Empty)
                   Assert.Equal("നല്ല കുടുംബം", form.EditorTextBox.Text)
                   ' Five prefix characters plus the seven of the chosen word put the caret at 12,
                   ' just after it.
                   Assert.Equal(12, form.EditorTextBox.SelectionStart)
                   Assert.False(form.SuggestionBox.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub ListHidesWhenTheFirstEntryIsTheTypedWordOrNothingMatches()
        Ui.Run(Sub(form)
                   form.Button34.PerformClick()
                   form.Button44.PerformClick()
                   Assert.Equal("കട", form.SuggestionBox.Items(0))
                   ' The list is filled but stays hidden, because its only useful entry is what
                   ' was already typed.
                   Assert.False(form.SuggestionBox.Visible)

                   ' Button163 inserts the space that the completion test expects before the word,
                   ' so each new attempt starts a fresh word.
                   form.Button163.PerformClick()
                   form.Button34.PerformClick()
                   form.Button138.PerformClick()
                   Assert.True(form.SuggestionBox.Visible)
                   ' One more key leaves no library word matching, which hides the list.
                   form.Button69.PerformClick()
                   Assert.False(form.SuggestionBox.Visible)

                   form.Button163.PerformClick()
                   form.Button34.PerformClick()
                   form.Button138.PerformClick()
                   Assert.True(form.SuggestionBox.Visible)
                   ' The space goes straight into the editor, not through a key, so the list stays
                   ' up until the next key press checks the word again.
                   form.EditorTextBox.SelectedText = " "
                   form.Button34.PerformClick()
                   Assert.False(form.SuggestionBox.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub CompletingAWordKeepsTheSpaceBeforeIt()
        Ui.Run(Sub(form)
                   form.Button163.PerformClick()
                   form.Button34.PerformClick()
                   form.Button138.PerformClick()
                   form.SuggestionBox.SelectedIndex = 0
                   Ui.Raise(form.SuggestionBox, "OnClick", EventArgs.Empty)
                   Assert.Equal(" കുട", form.EditorTextBox.Text)

                   form.Button163.PerformClick()
                   form.Button34.PerformClick()
                   form.Button138.PerformClick()
                   ' After this direct space there is no partial word before the caret, so the
                   ' earlier letters are kept and the chosen word is simply inserted, giving the
                   ' doubled result below.
                   form.EditorTextBox.SelectedText = " "
                   form.SuggestionBox.SelectedIndex = 0
                   Ui.Raise(form.SuggestionBox, "OnClick", EventArgs.Empty)
                   Assert.Equal(" കുട കു കുട", form.EditorTextBox.Text)
               End Sub)
    End Sub
End Class
