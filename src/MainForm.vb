' Holds the form's control fields, declared WithEvents so that Handles clauses can bind to their
' events, and hides the suggestion list whenever the user clicks the bare form surface. The list's
' visibility is the only state the code shown here changes, and no button or other control in this
' code reopens the list.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hiding this list only clears its Visible flag, so its items and selection stay intact for
    ''' whenever it is shown again.
    ''' </summary>
    Friend WithEvents SuggestionBox As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one of them detaches
    ''' its Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ZoomView As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents EditorFontSizeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MinimizeButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    ''' <summary>
    ''' A form's Click fires for clicks on the form's own surface, not on child controls, so
    ''' clicking a grid button leaves the list open.
    ''' </summary>
    Private Sub MainForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        ' Setting Visible to False on a list that is already hidden changes nothing, so repeated
        ' clicks on the form are harmless.
        SuggestionBox.Visible = False
    End Sub

End Class
