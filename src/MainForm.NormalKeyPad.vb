Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the key grid from the screen size in pixels. Int rounds down, so every size and
    ''' position is a whole pixel. A ScreenX and ScreenY of zero make every key zero-sized at the
    ''' form's origin. Buttons not given a Visible value here keep whatever visibility they had
    ''' before the call.
    ''' </summary>
    Private Sub NormalKeyPad(ByVal ScreenX As Single, ByVal ScreenY As Single)

        ' GridWidth and GridHeight are whole-pixel fractions of the screen width: 89% of it across
        ' and 24.5% of it for the height of eight keys. For ScreenX = 1920, GridWidth =
        ' Int(1708.8) = 1708 and GridHeight = Int(470.4) = 470.
        Dim GridWidth As Single = Int(ScreenX * 0.89)
        ' Reading ScreenX rather than ScreenY here ties key height to key width. Before
        ' truncation, KeyHeight / KeyWidth is (0.245 / 8) / (0.89 / 19), about 0.65, on a screen
        ' of any shape, and the 1920 example gives 58 / 89. ScreenY feeds only YPos below.
        Dim GridHeight As Single = Int(ScreenX * 0.245)
        ' CX and CY stay 0 in this method. CX is added once when XPos advances and again when Left
        ' is set, so a nonzero CX would open a gap of twice its value between neighbouring keys.
        ' CY is added to each Top only once.
        Dim CX As Single = 0
        ' Both offsets are Single. A fractional value would be rounded on each assignment to the
        ' Integer Left or Top, and because XPos is read back from Left, that rounding would carry
        ' from one key into the next along the row.
        Dim CY As Single = 0
        ' This is the left margin of every row, since each row start is copied from Button1.Left.
        ' For ScreenX = 1920 it is Int(111.36) = 111.
        Dim XPos As Single = Int(ScreenX * 0.058)
        ' Only the grid's top edge depends on ScreenY. Key width and key height both come from
        ' ScreenX, so a change in screen height moves the grid without resizing the keys. For
        ' ScreenY = 1080 this gives Int(443.88) = 443.
        Dim YPos As Single = Int(ScreenY * 0.411)
        ' Ordinary keys are exactly KeyWidth by KeyHeight, and the wide keys in the last row are
        ' whole multiples of KeyWidth. So every left edge in every row is Button1.Left plus a
        ' whole number of key widths, which the comments below call the key's column, counting
        ' from 0.
        Dim KeyWidth As Single
        ' The divisor of eight matches the rows not hidden here, not the ten row positions below.
        ' Row 0 and row 8 are hidden and the last row reuses row 8's top, so rows 1 to 7 and the
        ' last row span eight key heights. In the 1920 by 1080 example that is 501 to 965, 464 of
        ' GridHeight's 470 pixels.
        Dim KeyHeight As Single

        ' Nineteen keys fill GridWidth across and eight key heights fill GridHeight. For ScreenX =
        ' 1920: KeyWidth = Int(1708 / 19) = 89 and KeyHeight = Int(470 / 8) = 58. A full row is then
        ' 19 * 89 = 1691 pixels, and the truncation can leave up to 18 pixels of GridWidth unused.
        KeyWidth = Int(GridWidth / 19)
        ' The menu handler in this class passes 85% of the screen width and 9/16 of that as the
        ' height. A 1920-wide screen therefore arrives as ScreenX = 1632 and ScreenY = 918, giving
        ' GridWidth = 1452, KeyWidth = Int(76.42) = 76, GridHeight = 399 and KeyHeight =
        ' Int(49.875) = 49. The left margin is then 94, row 0's top is 377, and a full row spans
        ' 94 to 1538.
        KeyHeight = Int(GridHeight / 8)

        ' Left, Top, Width and Height are Integer properties. The Single values are already whole
        ' because of Int, so no rounding happens on assignment.
        With Button1
            ' Left and Top are relative to the button's parent container. With XPos at 111 and CX
            ' at 0, Button1.Left is 111 in the example. Every later row copies this Integer value
            ' instead of recomputing Int(ScreenX * 0.058), so the start value of XPos alone moves
            ' the whole grid sideways.
            .Left = XPos + CX
            ' Row 0's top is 443 in the example. Row 1 adds Button1.Height to YPos and every later
            ' row chains from a key of the row above, so changing this value moves all rows
            ' together.
            .Top = YPos + CY
            ' The next XPos line reads Button1.Width back from the control, so the width must be
            ' assigned here first. A width left from an earlier call with another ScreenX would
            ' otherwise shift every later key in the row.
            .Width = KeyWidth
            ' This height is the amount row 1's YPos adds to skip the hidden row 0, 58 in the
            ' example.
            .Height = KeyHeight
            ' Row 0 (Button1 to Button19) is hidden on every call but is still laid out.
            ' Button1.Left anchors the start of every later row, and Button1.Height sets where row
            ' 1 begins.
            .Visible = False
        End With

        ' Each key starts where the previous one ends, read back from the control just placed. The
        ' With blocks must therefore run in this order, and moving one shifts every key after it
        ' on the row.
        XPos = Button1.Left + Button1.Width + CX

        ' Button2 starts at 111 + 89 = 200. Each key's right edge equals the next key's Left, so
        ' neighbouring keys touch with no gap.
        With Button2
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            ' The key is hidden only after its bounds are set, so a hidden key still carries the
            ' computed position and size.
            .Visible = False
        End With

        ' Each step adds one KeyWidth, so the key in column n starts at Button1.Left + n *
        ' KeyWidth. Button3 is column 2, at 111 + 2 * 89 = 289.
        XPos = Button2.Left + Button2.Width + CX

        With Button3
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button3.Left + Button3.Width + CX

        With Button4
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button4.Left + Button4.Width + CX

        With Button5
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button5.Left + Button5.Width + CX

        With Button6
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button6.Left + Button6.Width + CX

        With Button7
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button7.Left + Button7.Width + CX

        With Button8
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button8.Left + Button8.Width + CX

        ' Button9 is column 8, at 111 + 8 * 89 = 823.
        With Button9
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button9.Left + Button9.Width + CX

        ' Button10 is column 9, at 912. Button162, the last key of the hidden row 8, is placed in
        ' the same column.
        With Button10
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button10.Left + Button10.Width + CX

        With Button11
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        ' A wrong button in one of these XPos lines shifts every later key of this row, but no
        ' other row, because each row restarts from Button1.Left.
        XPos = Button11.Left + Button11.Width + CX

        With Button12
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button12.Left + Button12.Width + CX

        With Button13
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button13.Left + Button13.Width + CX

        With Button14
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button14.Left + Button14.Width + CX

        With Button15
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button15.Left + Button15.Width + CX

        With Button16
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button16.Left + Button16.Width + CX

        With Button17
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button17.Left + Button17.Width + CX

        With Button18
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button18.Left + Button18.Width + CX

        ' Button19 is column 18, at 111 + 18 * 89 = 1713 with its right edge at 1802. Every full
        ' row below reaches this same right edge.
        With Button19
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With
        '1
        XPos = Button1.Left
        ' The hidden row 0 still takes up one key height, so the first visible row starts at YPos
        ' + KeyHeight. For the 1920 by 1080 example that is 443 + 58 = 501.
        YPos = YPos + Button1.Height

        ' Button20 restarts row 1 at Button1.Left, column 0, so it lines up under Button1 at 111.
        With Button20
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button20.Left + Button20.Width + CX

        With Button21
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button21.Left + Button21.Width + CX

        With Button22
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button22.Left + Button22.Width + CX

        With Button23
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button23.Left + Button23.Width + CX

        With Button24
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button24.Left + Button24.Width + CX

        With Button25
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button25.Left + Button25.Width + CX

        With Button26
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button26.Left + Button26.Width + CX

        ' Button27 is laid out in row 1 but hidden on every call.
        With Button27
            ' Button27 takes column 7 of row 1, at 111 + 7 * 89 = 734.
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        ' Button27.Width equals KeyWidth, so this gives the same value as Button27.Left, 645 + 89
        ' = 734. Button28 is therefore placed exactly over the hidden Button27 instead of one
        ' column further right.
        XPos = Button26.Left + Button27.Width + CX

        ' From here row 1 goes on one column per key, Button28 in column 7 through Button39 in
        ' column 18. The row keeps the 1802 right edge of row 0, with nineteen placed keys besides
        ' Button27.
        With Button28
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button28.Left + Button28.Width + CX

        With Button29
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button29.Left + Button29.Width + CX

        With Button30
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button30.Left + Button30.Width + CX

        With Button31
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button31.Left + Button31.Width + CX

        With Button32
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button32.Left + Button32.Width + CX

        With Button33
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button33.Left + Button33.Width + CX

        With Button34
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button34.Left + Button34.Width + CX

        With Button35
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button35.Left + Button35.Width + CX

        With Button36
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button36.Left + Button36.Width + CX

        With Button37
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button37.Left + Button37.Width + CX

        With Button38
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button38.Left + Button38.Width + CX

        ' Button39 is column 18 at 1713. It ends up there only because Button28 reused Button27's
        ' column; dropping that reuse would push it to 1802 and end the row at 1891.
        With Button39
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With
        '2
        XPos = Button1.Left
        ' Each row's top is read from the first key of the row above, so rows touch with no
        ' vertical gap. Each row depends on the first key of the previous row having been placed
        ' already.
        YPos = Button21.Top + Button21.Height

        ' Row 2 holds nineteen keys, Button40 to Button58. In the example it ends at 111 + 19 * 89
        ' = 1802, inside a 1920-pixel screen.
        With Button40
            ' In the example row 2's top is Button21.Top + Button21.Height = 501 + 58 = 559.
            ' Button21 shares Button20's Top and Height, so reading it instead of Button20 gives
            ' the same value.
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button40.Left + Button40.Width + CX

        With Button41
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button41.Left + Button41.Width + CX

        With Button42
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button42.Left + Button42.Width + CX

        With Button43
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button43.Left + Button43.Width + CX

        With Button44
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button44.Left + Button44.Width + CX

        With Button45
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button45.Left + Button45.Width + CX

        With Button46
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button46.Left + Button46.Width + CX

        With Button47
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button47.Left + Button47.Width + CX

        With Button48
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button48.Left + Button48.Width + CX

        ' Row 2 has no hidden or reused slot, so its keys follow the button numbers one column
        ' each. Button49, the tenth key, is column 9 at 912.
        With Button49
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button49.Left + Button49.Width + CX

        With Button50
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button50.Left + Button50.Width + CX

        With Button51
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button51.Left + Button51.Width + CX

        With Button52
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button52.Left + Button52.Width + CX

        With Button53
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button53.Left + Button53.Width + CX

        With Button54
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button54.Left + Button54.Width + CX

        With Button55
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button55.Left + Button55.Width + CX

        With Button56
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button56.Left + Button56.Width + CX

        With Button57
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button57.Left + Button57.Width + CX

        ' Button58 is column 18 at 1713, the last of the nineteen keys of row 2.
        With Button58
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With
        '3
        XPos = Button1.Left
        ' Row 3 starts one key height below row 2, 559 + 58 = 617. Reading Button40 gives the same
        ' result as adding KeyHeight, because Button40.Height was just set to KeyHeight.
        YPos = Button40.Top + Button40.Height

        With Button59
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        ' Row 3 holds nineteen keys, Button59 to Button77, placed in columns 0 to 18 in button
        ' order.
        XPos = Button59.Left + Button59.Width + CX

        With Button60
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button60.Left + Button60.Width + CX

        With Button61
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button61.Left + Button61.Width + CX

        With Button62
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button62.Left + Button62.Width + CX

        With Button63
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button63.Left + Button63.Width + CX

        With Button64
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button64.Left + Button64.Width + CX

        With Button65
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button65.Left + Button65.Width + CX

        With Button66
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button66.Left + Button66.Width + CX

        With Button67
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button67.Left + Button67.Width + CX

        With Button68
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button68.Left + Button68.Width + CX

        With Button69
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button69.Left + Button69.Width + CX

        With Button70
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button70.Left + Button70.Width + CX

        With Button71
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button71.Left + Button71.Width + CX

        With Button72
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button72.Left + Button72.Width + CX

        With Button73
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button73.Left + Button73.Width + CX

        With Button74
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button74.Left + Button74.Width + CX

        With Button75
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button75.Left + Button75.Width + CX

        With Button76
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button76.Left + Button76.Width + CX

        With Button77
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        '4
        XPos = Button1.Left
        ' Row 4's top is 617 + 58 = 675. Its nineteen keys, Button78 to Button96, follow the same
        ' column order.
        YPos = Button59.Top + Button59.Height

        With Button78
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button78.Left + Button78.Width + CX

        With Button79
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button79.Left + Button79.Width + CX

        With Button80
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button80.Left + Button80.Width + CX

        With Button81
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button81.Left + Button81.Width + CX

        With Button82
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button82.Left + Button82.Width + CX

        With Button83
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button83.Left + Button83.Width + CX

        With Button84
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button84.Left + Button84.Width + CX

        With Button85
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button85.Left + Button85.Width + CX

        With Button86
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button86.Left + Button86.Width + CX

        With Button87
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button87.Left + Button87.Width + CX

        With Button88
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button88.Left + Button88.Width + CX

        With Button89
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button89.Left + Button89.Width + CX

        With Button90
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button90.Left + Button90.Width + CX

        With Button91
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button91.Left + Button91.Width + CX

        With Button92
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button92.Left + Button92.Width + CX

        With Button93
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button93.Left + Button93.Width + CX

        With Button94
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button94.Left + Button94.Width + CX

        With Button95
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button95.Left + Button95.Width + CX

        ' Button96 is column 18 at 1713, closing row 4 at 1802.
        With Button96
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        '5
        XPos = Button1.Left
        ' Row 5's top is 675 + 58 = 733. It holds Button97 to Button115 in columns 0 to 18.
        YPos = Button78.Top + Button78.Height

        With Button97
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button97.Left + Button97.Width + CX

        With Button98
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button98.Left + Button98.Width + CX

        With Button99
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button99.Left + Button99.Width + CX

        With Button100
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button100.Left + Button100.Width + CX

        With Button101
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button101.Left + Button101.Width + CX

        With Button102
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button102.Left + Button102.Width + CX

        With Button103
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button103.Left + Button103.Width + CX

        With Button104
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button104.Left + Button104.Width + CX

        With Button105
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button105.Left + Button105.Width + CX

        ' Button106 is column 9 of row 5, at 912.
        With Button106
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button106.Left + Button106.Width + CX

        With Button107
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button107.Left + Button107.Width + CX

        With Button108
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button108.Left + Button108.Width + CX

        With Button109
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button109.Left + Button109.Width + CX

        With Button110
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button110.Left + Button110.Width + CX

        With Button111
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button111.Left + Button111.Width + CX

        With Button112
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button112.Left + Button112.Width + CX

        With Button113
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button113.Left + Button113.Width + CX

        With Button114
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button114.Left + Button114.Width + CX

        With Button115
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With
        '6
        XPos = Button1.Left
        ' Row 6's top is 733 + 58 = 791. Only eighteen keys, Button116 to Button133, follow in
        ' button order; the nineteenth slot goes to Button164 at the end of the row.
        YPos = Button97.Top + Button97.Height

        With Button116
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button116.Left + Button116.Width + CX

        With Button117
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button117.Left + Button117.Width + CX

        With Button118
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button118.Left + Button118.Width + CX

        With Button119
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button119.Left + Button119.Width + CX

        With Button120
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button120.Left + Button120.Width + CX

        With Button121
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button121.Left + Button121.Width + CX

        With Button122
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button122.Left + Button122.Width + CX

        With Button123
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button123.Left + Button123.Width + CX

        With Button124
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button124.Left + Button124.Width + CX

        With Button125
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button125.Left + Button125.Width + CX

        With Button126
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button126.Left + Button126.Width + CX

        With Button127
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button127.Left + Button127.Width + CX

        With Button128
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button128.Left + Button128.Width + CX

        With Button129
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button129.Left + Button129.Width + CX

        With Button130
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button130.Left + Button130.Width + CX

        With Button131
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button131.Left + Button131.Width + CX

        With Button132
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button132.Left + Button132.Width + CX

        ' Button133 is column 17 of row 6, at 111 + 17 * 89 = 1624.
        With Button133
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        ' After Button133, XPos is 1624 + 89 = 1713, column 18. Button164 fills that slot, so row
        ' 6 ends at 1802 like the rows above it.
        XPos = Button133.Left + Button133.Width + CX

        With Button164
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            ' Visible is set to True here, so Button164 is shown after this call even if it was
            ' hidden before. It is placed as the nineteenth key of row 6, right after Button133.
            .Visible = True
        End With
        '7
        XPos = Button1.Left
        ' Row 7's top is 791 + 58 = 849. It is read from Button116, so it depends on row 6 having
        ' been placed first, and it holds Button134 to Button152.
        YPos = Button116.Top + Button116.Height

        With Button134
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button134.Left + Button134.Width + CX

        With Button135
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button135.Left + Button135.Width + CX

        With Button136
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button136.Left + Button136.Width + CX

        With Button137
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button137.Left + Button137.Width + CX

        With Button138
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button138.Left + Button138.Width + CX

        With Button139
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button139.Left + Button139.Width + CX

        With Button140
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button140.Left + Button140.Width + CX

        With Button141
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button141.Left + Button141.Width + CX

        With Button142
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button142.Left + Button142.Width + CX

        With Button143
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button143.Left + Button143.Width + CX

        With Button144
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button144.Left + Button144.Width + CX

        With Button145
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button145.Left + Button145.Width + CX

        With Button146
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button146.Left + Button146.Width + CX

        With Button147
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button147.Left + Button147.Width + CX

        With Button148
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button148.Left + Button148.Width + CX

        With Button149
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button149.Left + Button149.Width + CX

        With Button150
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button150.Left + Button150.Width + CX

        With Button151
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        XPos = Button151.Left + Button151.Width + CX

        ' Button152 is column 18 at 1713, the last key of row 7.
        With Button152
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With
        '8
        XPos = Button1.Left
        ' Row 8's top is 849 + 58 = 907 in the example. With the menu handler's values for a
        ' 1920-wide screen it is 377 + 8 * 49 = 769.
        YPos = Button134.Top + Button134.Height

        With Button153
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            ' Row 8 (Button153 to Button162) is ten keys long and hidden on every call.
            .Visible = False
        End With

        ' Row 8 chains like the rows above, so its ten keys take columns 0 to 9 even though none
        ' of them is shown.
        XPos = Button153.Left + Button153.Width + CX

        With Button154
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button154.Left + Button154.Width + CX

        With Button155
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button155.Left + Button155.Width + CX

        With Button156
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button156.Left + Button156.Width + CX

        With Button157
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button157.Left + Button157.Width + CX

        With Button158
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button158.Left + Button158.Width + CX

        With Button159
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button159.Left + Button159.Width + CX

        With Button160
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button160.Left + Button160.Width + CX

        With Button161
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button161.Left + Button161.Width + CX

        ' Button162 is column 9, at 912, so the hidden row 8 ends at 1001.
        With Button162
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With
        '9
        XPos = Int(Button1.Left + (KeyWidth * 9.5)) - Int((KeyWidth * 9) / 2)

        ' The left edge comes from the line above: the row centre (Button1.Left plus 9.5 key
        ' widths) less half of nine key widths. With Button1.Left = 111 and KeyWidth = 89 that is
        ' Int(111 + 845.5) - Int(400.5) = 956 - 400 = 556.
        With Button163
            ' For any positive whole KeyWidth, the two Int calls above reduce to Button1.Left + 5
            ' * KeyWidth. An even KeyWidth leaves no fractions, and an odd one drops 0.5 from both
            ' terms, which cancels. The bar therefore starts on column 5, as 556 = 111 + 5 * 89
            ' shows.
            .Left = XPos + CX
            ' YPos is not advanced after row 8, so this row reuses row 8's top, 907 in the
            ' example, and lies over part of the hidden Button153 to Button162. Its bottom edge,
            ' 907 + 58 = 965, is the lowest edge of the grid.
            .Top = YPos + CY
            ' The bar is six keys wide. With KeyWidth = 89 it runs from 556 to 1090, and changing
            ' the multiplier here moves every key chained after it.
            .Width = KeyWidth * 6
            .Height = KeyHeight
        End With

        ' XPos becomes 556 + 534 = 1090, column 11, where the hidden Button165 begins.
        XPos = Button163.Left + Button163.Width + CX

        With Button165
            .Left = XPos + CX
            .Top = YPos + CY
            ' Button165 is also six keys wide, covering columns 11 to 16, 1090 to 1624 in the
            ' example.
            .Width = KeyWidth * 6
            .Height = KeyHeight
            ' Button165 to Button168 and Button171 are hidden on every call, even though they are
            ' still sized and placed.
            .Visible = False
        End With

        ' XPos is now 1624, column 17, for Button166. Button167 follows in column 18 at 1713.
        XPos = Button165.Left + Button165.Width + CX

        With Button166
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button166.Left + Button166.Width + CX

        With Button167
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        XPos = Button167.Left + Button167.Width + CX

        ' Button168 lands in column 19 at 1802, past the right edge of every full row, and ends at
        ' 1891.
        With Button168
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

        ' Button169 is chained from Button163, not from Button168. It therefore takes the slot
        ' right after the bar, where the hidden Button165 was placed. Button165 to Button168 keep
        ' their computed positions but are not shown.
        XPos = Button163.Left + Button163.Width + CX

        With Button169
            ' Button169 is column 11, from 1090 to 1179, directly after the bar.
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
        End With

        ' XPos is 1090 + 89 = 1179, column 12, for the two-key-wide Button170.
        XPos = Button169.Left + Button169.Width + CX

        ' Button170 covers columns 12 and 13, from 1179 to 1357.
        With Button170
            .Left = XPos + CX
            .Top = YPos + CY
            ' Button170 is two keys wide; with KeyWidth = 89 it spans 178 pixels.
            .Width = KeyWidth * 2
            .Height = KeyHeight
        End With

        ' XPos is 1179 + 178 = 1357, column 14.
        XPos = Button170.Left + Button170.Width + CX

        ' Button171 is placed in column 14, from 1357 to 1446. The shown keys of this row,
        ' Button163, Button169 and Button170, cover columns 5 to 13.
        With Button171
            .Left = XPos + CX
            .Top = YPos + CY
            .Width = KeyWidth
            .Height = KeyHeight
            .Visible = False
        End With

    End Sub

End Class
