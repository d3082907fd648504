''' <summary>
''' Checks the window's startup state: width is 85% of the primary screen and height keeps a 16:9
''' ratio (a 1920-pixel screen gives 1632 by 918), only basic keys show, 200 library words load, and
''' the menu offers the extended keypad.
''' </summary>
Public Class StartTests
    <Fact>
    Sub StartSizesTheWindowLaysOutTheBasicKeypadAndLoadsTheLibrary()
        Ui.Run(Sub(form)
                   Dim width As Integer = Int(Screen.PrimaryScreen.Bounds.Width * 0.85)
                   Assert.Equal(width, form.Width)
                   Assert.Equal(Int(width / 16) * 9, form.Height)
                   Assert.True(form.Button20.Visible)
                   Assert.False(form.Button1.Visible)
                   Assert.Equal(200, form.WordList.Items.Count)
                   Assert.Equal({"Extended Keypad", "Help", "About", "Exit"}, form.MenuListBox.Items.Cast(Of String)())
               End Sub)
    End Sub
End Class
