' Builds and runs the main window of a Malayalam typing tool. On load it sizes the form to a 16:9
' box 85% of the primary screen wide and places each control by fixed fractions of that box. It
' also reports progress on a splash screen while it builds the keypad and reads the word library
' into WordList. The on-screen key handlers all go through NewCharacterAdd, which inserts text at
' the editor caret, extracts the word being typed and fills SuggestionBox with matching library
' entries. Mouse handlers drag the form and toggle hover borders on the picture-box buttons, and
' two combo boxes resize the editor and Manglish box fonts.
Option Explicit On
Imports System.Drawing.Font
Imports System.Drawing.Color
Imports System.Drawing.StringAlignment
Imports System.Drawing.Text
Imports System.Windows.Forms.ListBox
Imports System


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    '------------------------------------------------------------------
    ' Name:        MainForm
    ' Category:    FontMatrix Malayalam Typing Tool
    ' Remarks:     Starting Point of the FontMatrix Program
    '------------------------------------------------------------------
    Public PresentX As Single
    ''' <summary>
    ''' Together with PresentX, holds the pointer position inside the form captured at mouse-down;
    ''' MainForm_MouseMove measures the drag distance from this point.
    ''' </summary>
    Public PresentY As Single
    Public selstart As Single
    ''' <summary>
    ''' Friend WithEvents lets the Handles clauses below bind these controls' events; WordList holds
    ''' the word library that NewCharacterAdd searches.
    ''' </summary>
    Friend WithEvents WordList As System.Windows.Forms.ListBox
    Friend WithEvents MenuListBox As System.Windows.Forms.ListBox
    Friend WithEvents MenuButton As System.Windows.Forms.PictureBox
    Friend WithEvents ManglishDispay As System.Windows.Forms.TextBox
    Friend WithEvents ManglishTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EditorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AboutButton As System.Windows.Forms.PictureBox
    Friend WithEvents HelpButton As System.Windows.Forms.PictureBox
    Friend WithEvents ClearButton As System.Windows.Forms.PictureBox
    Friend WithEvents CopyButton As System.Windows.Forms.PictureBox
    Friend WithEvents ManglishFontSize As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Runs once when the form loads. It shows the splash, then alternates timed pauses with setup
    ''' steps, raising the splash meter through 25, 50, 75, 90 and 100, and closes the splash at the
    ''' end. Layout comes first because NormalKeyPad is given the computed ScaleX and ScaleY.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Opacity = 100
        SplashScreen.Show()
        SplashScreen.Meter.Value = 25
        ' Refresh repaints the splash right away; the spin loops below keep the UI thread busy, so
        ' it would not repaint on its own.
        SplashScreen.Refresh()
        SplashScreen.Focus()
        ' DateTime ticks are 100-nanosecond units, so 1234567 ticks is about 0.12 seconds; the
        ' empty While spins on the UI thread until that moment passes, keeping the splash on
        ' screen.
        Dim tim = DateTime.Now.Ticks + 1234567
        While DateTime.Now.Ticks < tim

        End While
        '
        Dim ScaleScrX, ScaleScrY, ScaleX, ScaleY As Single
        Dim fsize As Integer

        '-----set screen sizesize-----
        ScaleScrX = Screen.PrimaryScreen.Bounds.Width
        ScaleScrY = Screen.PrimaryScreen.Bounds.Height

        ' Worked example for a 1920 x 1080 screen: ScaleX = Int(1632.0) = 1632, ScaleX / 16 = 102,
        ' so ScaleY = 102 * 9 = 918, giving a 16:9 form.
        ScaleX = Int(ScaleScrX * 0.85)
        ScaleY = ((Int(ScaleX / 16)) * 9)

        Me.Width = ScaleX
        Me.Height = ScaleY
        ' Centers the form: (1920 - 1632) / 2 = 144 from the left and (1080 - 918) / 2 = 81 from
        ' the top in the example above.
        Me.Left = Int(((Screen.PrimaryScreen.Bounds.Width - ScaleX) / 2))
        Me.Top = Int(((Screen.PrimaryScreen.Bounds.Height - ScaleY) / 2))

        '-----set Object size & Location
        With CloseButton
            ' Every control below is placed by fixed fractions of ScaleX and ScaleY, so the layout
            ' scales with the form; in the 1632 x 918 example CloseButton sits about 1539 px from
            ' the left and 54 px from the top.
            .Left = ScaleX * 0.943
            .Width = ScaleX * 0.02
            .Top = ScaleY * 0.059
            .Height = ScaleY * 0.05
        End With
        With MinimizeButton
            .Left = ScaleX * 0.918
            .Width = ScaleX * 0.02
            .Top = ScaleY * 0.059
            .Height = ScaleY * 0.05
        End With

        With EditorTextBox
            ' AutoSize is turned off so the Height assigned below takes effect on the text box.
            .AutoSize = False
            .Left = ScaleX * 0.057
            .Width = ScaleX * 0.645
            .Top = ScaleY * 0.099
            .Height = ScaleY * 0.27
        End With

        With ManglishTextBox
            .AutoSize = False
            .Left = ScaleX * 0.057
            .Width = ScaleX * 0.313
            .Top = ScaleY * 0.395
            .Height = ScaleY * 0.05
        End With

        With ManglishDispay
            .AutoSize = False
            .Left = ScaleX * 0.389
            .Width = ScaleX * 0.313
            .Top = ScaleY * 0.395
            .Height = ScaleY * 0.05
        End With

        With EditorFontSizeCombo
            .Left = ScaleX * 0.72
            .Width = ScaleX * 0.05
            .Top = ScaleY * 0.099
            .Height = ScaleY * 0.04
            .DropDownHeight = ScaleY * 0.4
            .Text = "18"
        End With

        ' Fills the choices 1 to 100; Str puts a leading space before positive numbers, which Trim
        ' removes, so the items read "1", "2" and so on.
        For i As Single = 1 To 100
            EditorFontSizeCombo.Items.Add(Trim(Str(i)))
        Next i

        With ManglishFontSize
            .Left = ScaleX * 0.715
            .Width = ScaleX * 0.05
            .Top = ScaleY * 0.39
            .Height = ScaleY * 0.04
            .DropDownHeight = ScaleY * 0.4
            .Text = "15"
        End With

        ' Same pattern for the Manglish size list, limited to 1 to 50.
        For i As Single = 1 To 50
            ManglishFontSize.Items.Add(Trim(Str(i)))
        Next i
        With MenuButton
            .Left = ScaleX * 0.915
            .Top = ScaleY * 0.222
            .Height = ScaleY * 0.06
            ' Width uses ScaleY like Height, so MenuButton stays square.
            .Width = ScaleY * 0.06
        End With

        With CopyButton
            .Left = ScaleX * 0.715
            .Top = ScaleY * 0.262
            .Height = ScaleY * 0.05
            .Width = ScaleX * 0.06
        End With

        With ClearButton
            .Left = ScaleX * 0.715
            .Width = ScaleX * 0.06
            .Top = ScaleY * 0.33
            .Height = ScaleY * 0.05
        End With

        With ZoomView
            .Left = ScaleX * 0.841
            .Width = ScaleX * 0.102
            .Top = ScaleY * 0.3155
            .Height = ScaleY * 0.13
        End With

        With HelpButton
            .Left = ScaleX * 0.81
            .Width = ScaleX * 0.06
            .Top = ScaleY * 0.26
            .Height = ScaleY * 0.05
        End With

        With AboutButton
            .Left = ScaleX * 0.875
            .Width = ScaleX * 0.06
            .Top = ScaleY * 0.26
            .Height = ScaleY * 0.05
        End With
        With MenuListBox
            .Left = ScaleX * 0.78
            .Width = ScaleX * 0.15
            .Top = ScaleY * 0.224
            .Height = ScaleY * 0.22
            ' The menu list starts hidden; MainForm_MouseMove hides it again whenever the pointer
            ' crosses the bare form.
            .Visible = False
        End With
        With SuggestionBox
            .Left = ScaleX * 0.07
            .Width = ScaleX * 0.2
            .Top = ScaleY * 0.1
            .Height = ScaleY * 0.3
        End With
        ' Entries are listed in display order; SelectedIndex 0 highlights the first one.
        MenuListBox.Items.Add("Basic Keypad")
        MenuListBox.Items.Add("Help")
        MenuListBox.Items.Add("About")
        MenuListBox.Items.Add("Exit")
        MenuListBox.SelectedIndex = 0
        ' Assigning to the Integer rounds the product: 1632 * 0.045 = 73.44 gives 73, which is
        ' added to ZoomView's current font size.
        fsize = ScaleX * 0.045
        ' The Using block disposes the old font only after the new one, built from its family,
        ' size and style, has been assigned.
        Using zoomFont As System.Drawing.Font = ZoomView.Font
            ZoomView.Font = New System.Drawing.Font(zoomFont.FontFamily, zoomFont.Size + fsize, zoomFont.Style)
        End Using
        selstart = 0
        SplashScreen.Meter.Value = 50
        SplashScreen.LoadingText.Text = "Setting Keypad Layout....."
        ' Centers the label with its current Width: half the splash width minus half the label
        ' width.
        SplashScreen.LoadingText.Left = Int((SplashScreen.Width / 2) - (SplashScreen.LoadingText.Width / 2))
        SplashScreen.Refresh()
        '-------load normal keys---------
        tim = DateTime.Now.Ticks + 5234567
        While DateTime.Now.Ticks < tim

        End While
        ' Passes the computed form size to NormalKeyPad so the keypad is laid out against the same
        ' dimensions as the rest of the form.
        NormalKeyPad(ScaleX, ScaleY)
        SplashScreen.Meter.Value = 75
        SplashScreen.LoadingText.Text = "Setting Keypad Layout.....Done"
        SplashScreen.LoadingText.Left = Int((SplashScreen.Width / 2) - (SplashScreen.LoadingText.Width / 2))
        SplashScreen.Refresh()
        '------load library -------
        tim = DateTime.Now.Ticks + 5234567
        While DateTime.Now.Ticks < tim

        End While
        SplashScreen.Meter.Value = 90
        SplashScreen.LoadingText.Text = "Loading Library....."
        SplashScreen.LoadingText.Left = Int((SplashScreen.Width / 2) - (SplashScreen.LoadingText.Width / 2))
        SplashScreen.Refresh()

        tim = DateTime.Now.Ticks + 1234567
        While DateTime.Now.Ticks < tim

        End While
        ' Runs after the splash shows "Loading Library....." so that message is on screen while
        ' the file is read.
        LoadWords()
        SplashScreen.LoadingText.Text = "Loading Library.....Done"
        SplashScreen.LoadingText.Left = Int((SplashScreen.Width / 2) - (SplashScreen.LoadingText.Width / 2))
        SplashScreen.Meter.Value = 100
        SplashScreen.Refresh()
        tim = DateTime.Now.Ticks + 5234567
        While DateTime.Now.Ticks < tim

        End While
        Opacity = 100
        ' Closing the splash is the last step, after the meter reaches 100 and one more
        ' half-second pause.
        SplashScreen.Close()
    End Sub

    ''' <summary>
    ''' Fills the sorted WordList from the word library that ships beside the program, a UTF-8 file
    ''' with one word a line.
    ''' </summary>
    Private Sub LoadWords()
        ' ReadAllLines returns one string per line, and AddRange appends them in one call. The
        ' file is looked up in the application base directory, not the current working directory.
        ' NewCharacterAdd's five-item scan only finds matches that sit next to each other, so it
        ' depends on this ordering.
        WordList.Items.AddRange(IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WordLibrary.txt"), System.Text.Encoding.UTF8))
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without running the form's closing events.
    ''' </summary>
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        End
    End Sub

    Private Sub MinimizeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeButton.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Records where inside the form the button went down; only presses on the form's own surface
    ''' reach this handler.
    ''' </summary>
    Private Sub MainForm_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        PresentX = e.X
        PresentY = e.Y
    End Sub

    ''' <summary>
    ''' Drag logic: while any button is held, the offset from the grab point is added to the form's
    ''' position. Example: grabbed at (100, 50) and the pointer now at (110, 52) moves the form 10
    ''' px right and 2 px down. Because the form moves with it, the pointer is back at (100, 50) in
    ''' form coordinates and no drift builds up.
    ''' </summary>
    Private Sub MainForm_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Dim Hor As Single
        Dim Ver As Single
        ' Any held button drags.
        If e.Button <> MouseButtons.None Then
            Hor = e.X - PresentX
            Me.Left = Me.Left + Hor
            Ver = e.Y - PresentY
            Me.Top = Me.Top + Ver
        End If
        ' Moving over the bare form ends every hover effect: ZoomView is emptied, the picture-box
        ' buttons lose the border their own MouseMove handlers set, and the menu list is hidden.
        ZoomView.Text = ""
        CopyButton.BorderStyle = BorderStyle.None
        ClearButton.BorderStyle = BorderStyle.None
        HelpButton.BorderStyle = BorderStyle.None
        AboutButton.BorderStyle = BorderStyle.None
        MenuButton.BorderStyle = BorderStyle.None
        MenuListBox.Visible = False
    End Sub
    Private Sub EditorFontSizeCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditorFontSizeCombo.SelectedIndexChanged
        Dim diff As Integer
        ' diff is the target size minus the current size, so adding it gives the target: a current
        ' size of 12 with "18" chosen gives diff 6 and a new size of 18. Val reads the leading
        ' number of the trimmed text.
        diff = Val(Trim(EditorFontSizeCombo.Text)) - EditorTextBox.Font.Size
        ' A Font cannot be resized in place, so a new one is built from the old family and style,
        ' and the old one is disposed once replaced.
        Using editorFont As System.Drawing.Font = EditorTextBox.Font
            EditorTextBox.Font = New System.Drawing.Font(editorFont.FontFamily, editorFont.Size + diff, editorFont.Style)
        End Using
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        NewCharacterAdd("1", 1)
    End Sub

    Private Sub ManglishFontSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManglishFontSize.SelectedIndexChanged
        Dim diff As Integer
        ' One diff, measured on ManglishTextBox, is applied to both boxes, so ManglishDispay keeps
        ' its size offset: a text box at 15 and a display at 20 with "18" chosen gives diff 3, so
        ' 18 and 23.
        diff = Val(Trim(ManglishFontSize.Text)) - ManglishTextBox.Font.Size
        Using textFont As System.Drawing.Font = ManglishTextBox.Font
            ManglishTextBox.Font = New System.Drawing.Font(textFont.FontFamily, textFont.Size + diff, textFont.Style)
        End Using
        Using displayFont As System.Drawing.Font = ManglishDispay.Font
            ManglishDispay.Font = New System.Drawing.Font(displayFont.FontFamily, displayFont.Size + diff, displayFont.Style)
        End Using
    End Sub

    Private Sub CopyButton_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CopyButton.MouseMove
        ' Hover shows a single-line border; MainForm_MouseMove removes it once the pointer is back
        ' over the form.
        CopyButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub CopyButton_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CopyButton.MouseUp
        CopyButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButton.Click
        ' Fixed3D gives the button a pressed look; MouseUp returns it to the hover border.
        CopyButton.BorderStyle = BorderStyle.Fixed3D
        ' Copies only when the editor holds something besides spaces; the clipboard is cleared
        ' first, then set to the full text, surrounding spaces included.
        If Len(Trim(EditorTextBox.Text)) > 0 Then
            Clipboard.Clear()
            Clipboard.SetText(EditorTextBox.Text)
        End If
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Dim Res As MsgBoxResult
        ClearButton.BorderStyle = BorderStyle.Fixed3D
        ' Confirmation is asked only when there is visible text, and text made only of spaces is
        ' left as it is. The editor is emptied only on a Yes answer.
        If Len(Trim(EditorTextBox.Text)) > 0 Then
            Res = MsgBox("Are You Sure ?", MsgBoxStyle.YesNo, "Cuation!")
            If Res = MsgBoxResult.Yes Then
                EditorTextBox.Text = ""
            End If
        End If
    End Sub

    Private Sub ClearButton_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClearButton.MouseMove
        ClearButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub ClearButton_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClearButton.MouseUp
        ClearButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        ' Here the click only switches the border to the pressed look.
        HelpButton.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub HelpButton_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HelpButton.MouseMove
        HelpButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub HelpButton_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HelpButton.MouseUp
        HelpButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub AboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton.Click
        AboutButton.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub AboutButton_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AboutButton.MouseMove
        AboutButton.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub AboutButton_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AboutButton.MouseUp
        AboutButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Shows the editor caret's 0-based index in a message box.
    ''' </summary>
    Private Sub Button191_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox(EditorTextBox.SelectionStart)
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Each key handler inserts one fixed string; the second argument is its length in UTF-16
        ' characters, so the caret lands just after it.
        NewCharacterAdd("അ", 1)
    End Sub

    Private Sub ManglishTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Inserts ch at the editor caret and moves the caret forward by g. It then walks back from the
    ''' caret to the previous space to find the word being typed, and fills SuggestionBox with up to
    ''' five library words that begin with it, placed just under the last character. g must equal
    ''' the number of characters ch adds, or the caret ends up inside or past the insert.
    ''' </summary>
    Private Sub NewCharacterAdd(ByVal ch As String, ByVal g As Integer)
        Dim cstp, LenPos As Single
        Dim chword As String
        Dim i, locat, st As Integer
        cstp = EditorTextBox.SelectionStart
        ' Mid is 1-based: the first part takes the cstp characters before the caret, and the
        ' second takes the rest from position cstp + 1. Example: text "abc", caret 1 and ch "X"
        ' give "a" & "X" & "bc" = "aXbc". Selected text is kept, and the insert goes at the
        ' selection start.
        EditorTextBox.Text = Mid(EditorTextBox.Text, 1, cstp) & ch & Mid(EditorTextBox.Text, cstp + 1, Len(EditorTextBox.Text))
        ' Assigning Text resets the caret, so it is put back at cstp + g, which is 2 in the
        ' example above.
        EditorTextBox.SelectionStart = cstp + g
        ' Focus returns to the editor, since clicking a key button takes it away.
        EditorTextBox.Focus()
        chword = ""
        ' Suggestions are only considered once the trimmed text has more than one character;
        ' otherwise the box is hidden.
        If Len(Trim(EditorTextBox.Text)) > 1 Then
            ' lastCharIndex is the 0-based index of the last inserted character. Its screen
            ' position anchors the suggestion box.
            Dim lastCharIndex As Integer = EditorTextBox.SelectionStart - 1
            Dim pt As Point = EditorTextBox.GetPositionFromCharIndex(lastCharIndex)
            ' st is the 1-based position of that same character, the starting point for the
            ' backward walk.
            st = lastCharIndex + 1
            Dim tmp As Single
            tmp = 0
            LenPos = Len(EditorTextBox.Text)
            ' Walks left from st, gathering characters into chword until it meets a space or the
            ' start of the text; LenPos caps the steps at the text length. Only the space
            ' character ends a word here, so line breaks and punctuation become part of chword.
            ' Example: "ab cd" with the caret at 5 collects "d", then "c", and stops at the space
            ' at 3, leaving chword = "cd".
            Do While LenPos >= 1
                If Mid(EditorTextBox.Text, st - tmp, 1) = " " Then
                    Exit Do
                Else
                    chword = Mid(EditorTextBox.Text, st - tmp, 1) & chword
                    tmp = tmp + 1
                    ' Stops once the next position would be 0 or less, that is, after position 1
                    ' has been read: for "ab" with the caret at 2, "b" and then "a" are read and
                    ' tmp reaches 2.
                    If st - tmp <= 0 Then
                        Exit Do
                    End If
                End If
                LenPos = LenPos - 1
            Loop
            ' Only words longer than one character after trimming are looked up.
            If Len(Trim(chword)) > 1 Then
                ' FindString returns the index of the first item beginning with the text, ignoring
                ' case, or NoMatches if none does.
                locat = WordList.FindString(Trim(chword))
                If locat <> ListBox.NoMatches Then
                    WordList.SelectedIndex = locat
                    SuggestionBox.Items.Clear()
                    ' Looks at the match and the four items after it, bounded by the list count.
                    ' It keeps only those whose leading characters equal chword exactly. Each item
                    ' is selected in WordList so its Text can be read, which leaves the last
                    ' checked item selected.
                    For i = 0 To 4
                        If WordList.Items.Count > locat + i Then
                            WordList.SelectedIndex = locat + i
                            If Mid(Trim(WordList.Text), 1, Len(Trim(chword))) = Trim(chword) Then
                                SuggestionBox.Items.Add(Trim(WordList.Text))
                            End If
                        End If
                    Next i
                    If SuggestionBox.Items.Count > 0 Then
                        ' pt is relative to the editor, so adding the editor's Left and Top moves
                        ' it into the form's coordinates. Adding 16% of the editor height drops
                        ' the box below the text line, about 40 px when the editor is 248 px tall.
                        SuggestionBox.Left = pt.X + EditorTextBox.Left
                        SuggestionBox.Top = pt.Y + (EditorTextBox.Top) + (EditorTextBox.Height * 0.16)
                        SuggestionBox.Visible = True
                    Else
                        SuggestionBox.Visible = False
                    End If
                Else
                    SuggestionBox.Visible = False
                End If
            Else
                SuggestionBox.Visible = False
            End If
        Else
            SuggestionBox.Visible = False
        End If
        ' This check runs after every branch. When the top suggestion is exactly the typed word
        ' there is nothing left to complete, so the box is hidden, for example when "ab" is typed
        ' and the library lists "ab" first.
        If SuggestionBox.Items.Count > 0 Then
            SuggestionBox.SelectedIndex = 0
            If Trim(SuggestionBox.Text) = Trim(chword) Then
                SuggestionBox.Visible = False
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        NewCharacterAdd("2", 1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        NewCharacterAdd("3", 1)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        NewCharacterAdd("4", 1)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        NewCharacterAdd("5", 1)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        NewCharacterAdd("6", 1)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        NewCharacterAdd("7", 1)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        NewCharacterAdd("8", 1)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        NewCharacterAdd("9", 1)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Button10 inserts "0", completing the digits 1 to 9 and 0 of Button1 to Button10.
        NewCharacterAdd("0", 1)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Button11 to Button19 insert the Malayalam digits one to nine, one character each.
        NewCharacterAdd("൧", 1)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        NewCharacterAdd("൨", 1)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        NewCharacterAdd("൩", 1)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        NewCharacterAdd("൪", 1)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        NewCharacterAdd("൫", 1)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        NewCharacterAdd("൬", 1)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        NewCharacterAdd("൭", 1)

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        NewCharacterAdd("൮", 1)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        NewCharacterAdd("൯", 1)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' The vowel keys from Button20 through Button33 insert single characters, so g is 1.
        NewCharacterAdd("ആ", 1)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        NewCharacterAdd("ഇ", 1)
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        NewCharacterAdd("ഈ", 1)
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        NewCharacterAdd("ഉ", 1)
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        NewCharacterAdd("ഊ", 1)

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        NewCharacterAdd("ഋ", 1)
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        NewCharacterAdd("ഌ", 1)
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        NewCharacterAdd("എ", 1)
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        NewCharacterAdd("ഏ", 1)
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        NewCharacterAdd("ഐ", 1)
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        NewCharacterAdd("ഒ", 1)
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        NewCharacterAdd("ഓ", 1)
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        NewCharacterAdd("ഔ", 1)
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' The consonant keys Button34 to Button69 also insert one character each; the button
        ' numbers do not follow the alphabet exactly, as Button49 inserts ത between Button42 and
        ' Button43.
        NewCharacterAdd("ക", 1)
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        NewCharacterAdd("ഖ", 1)
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        NewCharacterAdd("ഗ", 1)
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        NewCharacterAdd("ഘ", 1)
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        NewCharacterAdd("ങ", 1)
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        NewCharacterAdd("ച", 1)
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        NewCharacterAdd("ഛ", 1)
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        NewCharacterAdd("ജ", 1)
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        NewCharacterAdd("ഝ", 1)
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        NewCharacterAdd("ത", 1)
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        NewCharacterAdd("ഞ", 1)
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        NewCharacterAdd("ട", 1)
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        NewCharacterAdd("ഠ", 1)
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        NewCharacterAdd("ഡ", 1)
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        NewCharacterAdd("ഢ", 1)
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        NewCharacterAdd("ണ", 1)
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        NewCharacterAdd("ഥ", 1)
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        NewCharacterAdd("ദ", 1)
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        NewCharacterAdd("ധ", 1)
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        NewCharacterAdd("ന", 1)
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        NewCharacterAdd("പ", 1)
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        NewCharacterAdd("ഫ", 1)
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        NewCharacterAdd("ബ", 1)
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        NewCharacterAdd("ഭ", 1)
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        NewCharacterAdd("മ", 1)
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        NewCharacterAdd("യ", 1)
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        NewCharacterAdd("ര", 1)
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        NewCharacterAdd("റ", 1)
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        NewCharacterAdd("ല", 1)
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        NewCharacterAdd("ള", 1)
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        NewCharacterAdd("ഴ", 1)
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        NewCharacterAdd("വ", 1)
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        NewCharacterAdd("ശ", 1)
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        NewCharacterAdd("ഷ", 1)
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        NewCharacterAdd("സ", 1)
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        NewCharacterAdd("ഹ", 1)
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        ' Conjunct keys insert a consonant, a virama and a consonant, three UTF-16 characters, so
        ' g is 3 and the caret moves past the whole cluster.
        NewCharacterAdd("ക്ക", 3)
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        NewCharacterAdd("ക്ല", 3)
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        NewCharacterAdd("ക്ഷ", 3)
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        NewCharacterAdd("ഗ്ഗ", 3)
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        NewCharacterAdd("ഗ്ല", 3)
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        NewCharacterAdd("ങ്ക", 3)
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        NewCharacterAdd("ങ്ങ", 3)
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        NewCharacterAdd("ച്ച", 3)
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        NewCharacterAdd("ഞ്ച", 3)
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        NewCharacterAdd("ഞ്ഞ", 3)
    End Sub
    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        NewCharacterAdd("ട്ട", 3)
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        ' ൺ is a single code point, so this key passes 1 among the three-character conjunct keys.
        NewCharacterAdd("ൺ", 1)
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        ' A three-character conjunct again: ണ, virama, ണ, so g returns to 3.
        NewCharacterAdd("ണ്ണ", 3)
    End Sub
End Class
