''' <summary>
''' Clicks keypad buttons on the main form and checks the editor's text and caret after each click.
''' The tests cover insertion in the middle of text, keys that insert several characters, and the
''' space, delete and new-line keys. Keys are known only by their control names, so each expected
''' string records what that button is assumed to type.
''' </summary>
Public Class KeypadTests
    <Fact>
    Sub KeyInsertsItsStringAtTheCaretAndMovesTheCaretPastIt()
        Ui.Run(Sub(form)
                   form.Button34.PerformClick()
                   form.Button49.PerformClick()
                   ' With the caret at 1, the next key's three characters go between the two
                   ' letters, and the caret ends at 1 + 3 = 4.
                   form.EditorTextBox.SelectionStart = 1
                   form.Button70.PerformClick()
                   Assert.Equal("കക്കത", form.EditorTextBox.Text)
                   Assert.Equal(4, form.EditorTextBox.SelectionStart)
               End Sub)
    End Sub

    <Fact>
    Sub CaretLandsRightAfterConjunctsSignsAndChillusTypedInsideTheText()
        Ui.Run(Sub(form)
                   form.EditorTextBox.Text = "കത"
                   form.EditorTextBox.SelectionStart = 1
                   Dim keys() As Button = {form.Button111, form.Button150, form.Button87, form.Button147, form.Button132, form.Button152}
                   ' Each caret is the previous one plus the key's length in UTF-16 units: the
                   ' first conjunct adds 5 (1 to 6), single signs add 1, and two-character keys
                   ' add 2.
                   Dim carets() As Integer = {6, 7, 8, 10, 12, 13}
                   For i As Integer = 0 To keys.Length - 1
                       keys(i).PerformClick()
                       Assert.Equal(carets(i), form.EditorTextBox.SelectionStart)
                   Next
                   Assert.Equal("കസ്റ്റൈൻ്യൻറോത", form.EditorTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SpaceDeleteAndNewLineKeys()
        Ui.Run(Sub(form)
                   form.Button34.PerformClick()
                   form.Button163.PerformClick()
                   form.Button49.PerformClick()
                   Assert.Equal("ക ത", form.EditorTextBox.Text)
                   ' Delete removes the last character and the caret stays at the new end, 2.
                   form.Button169.PerformClick()
                   Assert.Equal("ക ", form.EditorTextBox.Text)
                   Assert.Equal(2, form.EditorTextBox.SelectionStart)
                   form.EditorTextBox.SelectionStart = 1
                   ' New line inserts vbCrLf, two characters, so the caret moves from 1 to 3.
                   form.Button170.PerformClick()
                   Assert.Equal("ക" & vbCrLf & " ", form.EditorTextBox.Text)
                   Assert.Equal(3, form.EditorTextBox.SelectionStart)
               End Sub)
    End Sub

    <Fact>
    Sub DeleteTakesTheUnitLeftOfTheCaretWhateverSpacesSurroundTheText()
        Ui.Run(Sub(form)
                   form.EditorTextBox.Text = "  കതക  "
                   ' Caret 4 sits just after ത inside the padded text, so delete removes only ത,
                   ' the caret drops to 3 and the surrounding spaces stay.
                   form.EditorTextBox.SelectionStart = 4
                   form.Button169.PerformClick()
                   Assert.Equal("  കക  ", form.EditorTextBox.Text)
                   Assert.Equal(3, form.EditorTextBox.SelectionStart)

                   ' At caret 0 nothing lies to the left, so delete leaves the text unchanged.
                   form.EditorTextBox.SelectionStart = 0
                   form.Button169.PerformClick()
                   Assert.Equal("  കക  ", form.EditorTextBox.Text)
               End Sub)
    End Sub
End Class
