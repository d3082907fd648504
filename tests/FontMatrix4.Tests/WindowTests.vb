''' <summary>
''' Drives the window's mouse and menu handlers by raising their protected On... methods through
''' Ui.Raise. Hovering a key previews its string in ZoomView, choosing a menu entry switches keypads
''' and renames the first entry to point back, and dragging with the left button moves the form.
''' Moving over or clicking the form clears key borders, the menu and the suggestions, and keypad
''' visibility is checked button by button against fixed lists.
''' </summary>
Public Class WindowTests
    <Fact>
    Sub MovingOverAKeyPreviewsItsStringAndMovingOverTheFormClearsIt()
        Ui.Run(Sub(form)
                   Ui.Raise(form.Button106, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                   Assert.Equal("ശ്ല", form.ZoomView.Text)
                   ' Moving over the form itself rather than a key empties the preview.
                   Ui.Raise(form, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                   Assert.Equal("", form.ZoomView.Text)
               End Sub)
    End Sub

    <Fact>
    Sub MenuSwitchesBetweenTheBasicAndTheExtendedKeypad()
        Ui.Run(Sub(form)
                   Ui.Raise(form.MenuButton, "OnClick", EventArgs.Empty)
                   Assert.True(form.MenuListBox.Visible)
                   ' Setting the selection alone, with no click, switches the keypad and closes
                   ' the list.
                   form.MenuListBox.SelectedIndex = form.MenuListBox.Items.IndexOf("Extended Keypad")
                   Assert.False(form.MenuListBox.Visible)
                   Assert.True(form.Button1.Visible)
                   Assert.Equal({"Basic Keypad", "Help", "About", "Exit"}, form.MenuListBox.Items.Cast(Of String)())
                   Ui.Raise(form.Button27, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                   ' Button27 is extended-only, so its preview works only once that keypad shows.
                   Assert.Equal("ഌ", form.ZoomView.Text)
                   form.Button1.PerformClick()
                   Assert.Equal("1", form.EditorTextBox.Text)

                   form.MenuListBox.SelectedIndex = form.MenuListBox.Items.IndexOf("Basic Keypad")
                   Assert.False(form.Button1.Visible)
                   Assert.Equal({"Extended Keypad", "Help", "About", "Exit"}, form.MenuListBox.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Sub EachKeypadShowsItsOwnKeys()
        ' Buttons 1 to 19, 27 and 153 to 162 appear only on the extended keypad.
        Dim extendedOnly As New List(Of Integer)(Enumerable.Range(1, 19))
        extendedOnly.Add(27)
        extendedOnly.AddRange(Enumerable.Range(153, 10))
        Dim neverShown() As Integer = {165, 166, 167, 168, 171}
        Ui.Run(Sub(form)
                   ' Checking the basic keypad second proves that switching back hides the
                   ' extended-only buttons again.
                   For Each keypad In {"Extended Keypad", "Basic Keypad"}
                       form.MenuListBox.SelectedIndex = form.MenuListBox.Items.IndexOf(keypad)
                       For n As Integer = 1 To 171
                           ' For example, Button27 shows on the extended keypad but not the basic
                           ' one, Button165 shows on neither, and Button20 shows on both.
                           Dim shown As Boolean = Not neverShown.Contains(n) AndAlso (keypad = "Extended Keypad" OrElse Not extendedOnly.Contains(n))
                           Assert.True(shown = form.Controls("Button" & n).Visible, keypad & ": Button" & n)
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub DraggingMovesTheWindowAndMovingOverTheFormClearsBordersAndTheMenu()
        Ui.Run(Sub(form)
                   ' The hover and the open menu set up state that the later move over the form
                   ' must clear.
                   Ui.Raise(form.CopyButton, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                   Ui.Raise(form.MenuButton, "OnClick", EventArgs.Empty)
                   Dim left As Integer = form.Left, top As Integer = form.Top
                   Ui.Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                   ' The left button is still held while the mouse goes from (10,10) to (30,25),
                   ' so the form moves 20 right and 15 down.
                   Ui.Raise(form, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
                   Assert.Equal(left + 20, form.Left)
                   Assert.Equal(top + 15, form.Top)
                   Assert.Equal(BorderStyle.None, form.CopyButton.BorderStyle)
                   Assert.Equal(BorderStyle.None, form.MenuButton.BorderStyle)
                   Assert.False(form.MenuListBox.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub ClickingTheFormTheEditorOrTheManglishBoxHidesTheSuggestions()
        Ui.Run(Sub(form)
                   For Each target As Control In {form, form.EditorTextBox, form.ManglishTextBox}
                       ' The list is shown again before each click, so each target is tested on
                       ' its own.
                       form.SuggestionBox.Visible = True
                       Ui.Raise(target, "OnClick", EventArgs.Empty)
                       Assert.False(form.SuggestionBox.Visible, target.Name)
                   Next
               End Sub)
    End Sub
End Class
