' Transliterates Latin-letter input typed into ManglishTextBox into Malayalam script shown in
' ManglishDispay, rebuilding the whole output on every text change. One handler walks the trimmed
' input a character at a time, and each character selects a branch. Rules inside the branch look
' back at the one or two preceding input characters. They rewrite the end of the output by cutting
' a fixed number of UTF-16 units and appending replacement text. Rules in one branch run in order,
' and a later rule often cuts what an earlier rule in the same step just wrote, so the cut counts
' and the rule order depend on each other.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "ManglishTyping"
    ''' <summary>
    ''' Runs on every TextChanged of ManglishTextBox, so the display always reflects only the
    ''' current input text and not the sequence of edits that produced it. Positions are 1-based, as
    ''' Mid and Len use them, and every length counted on the display is in UTF-16 units. Each
    ''' Malayalam letter, vowel sign and the virama ് used here is a single unit, so ക്ക counts as
    ''' 3.
    ''' </summary>
    Private Sub ManglishTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManglishTextBox.TextChanged

        ' MS marks that some rule in the current character's branch has already written output,
        ' which suppresses that branch's default append. MVF is cleared for each character and set
        ' to 1 when the branch ends with MS = 1, so it stays 0 when the character matched no
        ' branch or no rule fired.
        Dim MF, MVF, MC, MS As Single

        ' Leading and trailing spaces are dropped, so the loop bound and every look-back index
        ' refer to positions in this trimmed string. Inner spaces remain and, having no branch,
        ' produce no output.
        Dim MST As String = Microsoft.VisualBasic.Trim(ManglishTextBox.Text)
        ' Clearing first makes each run a full rebuild. Every rule below edits the tail of this
        ' text as the characters before it left it, so nothing from an earlier keystroke survives.
        ManglishDispay.Text = ""
        MF = 0
        MC = 0
        ' Q walks input positions 1 to length and only ever takes whole values, although it is a
        ' Single. An empty input skips the loop and leaves the display empty. Characters with no
        ' branch, such as c, x, digits or punctuation, write nothing themselves.
        For Q As Single = 1 To Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(MST))
            MVF = 0
            ' For a, a leading position writes അ. After a consonant letter such as k no rule
            ' fires, so ka stays ക and the consonant keeps its inherent vowel.
            If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "a" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "അ"
                    MS = 1
                End If
                ' A second a at Q = 2 turns the അ written at Q = 1 into ആ: the one unit is cut and
                ' ആ appended, so aa gives ആ. The Q = 2 test confines this rule to the start of the
                ' input.
                If Q = 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "a" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ആ"
                        MS = 1
                    End If
                End If
                ' "ia" turns the vowel sign of "i" into the y-conjunct sign. For "kia" the display
                ' goes ക, then കി; then the final ി is cut and ്യ added, giving ക്യ. At the start
                ' the "i" wrote the letter ഇ, which stays.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "i" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "്യ"
                        MS = 1
                    End If
                End If
                ' ea at the start replaces the എ written by the leading e with ഏ, using the same
                ' cut-one-and-append step.
                If Q = 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "e" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഏ"
                        MS = 1
                    End If
                End If
                ' A doubled a later in the input adds the vowel sign ാ without cutting, because
                ' the first a wrote nothing there. For kaa, Q = 1 gives ക, Q = 2 leaves it, and Q
                ' = 3 sees a before it and gives കാ.
                If Q > 2 Then
                    If MS = 0 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "a" Then
                            ManglishDispay.Text = ManglishDispay.Text & "ാ"
                            MS = 1
                        End If
                    End If
                End If
                ' MVF tells the end of the loop whether this character produced output; an a that
                ' fired no rule leaves it at 0.
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "e" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "എ"
                    MS = 1
                End If
                ' ee at the start: the എ from Q = 1 is cut and ഈ appended.
                If Q = 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "e" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഈ"
                        MS = 1
                    End If
                End If
                ' A doubled e after a consonant swaps the sign the first e appended. For kee, Q =
                ' 1 gives ക, Q = 2 finds no rule and appends െ to give കെ, and Q = 3 cuts that one
                ' unit and appends ീ, giving കീ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "e" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ീ"
                        MS = 1
                    End If
                End If
                ' Default for e when no earlier rule fired, so ke gives കെ and, at Q = 2, ae gives
                ' അെ.
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "െ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "u" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഉ"
                    MS = 1
                End If
                ' ou at the start: the ഒ written by the leading o is cut and ഔ takes its place.
                If Q = 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "o" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഔ"
                        MS = 1
                    End If
                End If
                ' No unit is cut because a after a consonant wrote nothing: kau goes ക, ക, then
                ' കൗ. Mid with the full length returns the display unchanged, so this is a plain
                ' append.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "a" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text))) & "ൗ"
                        MS = 1
                    End If
                End If
                ' Default vowel sign for u, so ku gives കു.
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ു"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "i" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഇ"
                    MS = 1
                End If
                ' ai at the start cuts the അ from Q = 1 and appends ഐ.
                If Q = 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "a" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഐ"
                        MS = 1
                    End If
                End If
                ' Appended without a cut since the a wrote nothing: kai goes ക, ക, കൈ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "a" Then
                        ManglishDispay.Text = ManglishDispay.Text & "ൈ"
                        MS = 1
                    End If
                End If
                ' Default, so ki gives കി. The a branch cuts exactly one unit when it handles ia,
                ' so it depends on this sign staying a single unit.
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ി"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "o" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഒ"
                    MS = 1
                End If
                ' oo at the start cuts ഒ and appends ഊ.
                If Q = 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "o" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഊ"
                        MS = 1
                    End If
                End If
                ' For koo, Q = 2 appends ൊ, giving കൊ. Q = 3 cuts that unit and appends ൂ, giving
                ' കൂ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "o" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ൂ"
                        MS = 1
                    End If
                End If
                ' Default vowel sign for o, so ko gives കൊ.
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ൊ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "k" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ക"
                    MS = 1
                End If
                ' The Q > 1 guard matters here and in every look-back rule: Mid raises an
                ' ArgumentException when its start is 0, which Q - 1 would be at the first
                ' position. Rules that read Q - 2 use Q > 2 for the same reason.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "k" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ക്ക"
                        MS = 1
                    End If
                End If
                ' Fallback append for k after anything but k, so ak gives അക.
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ക"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "h" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഹ"
                    MS = 1
                End If
                ' kh: the ക from k is cut and ഖ appended. The next single-letter rules work the
                ' same way for gh and nh, giving ഘ and ണ.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "k" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഖ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "g" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഘ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ണ"
                        MS = 1
                    End If
                End If
                ' th: the ട from t becomes ത. The tth, nth, sth, dth and kth rules further down
                ' all start from this result.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ത"
                        MS = 1
                    End If
                End If
                ' dh turns ഡ into ദ, the base that the ddh and tdh rules below refine.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "d" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ദ"
                        MS = 1
                    End If
                End If
                ' For ddh, the display holds ഢ from dd by Q = 3. The dh rule above has just cut it
                ' and written ദ, and this rule cuts that one unit and appends ദ്ദ, leaving ദ്ദ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "d" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "d" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ദ്ദ"
                        MS = 1
                    End If
                End If
                ' For tth, tt left ട്ട (3 units), and the th rule above cut one unit and appended
                ' ത, giving ട്ത, still 3 units. Cutting 3 here removes all of it, and ത്ത is
                ' appended. The count must match the length that earlier rule leaves.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "t" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "ത്ത"
                        MS = 1
                    End If
                End If
                ' For tdh, td wrote ഝ, the dh rule above replaced it with ദ, and this rule cuts
                ' that unit and appends ഥ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "d" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "t" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഥ"
                        MS = 1
                    End If
                End If
                ' No branch handles c, so c writes nothing and only shapes the letter after it.
                ' Nothing is cut here for that reason: ach goes അ, അ, then അച. When c opens the
                ' input the display is still empty, so the Else sets it to ച and ch gives ച.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "c" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 0 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text))) & "ച"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ച"
                            MS = 1
                        End If
                    End If
                End If
                ' For cch, neither c wrote anything. The c rule above has just produced ച, and
                ' this rule cuts it and appends ഛ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "c" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "c" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 0 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഛ"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ഛ"
                            MS = 1
                        End If
                    End If
                End If
                ' For chh, the first h produced ച. The second h sees h then c behind it, cuts that
                ' ച and appends ച്ച.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "h" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "c" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 0 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ച്ച"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ച്ച"
                            MS = 1
                        End If
                    End If
                End If
                ' For nch, n wrote ന, c wrote nothing, and the c rule above appended ച, so the
                ' display ends in നച, 2 units. Cutting 2 and appending gives ഞ്ച. Len > 1 keeps
                ' the Mid length from going negative, which Mid rejects with an exception. With 1
                ' unit or fewer, the whole display is replaced.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "c" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ഞ്ച"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ഞ്ച"
                            MS = 1
                        End If
                    End If
                End If
                ' zch works like nch: z wrote ശ, the c rule made ശച, and both units give way to
                ' ശ്ച.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "c" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "z" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ശ്ച"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ശ്ച"
                            MS = 1
                        End If
                    End If
                End If
                ' For nnh, nn left ന്ന (3 units), and the nh rule above cut one unit and appended
                ' ണ, giving ന്ണ. Cutting all 3 leaves room for ണ്ണ. Len > 2 covers the three-unit
                ' cut; below that, the display is set to ണ്ണ outright.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 2 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "ണ്ണ"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ണ്ണ"
                            MS = 1
                        End If
                    End If
                End If
                ' For "dhh" the display ends in the ദ that "dh" wrote, and that one unit is cut.
                ' With ദ alone the Else branch sets the whole display to ദ്ധ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "h" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "d" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ദ്ധ"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ദ്ധ"
                            MS = 1
                        End If
                    End If
                End If
                ' For nth, nt wrote ൯റ (2 units), and the th rule above turned its last unit into
                ' ത, giving ൯ത. This rule cuts both units and appends ന്ത.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ന്ത"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ന്ത"
                            MS = 1
                        End If
                    End If
                End If
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "d" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ന്ദ"
                            MS = 1
                        Else
                            ManglishDispay.Text = "ന്ദ"
                            MS = 1
                        End If
                    End If
                End If
                ' For sth, st wrote സ്റ്റ, 5 units, and the th rule above cut one and appended ത,
                ' leaving സ്റ്ത, again 5 units. Cutting 5 and appending gives സ്ഥ. Len > 4 keeps
                ' the cut inside the text, and with no Else a shorter display keeps what the
                ' earlier rule wrote.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "s" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 4 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 5) & "സ്ഥ"
                            MS = 1
                        End If
                    End If
                End If
                ' bh and, in the next block, sh swap the letter the first consonant wrote: ബ
                ' becomes ഭ and സ becomes ഷ.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "b" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഭ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "s" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഷ"
                        MS = 1
                    End If
                End If
                ' lh gives ള by replacing ല. The nested check then handles llh: ll left ല്ല, the
                ' cut above made it ല്ള, and cutting all 3 units gives ള്ള.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "l" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ള"
                        MS = 1
                    End If
                    If Q > 2 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "l" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "l" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "ള്ള"
                            MS = 1
                        End If
                    End If
                End If
                ' zh turns ശ into ഴ, and the next block turns the ര from r into റ.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "z" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഴ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "r" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "റ"
                        MS = 1
                    End If
                End If
                ' For dth, d wrote ഡ, t appended ട, and the th rule above changed that to ത,
                ' leaving ഡത. Both units are cut and ധ appended.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "d" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ധ"
                        MS = 1
                    End If
                End If
                ' For ksh, k wrote ക, s appended സ, and the sh rule above made it ഷ, leaving കഷ.
                ' Both units are replaced by ക്ഷ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "s" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "k" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ക്ഷ"
                        MS = 1
                    End If
                End If
                ' For kth, the th rule above leaves കത, 2 units, which become ക്ത. Len > 1 keeps
                ' the two-unit cut within the text.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "k" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ക്ത"
                            MS = 1
                        End If
                    End If
                End If
                ' For nkh, n wrote ന, k has no rule for a preceding n and appended ക, and the kh
                ' rule made it ഖ. The two units നഖ become ങ്ക.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "k" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ങ്ക"
                        MS = 1
                    End If
                End If
                ' Lh after a consonant: kLh goes ക, then കൽ, then the ൽ is cut and ്ല appended,
                ' giving ക്ല.
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "L" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "്ല"
                        MS = 1
                    End If
                End If
                ' Default for h when no rule matched, so ah gives അഹ. The Q = 1 case has already
                ' written ഹ and set MS, so the letter is not doubled.
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഹ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "g" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഗ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "g" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഗ്ഗ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ങ്ങ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഗ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "j" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ജ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "j" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ജ്ജ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഞ"
                        MS = 1
                    End If
                End If
                ' For njj, nj left ഞ, and the jj rule above cut it and appended ജ്ജ (3 units).
                ' Cutting all 3 gives ഞ്ഞ. The length check comes first, so the cut never asks Mid
                ' for a negative length.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 2 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "j" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "ഞ്ഞ"
                            MS = 1
                        End If
                    End If
                End If
                ' For jnj, j wrote ജ, n appended ന giving ജന, and the nj rule above made that ജഞ.
                ' Both units are replaced by ജ്ഞ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "j" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ജ്ഞ"
                            MS = 1
                        End If
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ജ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "d" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഡ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "d" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഢ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ണ്ട"
                        MS = 1
                    End If
                End If
                ' For ddd, the dd rule above has just replaced the previous ഢ with ഢ again. This
                ' rule cuts that unit and appends ഠ, so ddd gives ഠ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "d" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "d" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഠ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഝ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "b" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ബ്ദ"
                        MS = 1
                    End If
                End If
                ' For bdd, bd left ബ്ദ, and the dd rule above cut its last unit, giving ബ്ഢ.
                ' Cutting all 3 units gives ബ്ധ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 2 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "d" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "b" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "ബ്ധ"
                            MS = 1
                        End If
                    End If
                End If
                ' For ttd, tt left ട്ട, the td rule above made it ട്ഝ, and the 3 units become ത്ഥ.
                ' The dtd check sits inside this Q > 2 block but outside the Len > 2 test, so it
                ' applies its own length check.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 2 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "t" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "ത്ഥ"
                            MS = 1
                        End If
                    End If
                    ' For dtd, d wrote ഡ, t appended ട, and the td rule above made that ഡഝ. Both
                    ' units become ഡ്ഡ.
                    If Q > 2 Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                            If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "d" Then
                                ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ഡ്ഡ"
                                MS = 1
                            End If
                        End If
                    End If
                End If
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "d" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ന്ധ"
                            MS = 1
                        End If
                    End If
                End If
                ' For nhd, nh already replaced ന with ണ. A d after h matches no single-letter
                ' rule, so this rule cuts ണ and appends ണ്ഡ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 0 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "h" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ണ്ഡ"
                            MS = 1
                        End If
                    End If
                End If
                ' For ntd, nt wrote ൯റ, the td rule above changed its last unit to ഝ, and both
                ' units become ന്ഥ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 1 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ന്ഥ"
                            MS = 1
                        End If
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഡ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "t" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ട"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ട്ട"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "൯റ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "s" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "സ്റ്റ"
                        MS = 1
                    End If
                End If
                ' For sht, sh left ഷ. A t after h matches no single-letter rule, so this rule
                ' replaces ഷ with ഷ്ട.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 0 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "h" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "s" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഷ്ട"
                            MS = 1
                        End If
                    End If
                End If
                ' For ttt, tt left ട്ട, and the tt rule above cut one unit and appended ട്ട again,
                ' giving ട്ട്ട, 5 units. Cutting all 5 and appending gives റ്റ. Len > 4 keeps the
                ' five-unit cut within the text.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 4 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "t" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 5) & "റ്റ"
                            MS = 1
                        End If
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ട"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If

            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "n" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ന"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ന്ന"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "h" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഹ്ന"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "g" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഗ്ന"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ന"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "p" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "പ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "p" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "പ്പ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "m" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "മ്പ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "പ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If

            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "f" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഫ"
                    MS = 1
                End If

                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ഫ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "b" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ബ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "b" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ബ്ബ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "t" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ത്ഭ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ബ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "m" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "മ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "m" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "m" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "മ്മ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "m" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "h" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഹ്മ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "m" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "n" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ന്മ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "m" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "g" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ഗ്മ"
                        MS = 1
                    End If
                End If
                ' For nhm, nh left ണ, and the hm rule above cut it and appended ഹ്മ (3 units).
                ' Cutting those 3 units gives ണ്മ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 2 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "h" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "n" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "ണ്മ"
                            MS = 1
                        End If
                    End If
                End If
                ' For thm, th left ത, the hm rule turned it into ഹ്മ, and the 3 units become ത്മ.
                If Q > 2 Then
                    If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 2 Then
                        If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "h" And Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 2, 1) = "t" Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "ത്മ"
                            MS = 1
                        End If
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "മ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "y" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "യ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "y" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "യ്യ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "യ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If

            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "r" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ര"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "r" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "൪"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "R" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "്ര"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ര"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "l" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ല"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "l" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ല്ല"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ല"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If


            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "v" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "വ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "v" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "വ്വ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "വ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "w" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "വ്വ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "v" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "വ്വ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "വ്വ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "z" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ശ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "z" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ശ്ശ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ശ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "s" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "സ"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "s" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "സ്സ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "l" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ത്സ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "സ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "N" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "൯"
                    MS = 1
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "N" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ൺ"
                        MS = 1
                    End If
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "൯"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "L" Then
                MS = 0
                If Q = 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ൽ"
                    MS = 1
                End If
                If MS = 0 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Trim(ManglishDispay.Text) & "ൽ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If

            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "H" Then
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "L" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 1) & "ൾ"
                        MS = 1
                    End If
                End If
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "c" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text))) & "ച്ഛ"
                        MS = 1
                    End If
                End If
                If MS = 1 Then
                    MVF = 1
                End If

            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "R" Then
                MS = 0
                If Q > 2 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "R" Then
                        If Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) > 2 Then
                            ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 2) & "ൃ"
                            MS = 1
                        End If
                    End If
                End If
                If Q > 1 Then
                    If MS = 0 Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text))) & "്ര"
                        MS = 1
                    End If
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "E" Then
                If Q > 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text))) & "േ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "A" Then
                MS = 0
                If Q > 1 Then
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "w" Then
                        ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text)) - 3) & "്വ"
                        MS = 1
                    End If
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "M" Then
                If Q > 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text))) & "ം"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If

            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "`" Then
                If Q > 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text))) & "്"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If

            ElseIf Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "O" Then
                If Q > 1 Then
                    ManglishDispay.Text = Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(ManglishDispay.Text), 1, Microsoft.VisualBasic.Len(Microsoft.VisualBasic.Trim(ManglishDispay.Text))) & "ോ"
                    MS = 1
                End If
                If MS = 1 Then
                    MVF = 1
                End If
            End If
            If MVF = 0 Then
                If Q > 1 Then
                    MF = 0
                    MC = 0
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "a" Or Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "e" Or Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "i" Or Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "o" Or Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q, 1) = "u" Then
                        MF = 1
                    Else
                        MF = 2
                    End If
                    If Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "a" Or Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "e" Or Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "i" Or Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "o" Or Microsoft.VisualBasic.Mid(Microsoft.VisualBasic.Trim(MST), Q - 1, 1) = "u" Then
                        MC = 1
                    Else
                        MC = 2
                    End If
                    If MF = 2 And MC = 2 Then

                    End If
                End If
            End If
        Next

    End Sub

#End Region

End Class
