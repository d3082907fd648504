''' <summary>
''' Types Latin strings into the Manglish box and checks the Malayalam shown in ManglishDispay after
''' each change. One test also checks that a space key press sends the rendering to the editor and
''' clears both Manglish boxes.
''' </summary>
Public Class ManglishTests
    <Fact>
    Sub LatinLettersAreRebuiltInMalayalamAndASpaceSendsThemToTheEditor()
        Ui.Run(Sub(form)
                   form.ManglishTextBox.Text = "kaa"
                   Assert.Equal("കാ", form.ManglishDispay.Text)
                   Ui.Raise(form.ManglishTextBox, "OnKeyPress", New KeyPressEventArgs(" "c))
                   Assert.Equal("കാ ", form.EditorTextBox.Text)
                   Assert.Equal(3, form.EditorTextBox.SelectionStart)
                   Assert.Equal("", form.ManglishDispay.Text)
                   Assert.Equal("", form.ManglishTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub VowelSignsDoubledConsonantsAndHRules()
        ' Each row pairs an input with its expected rendering, covering long vowels, vowel signs,
        ' doubled consonants and h combinations such as th, kh, chh and dhh.
        Dim words(,) As String = {
            {"kee", "കീ"}, {"koo", "കൂ"}, {"ee", "ഈ"}, {"oo", "ഊ"}, {"kakai", "കകൈ"},
            {"amma", "അമ്മ"}, {"kku", "ക്കു"}, {"thatha", "തത"}, {"kh", "ഖ"}, {"nnh", "ണ്ണ"},
            {"chh", "ച്ച"}, {"ksh", "ക്ഷ"}, {"kadhh", "കദ്ധ"}}
        Ui.Run(Sub(form)
                   For i As Integer = 0 To words.GetLength(0) - 1
                       form.ManglishTextBox.Text = words(i, 0)
                       Assert.Equal(words(i, 1), form.ManglishDispay.Text)
                   Next
               End Sub)
    End Sub
End Class
