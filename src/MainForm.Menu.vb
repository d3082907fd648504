' Shows a drop-down list of layouts and actions when the menu button is pressed, then acts on the
' picked item. Choosing a keypad sizes it to the primary screen and rebuilds the list so it offers
' the other keypad. Help and About open a web page only when a network is reported available.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub MenuButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuButton.Click
        ' The sunken border marks the press, as on the other hover buttons. MouseUp, which follows
        ' Click, and MouseMove put the single border back.
        MenuButton.BorderStyle = BorderStyle.Fixed3D
        ' The list stays open until an item is chosen, which hides it again.
        MenuListBox.Visible = True
    End Sub

    Private Sub MenuButton_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MenuButton.MouseMove
        MenuButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub MenuButton_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MenuButton.MouseUp
        MenuButton.BorderStyle = BorderStyle.FixedSingle
    End Sub
 
    Private Sub MenuListBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MenuListBox.SelectedIndexChanged
        MenuListBox.Visible = False
 
        Dim SW, SH As Single
        SW = Screen.PrimaryScreen.Bounds.Width
        SH = Screen.PrimaryScreen.Bounds.Height

        ' Both sizes come from the width alone, giving a 16:9 area: a 1920-pixel screen gives SW
        ' 1632 and SH Int(102) × 9 = 918, so the height read above is overwritten.
        SW = SW * 0.85
        SH = Int(SW / 16) * 9

        Select Case Trim(MenuListBox.Text)
            Case "Basic Keypad"
                NormalKeyPad(SW, SH)
                ' Clearing the list can raise this handler again with empty text, which matches no
                ' case.
                MenuListBox.Items.Clear()
                MenuListBox.Items.Add("Extended Keypad")
                MenuListBox.Items.Add("Help")
                MenuListBox.Items.Add("About")
                MenuListBox.Items.Add("Exit")

            Case "Extended Keypad"
                AdvancedKeyPad(SW, SH)
                MenuListBox.Items.Clear()
                MenuListBox.Items.Add("Basic Keypad")
                MenuListBox.Items.Add("Help")
                MenuListBox.Items.Add("About")
                MenuListBox.Items.Add("Exit")

            Case "Help"
                If My.Computer.Network.IsAvailable Then
                    ' If opening the page fails, control jumps to label 10 and the handler just
                    ' returns.
                    On Error GoTo 10
                    Process.Start("Http://www.keypad-site.example/Help.aspx")
                Else
                    MsgBox("Internet Connection Required !", MsgBoxStyle.OkOnly, "No Internet Connection?")
                End If

            Case "About"
                If My.Computer.Network.IsAvailable Then
                    On Error GoTo 10
                    Process.Start("Http://www.keypad-site.example/About.aspx")
                Else
                    MsgBox("Internet Connection Required !", MsgBoxStyle.OkOnly, "No Internet Connection?")
                End If

            ' End stops the application at once, without raising FormClosing events.
            Case "Exit"
                End

        End Select
10:
    End Sub
 
End Class
