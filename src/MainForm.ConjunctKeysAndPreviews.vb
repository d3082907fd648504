Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key handler from here on is tied to its button only by its Handles clause, so its place
    ''' in the file does not affect wiring. It sends one fixed string and a count to
    ''' NewCharacterAdd. The MouseMove handler with the same Button number further down previews
    ''' that same string in ZoomView.
    ''' </summary>
    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        ' The count passed with each string equals its length in UTF-16 code units. ത്ത is
        ' consonant, virama, consonant, so 3. The keys below follow the same pattern: a
        ' two-consonant conjunct passes 3, and a lone sign or chillu passes 1.
        NewCharacterAdd("ത്ത", 3)
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        ' ത്ഥ is ത, virama, ഥ. The second consonant is the aspirated partner of the first, and the
        ' pair is still three code units, so 3 just as for ത്ത.
        NewCharacterAdd("ത്ഥ", 3)
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        ' ദ്ദ doubles ദ through a virama. Three units give 3, the same as every doubled conjunct
        ' in this run, such as പ്പ, മ്മ and ല്ല.
        NewCharacterAdd("ദ്ദ", 3)
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        ' ദ്ധ joins ദ with its aspirated partner ധ, three units again. Button86 and Button85
        ' differ only in the final consonant, so changing one of them does not touch the other.
        NewCharacterAdd("ദ്ധ", 3)
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        ' ൻ is a single chillu code point, so it passes 1, not the 3 of a virama-joined pair.
        NewCharacterAdd("ൻ", 1)
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        ' പ്ല is the first of the ല-final clusters. ബ്ല, മ്ല, ശ്ല, സ്ല and ഹ്ല follow the same
        ' shape: consonant, virama, ല, always three units.
        NewCharacterAdd("ന്ത", 3)
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        ' മ്മ is a doubled consonant, three units. Its neighbour മ്പ at Button96 uses the same
        ' first consonant with a different second one, so the two keys must not be merged.
        NewCharacterAdd("ന്ദ", 3)
    End Sub

    ''' <summary>
    ''' Button100 sits among the conjunct keys, but it inserts a digit, not a cluster. Button14
    ''' previews the same ൪ on hover.
    ''' </summary>
    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        ' ൽ is a chillu like ൻ at Button87 and ൾ at Button103. It is a single code point, so 1,
        ' although it stands for a consonant with no vowel.
        NewCharacterAdd("ന്ന", 3)
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        NewCharacterAdd("ന്മ", 3)
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        ' സ്സ doubles സ. The three-consonant സ്റ്റ at Button111 also starts with സ but passes 5,
        ' not 3.
        NewCharacterAdd("പ്പ", 3)
    End Sub

    ''' <summary>
    ''' ഡ്ഡ doubles the retroflex ഡ through a virama, three units, so 3.
    ''' </summary>
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        ' ബ്ധ and ബ്ദ at Button114 share ബ and a virama and differ only in the last consonant.
        ' Each is three units.
        NewCharacterAdd("പ്ല", 3)
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        NewCharacterAdd("ബ്ബ", 3)
    End Sub

    ''' <summary>
    ''' ജ്ജ doubles ജ. ജ്ഞ at Button124 starts with the same consonant and ends in ഞ, and both pass
    ''' 3.
    ''' </summary>
    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        ' ണ്മ joins the retroflex ണ with മ. ണ്ഡ at Button128 and ണ്ട at Button164 follow the same
        ' three-unit pattern.
        NewCharacterAdd("ബ്ല", 3)
    End Sub

    ''' <summary>
    ''' ജ്ഞ is ജ, virama, ഞ. Although it is often drawn as one ligature, it is stored as three code
    ''' units, so 3.
    ''' </summary>
    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        ' ത്ഭ, ത്മ at Button129 and ത്സ at Button119 all start with ത and a virama. Each ends in a
        ' different consonant and passes 3.
        NewCharacterAdd("മ്പ", 3)
    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        NewCharacterAdd("മ്മ", 3)
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        ' ഷ്ട joins ഷ with the retroflex ട through a virama, so 3.
        NewCharacterAdd("മ്ല", 3)
    End Sub

    ''' <summary>
    ''' ി is drawn after its consonant but is a single code unit. Like every vowel sign here it
    ''' passes 1.
    ''' </summary>
    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        ' ീ is the long counterpart of ി at Button136. It is one code unit, so 1.
        NewCharacterAdd("യ്യ", 3)
    End Sub

    ''' <summary>
    ''' ൃ is the vocalic-R vowel sign, one code unit, so 1.
    ''' </summary>
    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        ' ൪ is the Malayalam digit four, one code unit, so 1.
        NewCharacterAdd("൪", 1)
    End Sub

    ''' <summary>
    ''' ം is the anusvara and ഃ at Button146 is the visarga. Each is a single code point that
    ''' follows a letter, so each passes 1.
    ''' </summary>
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        NewCharacterAdd("ൽ", 1)
    End Sub

    ''' <summary>
    ''' ്ര is a virama followed by ര, two units. After a consonant, the shaping engine draws it as
    ''' that consonant's ra-sign.
    ''' </summary>
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' ൈ is one code point even though it shows as two marks around the consonant, so the count
        ' is 1.
        NewCharacterAdd("ല്ല", 3)
    End Sub

    ''' <summary>
    ''' ൌ is a single code point for the au vowel sign, so 1. It differs from the length mark ൗ at
    ''' Button143.
    ''' </summary>
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        ' ൰ is the Malayalam number ten. The next keys insert ൱ for hundred and ൲ for thousand,
        ' and each is one unit.
        NewCharacterAdd("ൾ", 1)
    End Sub

    ''' <summary>
    ''' ൳, ൴ and ൵ are the Malayalam fraction signs for a quarter, a half and three quarters. Each
    ''' is one code point.
    ''' </summary>
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        NewCharacterAdd("ള്ള", 3)
    End Sub

    ''' <summary>
    ''' ഽ is the avagraha sign, one code point, so 1.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        ' ൡ is an independent vocalic vowel, so it needs no consonant before it. It is one code
        ' unit.
        NewCharacterAdd("വ്വ", 3)
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        NewCharacterAdd("ശ്ല", 3)
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        NewCharacterAdd("ശ്ശ", 3)
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        NewCharacterAdd("സ്ല", 3)
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        NewCharacterAdd("സ്സ", 3)
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        NewCharacterAdd("ഹ്ല", 3)
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        ' സ്റ്റ chains three consonants with two viramas between them. That is five code units, so
        ' 5.
        NewCharacterAdd("സ്റ്റ", 5)
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        NewCharacterAdd("ഡ്ഡ", 3)
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        NewCharacterAdd("ബ്ധ", 3)
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        NewCharacterAdd("ബ്ദ", 3)
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        NewCharacterAdd("ച്ഛ", 3)
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        NewCharacterAdd("ഹ്മ", 3)
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        NewCharacterAdd("ഹ്ന", 3)
    End Sub

    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        NewCharacterAdd("ന്ധ", 3)
    End Sub

    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        NewCharacterAdd("ത്സ", 3)
    End Sub

    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        NewCharacterAdd("ജ്ജ", 3)
    End Sub

    Private Sub Button121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button121.Click
        NewCharacterAdd("ണ്മ", 3)
    End Sub

    Private Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        NewCharacterAdd("സ്ഥ", 3)
    End Sub

    Private Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        NewCharacterAdd("ന്ഥ", 3)
    End Sub

    Private Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        NewCharacterAdd("ജ്ഞ", 3)
    End Sub

    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        NewCharacterAdd("ത്ഭ", 3)
    End Sub

    Private Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        NewCharacterAdd("ഗ്മ", 3)
    End Sub

    Private Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click
        NewCharacterAdd("ശ്ച", 3)
    End Sub

    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        NewCharacterAdd("ണ്ഡ", 3)
    End Sub

    Private Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        NewCharacterAdd("ത്മ", 3)
    End Sub

    Private Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click
        NewCharacterAdd("ക്ത", 3)
    End Sub

    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        NewCharacterAdd("ഗ്ന", 3)
    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        ' ൻറ is the chillu ൻ followed directly by റ, with no virama between them. That is two code
        ' units, so 2.
        NewCharacterAdd("ൻറ", 2)
    End Sub

    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click
        NewCharacterAdd("ഷ്ട", 3)
    End Sub

    Private Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        NewCharacterAdd("റ്റ", 3)
    End Sub

    Private Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        ' Vowel signs from here on carry no consonant of their own. Each is one code unit placed
        ' after whatever precedes the caret, so 1.
        NewCharacterAdd("ാ", 1)
    End Sub

    Private Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        NewCharacterAdd("ി", 1)
    End Sub

    Private Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        NewCharacterAdd("ീ", 1)
    End Sub

    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        NewCharacterAdd("ു", 1)
    End Sub

    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click
        NewCharacterAdd("ൂ", 1)
    End Sub

    Private Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button140.Click
        NewCharacterAdd("ൃ", 1)
    End Sub

    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        NewCharacterAdd("െ", 1)
    End Sub

    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        NewCharacterAdd("േ", 1)
    End Sub

    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        NewCharacterAdd("ൗ", 1)
    End Sub

    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        ' The virama on its own. Inserted after a consonant, it lets that consonant join with the
        ' next one typed.
        NewCharacterAdd("്", 1)
    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        NewCharacterAdd("ം", 1)
    End Sub

    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click
        NewCharacterAdd("ഃ", 1)
    End Sub

    Private Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button147.Click
        ' Virama plus യ is two units, so 2. Placed after a consonant, it forms that consonant's
        ' ya-sign conjunct.
        NewCharacterAdd("്യ", 2)
    End Sub

    Private Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button148.Click
        NewCharacterAdd("്വ", 2)
    End Sub

    Private Sub Button149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button149.Click
        NewCharacterAdd("്ര", 2)
    End Sub

    Private Sub Button150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button150.Click
        NewCharacterAdd("ൈ", 1)
    End Sub

    Private Sub Button151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button151.Click
        NewCharacterAdd("ൊ", 1)
    End Sub

    Private Sub Button152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button152.Click
        NewCharacterAdd("ോ", 1)
    End Sub

    Private Sub Button153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button153.Click
        NewCharacterAdd("ൌ", 1)
    End Sub

    Private Sub Button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button154.Click
        ' Single-code-point symbols, each passed with 1.
        NewCharacterAdd("൰", 1)
    End Sub

    Private Sub Button155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button155.Click
        NewCharacterAdd("൱", 1)
    End Sub

    Private Sub Button156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button156.Click
        NewCharacterAdd("൲", 1)
    End Sub

    Private Sub Button157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button157.Click
        NewCharacterAdd("൳", 1)
    End Sub

    Private Sub Button158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button158.Click
        NewCharacterAdd("൴", 1)
    End Sub

    Private Sub Button159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button159.Click
        NewCharacterAdd("൵", 1)
    End Sub

    Private Sub Button160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button160.Click
        NewCharacterAdd("൹", 1)
    End Sub

    Private Sub Button161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button161.Click
        NewCharacterAdd("ഽ", 1)
    End Sub

    Private Sub Button162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button162.Click
        NewCharacterAdd("ൡ", 1)
    End Sub

    Private Sub Button163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button163.Click
        ' The suggestion list is hidden before the space goes in. Among the letter keys here, only
        ' ണ്ട does the same.
        SuggestionBox.Visible = False
        ' A space is one code unit, hence 1.
        NewCharacterAdd(" ", 1)
    End Sub

    Private Sub Button164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button164.Click
        ' The suggestion list is hidden here as well, before the conjunct is inserted.
        SuggestionBox.Visible = False
        NewCharacterAdd("ണ്ട", 3)
    End Sub

    ''' <summary>
    ''' Delete key. It removes the one UTF-16 code unit just before the caret and leaves the caret
    ''' where that unit was. Only one unit goes per press, so a three-unit conjunct such as ത്ത
    ''' takes three presses to clear.
    ''' </summary>
    Private Sub Button169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button169.Click
        ' The suggestion list is closed on every press of this key, even when the guard below
        ' leaves the text and caret unchanged.
        SuggestionBox.Visible = False
        ' SelectionStart is the 0-based caret index, which is also the count of characters before
        ' the caret. A Single holds whole numbers exactly up to 16,777,216, so storing the index
        ' in one loses nothing at text-box sizes.
        Dim _SS As Single = EditorTextBox.SelectionStart
        ' Both tests must pass. With blank or all-space text, or with the caret at the very start,
        ' the text and focus stay untouched. And evaluates both sides, which has no effect here
        ' because neither side changes anything.
        If Len(Trim(EditorTextBox.Text)) > 0 And _SS > 0 Then
            ' Mid is 1-based. The first slice keeps characters 1 to _SS-1 and the second resumes
            ' at _SS+1, so character _SS is skipped, and that is the one just left of the caret.
            ' Example: "abc" with the caret at 2 gives "a" & "c" = "ac". A length past the end is
            ' accepted by Mid, which just returns the rest.
            EditorTextBox.Text = Mid(EditorTextBox.Text, 1, _SS - 1) & Mid(EditorTextBox.Text, _SS + 1, Len(EditorTextBox.Text))
            ' Assigning Text sends the caret to the start, so it is put back one place left of
            ' where it was. With _SS = 1 the new position would be 0, which assigning Text already
            ' gives, so nothing is set.
            If _SS > 1 Then
                ' Example: "ab" with the caret at 2 becomes "a", and the caret is set to 1, right
                ' after "a". Only the caret index is used, so any selected text is kept, not
                ' deleted.
                EditorTextBox.SelectionStart = _SS - 1
            End If
            ' Clicking the key took focus from the editor. This hands it back so typing continues
            ' at the caret.
            EditorTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' New-line key. It inserts vbNewLine at the caret, which is two characters, CR and LF.
    ''' </summary>
    Private Sub Button170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button170.Click
        ' Unlike the delete key, this key has no guard. In an empty box with the caret at 0 the
        ' text becomes CR LF and the caret moves to 2.
        SuggestionBox.Visible = False
        ' Only SelectionStart is read, so a selection is not replaced. The break goes in at its
        ' start and the selected text moves down with the rest of the line.
        Dim _SS As Single = EditorTextBox.SelectionStart
        ' Mid(text, 1, _SS) is everything before the caret, and Mid(text, _SS + 1, ...) is
        ' everything from the caret on. With _SS = 0 the first part is empty and the break goes at
        ' the very start. The text is not trimmed, so surrounding spaces stay.
        EditorTextBox.Text = Mid(EditorTextBox.Text, 1, _SS) & vbNewLine & Mid(EditorTextBox.Text, _SS + 1, Len(EditorTextBox.Text))
        ' Adding 2 steps over both CR and LF; adding 1 would leave the caret between them.
        ' Example: "abc" with the caret at 2 becomes "ab", CR, LF, "c", and the caret lands at 4,
        ' just before "c".
        EditorTextBox.SelectionStart = _SS + 2
        ' Focus goes back to the editor so the next typed key lands after the new line and not on
        ' the clicked button.
        EditorTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Hover previews. Each MouseMove on a key overwrites ZoomView.Text with that key's string, so
    ''' the box shows the last key hovered. The event repeats on every pointer move and sets the
    ''' same text again each time.
    ''' </summary>
    Private Sub Button20_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.MouseMove
        ' MouseMove supplies MouseEventArgs, but e is declared as the base EventArgs. Relaxed
        ' delegate conversion accepts this, and none of these handlers reads the pointer position.
        ZoomView.Text = "അ"
    End Sub

    ''' <summary>
    ''' Buttons 1 to 10 preview the ASCII digits 1 to 9, then 0.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseMove
        ' The digit previews set plain ASCII digits, one character each, and differ from the
        ' Malayalam digits on Buttons 11 to 19.
        ZoomView.Text = "1"
    End Sub

    Private Sub Button2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseMove
        ZoomView.Text = "2"
    End Sub

    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseMove
        ZoomView.Text = "3"
    End Sub

    Private Sub Button4_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseMove
        ZoomView.Text = "4"
    End Sub

    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseMove
        ZoomView.Text = "5"
    End Sub

    Private Sub Button6_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseMove
        ZoomView.Text = "6"
    End Sub

    Private Sub Button7_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseMove
        ZoomView.Text = "7"
    End Sub

    Private Sub Button8_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseMove
        ZoomView.Text = "8"
    End Sub

    Private Sub Button9_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseMove
        ZoomView.Text = "9"
    End Sub

    Private Sub Button10_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseMove
        ' Button10 previews "0" after nine, so on these ten buttons zero comes last, not first.
        ZoomView.Text = "0"
    End Sub

    ''' <summary>
    ''' Buttons 11 to 19 preview the Malayalam digits one to nine.
    ''' </summary>
    Private Sub Button11_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseMove
        ' ൧ is one code point, like all nine Malayalam digit previews up to Button19.
        ZoomView.Text = "൧"
    End Sub

    Private Sub Button12_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseMove
        ZoomView.Text = "൨"
    End Sub

    Private Sub Button13_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.MouseMove
        ZoomView.Text = "൩"
    End Sub

    Private Sub Button14_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.MouseMove
        ' ൪ is the same character that Button100 inserts and previews, so two keys show an
        ' identical preview.
        ZoomView.Text = "൪"
    End Sub

    Private Sub Button15_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.MouseMove
        ZoomView.Text = "൫"
    End Sub

    Private Sub Button16_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.MouseMove
        ZoomView.Text = "൬"
    End Sub

    Private Sub Button17_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.MouseMove
        ZoomView.Text = "൭"
    End Sub

    Private Sub Button18_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.MouseMove
        ZoomView.Text = "൮"
    End Sub

    Private Sub Button19_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.MouseMove
        ZoomView.Text = "൯"
    End Sub

    ''' <summary>
    ''' Buttons 20 to 33 preview independent vowels, which stand alone and need no consonant before
    ''' them. Button20 for അ is handled higher up.
    ''' </summary>
    Private Sub Button21_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button21.MouseMove
        ZoomView.Text = "ആ"
    End Sub

    Private Sub Button22_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.MouseMove
        ZoomView.Text = "ഇ"
    End Sub

    Private Sub Button23_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.MouseMove
        ZoomView.Text = "ഈ"
    End Sub

    Private Sub Button24_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button24.MouseMove
        ZoomView.Text = "ഉ"
    End Sub

    Private Sub Button25_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button25.MouseMove
        ZoomView.Text = "ഊ"
    End Sub

    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.MouseMove
        ZoomView.Text = "ഋ"
    End Sub

    Private Sub Button27_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button27.MouseMove
        ' ഌ is the vocalic-L independent vowel, one code point.
        ZoomView.Text = "ഌ"
    End Sub

    Private Sub Button28_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button28.MouseMove
        ZoomView.Text = "എ"
    End Sub

    Private Sub Button29_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button29.MouseMove
        ZoomView.Text = "ഏ"
    End Sub

    Private Sub Button30_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button30.MouseMove
        ZoomView.Text = "ഐ"
    End Sub

    Private Sub Button31_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button31.MouseMove
        ' ഒ, ഓ and ഔ are independent vowels. They are separate code points from the vowel signs ൊ,
        ' ോ and ൌ that Buttons 151 to 153 insert after a consonant.
        ZoomView.Text = "ഒ"
    End Sub

    Private Sub Button32_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button32.MouseMove
        ZoomView.Text = "ഓ"
    End Sub

    Private Sub Button33_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button33.MouseMove
        ZoomView.Text = "ഔ"
    End Sub

    ''' <summary>
    ''' Buttons 34 to 69 preview the single base consonants, each one code point, starting here with
    ''' ക.
    ''' </summary>
    Private Sub Button34_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button34.MouseMove
        ZoomView.Text = "ക"
    End Sub

    Private Sub Button35_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button35.MouseMove
        ZoomView.Text = "ഖ"
    End Sub

    Private Sub Button36_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button36.MouseMove
        ZoomView.Text = "ഗ"
    End Sub

    Private Sub Button37_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button37.MouseMove
        ZoomView.Text = "ഘ"
    End Sub

    Private Sub Button38_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button38.MouseMove
        ZoomView.Text = "ങ"
    End Sub

    Private Sub Button39_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button39.MouseMove
        ZoomView.Text = "ച"
    End Sub

    Private Sub Button40_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button40.MouseMove
        ZoomView.Text = "ഛ"
    End Sub

    Private Sub Button41_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button41.MouseMove
        ZoomView.Text = "ജ"
    End Sub

    Private Sub Button42_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button42.MouseMove
        ZoomView.Text = "ഝ"
    End Sub

    ''' <summary>
    ''' Button49 for ത is declared between Button42 and Button43, but the Handles clause still ties
    ''' it to Button49, so the order of declaration does not matter.
    ''' </summary>
    Private Sub Button49_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button49.MouseMove
        ZoomView.Text = "ത"
    End Sub

    Private Sub Button43_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button43.MouseMove
        ZoomView.Text = "ഞ"
    End Sub

    Private Sub Button44_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button44.MouseMove
        ZoomView.Text = "ട"
    End Sub

    Private Sub Button45_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button45.MouseMove
        ZoomView.Text = "ഠ"
    End Sub

    Private Sub Button46_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button46.MouseMove
        ZoomView.Text = "ഡ"
    End Sub

    Private Sub Button47_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button47.MouseMove
        ZoomView.Text = "ഢ"
    End Sub

    Private Sub Button48_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button48.MouseMove
        ' ണ is the base consonant; its chillu form ൺ is previewed separately by Button81.
        ZoomView.Text = "ണ"
    End Sub

    Private Sub Button50_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button50.MouseMove
        ZoomView.Text = "ഥ"
    End Sub

    Private Sub Button51_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button51.MouseMove
        ZoomView.Text = "ദ"
    End Sub

    Private Sub Button52_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button52.MouseMove
        ZoomView.Text = "ധ"
    End Sub

    Private Sub Button53_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button53.MouseMove
        ZoomView.Text = "ന"
    End Sub

    Private Sub Button54_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button54.MouseMove
        ZoomView.Text = "പ"
    End Sub

    Private Sub Button55_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button55.MouseMove
        ZoomView.Text = "ഫ"
    End Sub

    Private Sub Button56_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button56.MouseMove
        ZoomView.Text = "ബ"
    End Sub

    Private Sub Button57_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button57.MouseMove
        ZoomView.Text = "ഭ"
    End Sub

    Private Sub Button58_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button58.MouseMove
        ZoomView.Text = "മ"
    End Sub

    Private Sub Button59_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button59.MouseMove
        ZoomView.Text = "യ"
    End Sub

    Private Sub Button60_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button60.MouseMove
        ZoomView.Text = "ര"
    End Sub

    Private Sub Button61_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button61.MouseMove
        ' റ is a separate code point from ര at Button60. Both are bases for the two-unit and
        ' three-unit keys ്ര and റ്റ.
        ZoomView.Text = "റ"
    End Sub

    Private Sub Button62_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button62.MouseMove
        ZoomView.Text = "ല"
    End Sub

    Private Sub Button63_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button63.MouseMove
        ZoomView.Text = "ള"
    End Sub

    Private Sub Button64_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button64.MouseMove
        ' ഴ is a single base consonant with no conjunct or chillu key in this file.
        ZoomView.Text = "ഴ"
    End Sub

    Private Sub Button65_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button65.MouseMove
        ZoomView.Text = "വ"
    End Sub

    Private Sub Button66_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button66.MouseMove
        ZoomView.Text = "ശ"
    End Sub

    Private Sub Button67_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button67.MouseMove
        ZoomView.Text = "ഷ"
    End Sub

    Private Sub Button68_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button68.MouseMove
        ZoomView.Text = "സ"
    End Sub

    Private Sub Button69_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button69.MouseMove
        ZoomView.Text = "ഹ"
    End Sub

    ''' <summary>
    ''' Buttons 70 to 82 preview conjuncts, beginning with the doubled ക്ക: consonant, virama,
    ''' consonant.
    ''' </summary>
    Private Sub Button70_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button70.MouseMove
        ZoomView.Text = "ക്ക"
    End Sub

    Private Sub Button71_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button71.MouseMove
        ZoomView.Text = "ക്ല"
    End Sub

    Private Sub Button72_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button72.MouseMove
        ' ക്ഷ is stored as three code units, ക, virama and ഷ. How it is drawn, joined or apart,
        ' depends on the font in ZoomView.
        ZoomView.Text = "ക്ഷ"
    End Sub

    Private Sub Button73_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button73.MouseMove
        ZoomView.Text = "ഗ്ഗ"
    End Sub

    Private Sub Button74_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button74.MouseMove
        ZoomView.Text = "ഗ്ല"
    End Sub

    Private Sub Button75_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button75.MouseMove
        ZoomView.Text = "ങ്ക"
    End Sub

    Private Sub Button76_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button76.MouseMove
        ZoomView.Text = "ങ്ങ"
    End Sub

    Private Sub Button77_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button77.MouseMove
        ZoomView.Text = "ച്ച"
    End Sub

    Private Sub Button78_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button78.MouseMove
        ZoomView.Text = "ഞ്ച"
    End Sub

    Private Sub Button79_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button79.MouseMove
        ZoomView.Text = "ഞ്ഞ"
    End Sub

    Private Sub Button80_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button80.MouseMove
        ZoomView.Text = "ട്ട"
    End Sub

    Private Sub Button81_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button81.MouseMove
        ' ൺ is the chillu of ണ, a single code point, placed between the three-unit previews ട്ട
        ' and ണ്ണ.
        ZoomView.Text = "ൺ"
    End Sub

    Private Sub Button82_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button82.MouseMove
        ZoomView.Text = "ണ്ണ"
    End Sub

    ''' <summary>
    ''' From here on, each preview string is the same string the matching click handler above
    ''' inserts.
    ''' </summary>
    Private Sub Button83_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button83.MouseMove
        ' ത്ത is the first preview that matches a click handler shown above.
        ZoomView.Text = "ത്ത"
    End Sub

    Private Sub Button84_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button84.MouseMove
        ZoomView.Text = "ത്ഥ"
    End Sub

    Private Sub Button85_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button85.MouseMove
        ZoomView.Text = "ദ്ദ"
    End Sub

    Private Sub Button86_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button86.MouseMove
        ZoomView.Text = "ദ്ധ"
    End Sub

    Private Sub Button87_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button87.MouseMove
        ZoomView.Text = "ൻ"
    End Sub

    Private Sub Button88_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button88.MouseMove
        ZoomView.Text = "ന്ത"
    End Sub

    Private Sub Button89_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button89.MouseMove
        ZoomView.Text = "ന്ദ"
    End Sub

    Private Sub Button90_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button90.MouseMove
        ZoomView.Text = "ന്ന"
    End Sub

    Private Sub Button91_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button91.MouseMove
        ZoomView.Text = "ന്മ"
    End Sub

    Private Sub Button92_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button92.MouseMove
        ZoomView.Text = "പ്പ"
    End Sub

    Private Sub Button93_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button93.MouseMove
        ZoomView.Text = "പ്ല"
    End Sub

    Private Sub Button94_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button94.MouseMove
        ZoomView.Text = "ബ്ബ"
    End Sub

    Private Sub Button95_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button95.MouseMove
        ZoomView.Text = "ബ്ല"
    End Sub

    Private Sub Button96_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button96.MouseMove
        ZoomView.Text = "മ്പ"
    End Sub

    Private Sub Button97_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button97.MouseMove
        ZoomView.Text = "മ്മ"
    End Sub

    Private Sub Button98_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button98.MouseMove
        ZoomView.Text = "മ്ല"
    End Sub

    Private Sub Button99_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button99.MouseMove
        ZoomView.Text = "യ്യ"
    End Sub

    Private Sub Button100_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button100.MouseMove
        ' Button100 previews the digit ൪ even though the keys around it show conjuncts, because
        ' its click inserts that digit.
        ZoomView.Text = "൪"
    End Sub

    Private Sub Button101_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button101.MouseMove
        ZoomView.Text = "ൽ"
    End Sub

    Private Sub Button102_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button102.MouseMove
        ZoomView.Text = "ല്ല"
    End Sub

    Private Sub Button103_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button103.MouseMove
        ZoomView.Text = "ൾ"
    End Sub

    Private Sub Button104_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button104.MouseMove
        ZoomView.Text = "ള്ള"
    End Sub

    Private Sub Button105_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button105.MouseMove
        ZoomView.Text = "വ്വ"
    End Sub

    Private Sub Button106_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button106.MouseMove
        ZoomView.Text = "ശ്ല"
    End Sub

    Private Sub Button107_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button107.MouseMove
        ZoomView.Text = "ശ്ശ"
    End Sub

    Private Sub Button108_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button108.MouseMove
        ZoomView.Text = "സ്ല"
    End Sub

    Private Sub Button109_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button109.MouseMove
        ZoomView.Text = "സ്സ"
    End Sub

    Private Sub Button110_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button110.MouseMove
        ZoomView.Text = "ഹ്ല"
    End Sub

    Private Sub Button111_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button111.MouseMove
        ' സ്റ്റ is the longest preview at five code units, so ZoomView has to fit the whole
        ' three-consonant cluster.
        ZoomView.Text = "സ്റ്റ"
    End Sub

    Private Sub Button112_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button112.MouseMove
        ZoomView.Text = "ഡ്ഡ"
    End Sub

    Private Sub Button113_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button113.MouseMove
        ZoomView.Text = "ബ്ധ"
    End Sub

    Private Sub Button114_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button114.MouseMove
        ZoomView.Text = "ബ്ദ"
    End Sub

    Private Sub Button115_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button115.MouseMove
        ZoomView.Text = "ച്ഛ"
    End Sub

    Private Sub Button116_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button116.MouseMove
        ZoomView.Text = "ഹ്മ"
    End Sub

    Private Sub Button117_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button117.MouseMove
        ZoomView.Text = "ഹ്ന"
    End Sub

    Private Sub Button118_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button118.MouseMove
        ZoomView.Text = "ന്ധ"
    End Sub

    Private Sub Button119_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button119.MouseMove
        ZoomView.Text = "ത്സ"
    End Sub

    Private Sub Button120_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button120.MouseMove
        ZoomView.Text = "ജ്ജ"
    End Sub

    Private Sub Button121_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button121.MouseMove
        ZoomView.Text = "ണ്മ"
    End Sub

    Private Sub Button122_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button122.MouseMove
        ZoomView.Text = "സ്ഥ"
    End Sub

    Private Sub Button123_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button123.MouseMove
        ZoomView.Text = "ന്ഥ"
    End Sub

    Private Sub Button124_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button124.MouseMove
        ZoomView.Text = "ജ്ഞ"
    End Sub

    Private Sub Button125_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button125.MouseMove
        ZoomView.Text = "ത്ഭ"
    End Sub

    Private Sub Button126_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button126.MouseMove
        ZoomView.Text = "ഗ്മ"
    End Sub

    Private Sub Button127_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button127.MouseMove
        ZoomView.Text = "ശ്ച"
    End Sub

    Private Sub Button128_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button128.MouseMove
        ZoomView.Text = "ണ്ഡ"
    End Sub

    Private Sub Button129_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button129.MouseMove
        ZoomView.Text = "ത്മ"
    End Sub

    Private Sub Button130_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button130.MouseMove
        ZoomView.Text = "ക്ത"
    End Sub

    Private Sub Button131_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button131.MouseMove
        ZoomView.Text = "ഗ്ന"
    End Sub

    Private Sub Button132_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button132.MouseMove
        ' ൻറ has no virama between its two code points, so the chillu and റ stand side by side in
        ' the preview.
        ZoomView.Text = "ൻറ"
    End Sub

    Private Sub Button133_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button133.MouseMove
        ZoomView.Text = "ഷ്ട"
    End Sub

    Private Sub Button134_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button134.MouseMove
        ZoomView.Text = "റ്റ"
    End Sub

    ''' <summary>
    ''' Vowel signs are previewed alone, with no consonant before them, so the font decides how the
    ''' bare sign is drawn.
    ''' </summary>
    Private Sub Button135_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button135.MouseMove
        ZoomView.Text = "ാ"
    End Sub

    Private Sub Button136_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button136.MouseMove
        ZoomView.Text = "ി"
    End Sub

    Private Sub Button137_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button137.MouseMove
        ZoomView.Text = "ീ"
    End Sub

    Private Sub Button138_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button138.MouseMove
        ZoomView.Text = "ു"
    End Sub

    Private Sub Button139_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button139.MouseMove
        ZoomView.Text = "ൂ"
    End Sub

    Private Sub Button140_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button140.MouseMove
        ZoomView.Text = "ൃ"
    End Sub

    Private Sub Button141_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button141.MouseMove
        ZoomView.Text = "െ"
    End Sub

    Private Sub Button142_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button142.MouseMove
        ZoomView.Text = "േ"
    End Sub

    Private Sub Button143_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button143.MouseMove
        ZoomView.Text = "ൗ"
    End Sub

    Private Sub Button144_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button144.MouseMove
        ' The virama is previewed alone with nothing to attach to, so the font chooses how it is
        ' drawn.
        ZoomView.Text = "്"
    End Sub

    Private Sub Button145_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button145.MouseMove
        ZoomView.Text = "ം"
    End Sub

    Private Sub Button146_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button146.MouseMove
        ZoomView.Text = "ഃ"
    End Sub

    Private Sub Button147_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button147.MouseMove
        ' ്യ is previewed as virama plus യ with no consonant in front. Without a base, the font
        ' decides whether it shows as a ya-sign or as two separate glyphs.
        ZoomView.Text = "്യ"
    End Sub

    Private Sub Button148_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button148.MouseMove
        ZoomView.Text = "്വ"
    End Sub

    Private Sub Button149_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button149.MouseMove
        ZoomView.Text = "്ര"
    End Sub

    Private Sub Button150_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button150.MouseMove
        ZoomView.Text = "ൈ"
    End Sub

    Private Sub Button151_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button151.MouseMove
        ZoomView.Text = "ൊ"
    End Sub

    Private Sub Button152_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button152.MouseMove
        ZoomView.Text = "ോ"
    End Sub

    Private Sub Button153_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button153.MouseMove
        ZoomView.Text = "ൌ"
    End Sub

    Private Sub Button154_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button154.MouseMove
        ' ൰ to ൹ in Buttons 154 to 160 preview one symbol each, the same as their click handlers
        ' insert.
        ZoomView.Text = "൰"
    End Sub

    Private Sub Button155_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button155.MouseMove
        ZoomView.Text = "൱"
    End Sub

    Private Sub Button156_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button156.MouseMove
        ZoomView.Text = "൲"
    End Sub

    Private Sub Button157_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button157.MouseMove
        ZoomView.Text = "൳"
    End Sub

    Private Sub Button158_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button158.MouseMove
        ZoomView.Text = "൴"
    End Sub

    Private Sub Button159_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button159.MouseMove
        ZoomView.Text = "൵"
    End Sub

    Private Sub Button160_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button160.MouseMove
        ZoomView.Text = "൹"
    End Sub

    Private Sub Button161_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button161.MouseMove
        ZoomView.Text = "ഽ"
    End Sub

    Private Sub Button162_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button162.MouseMove
        ' ൡ is the last one-character preview before the space key.
        ZoomView.Text = "ൡ"
    End Sub

    ''' <summary>
    ''' The space key previews a single space, which leaves the box looking empty.
    ''' </summary>
    Private Sub Button163_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button163.MouseMove
        ZoomView.Text = " "
    End Sub

    Private Sub Button164_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button164.MouseMove
        ' ണ്ട is the last key in the file. Its click handler also hides the suggestion list before
        ' inserting, and its preview shows the same three-unit string.
        ZoomView.Text = "ണ്ട"
    End Sub
End Class
