Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Places Button1 to Button171 in nine rows, each spanning 19 key widths, and sets which of
    ''' them are shown. Position, size and Visible are the only properties touched. Every size is
    ''' recomputed from the two arguments, so calling this again with other values redoes the whole
    ''' layout. Keys whose Visible is not set here keep the state they already had.
    ''' </summary>
    Private Sub AdvancedKeyPad(ByVal ScreenX As Single, ByVal ScreenY As Single)
        ' fButtonWidth and fButtonHeight are computed once and reused for all 171 keys. Only
        ' Button163 and Button170 get a multiple of fButtonWidth, and no key gets a height other
        ' than fButtonHeight.
        Dim fButtonWidth As Single
        Dim fButtonHeight As Single
        ' iX and iY are Single, so every sum that includes them, such as Button1.Left +
        ' Button1.Width + iX, mixes the Integer Left and Width with a Single and gives a Single.
        ' That Single is narrowed back to Integer when it is assigned to Left or Top.
        Dim iX As Single
        Dim iY As Single
        ' iStartX and iStartY work as a cursor: iStartX is the left edge for the next key and
        ' iStartY is the Top shared by the whole current row. Each row block resets iStartX to
        ' Button1.Left and sets iStartY before it places that row's first key.
        Dim iStartX As Single
        Dim iStartY As Single
        ' maxx and maxy are the overall width and height budget for the keypad. Only the two
        ' divisions that produce fButtonWidth and fButtonHeight read them, and neither is ever
        ' used as a position or as a limit on where keys go.
        Dim maxx As Single
        Dim maxy As Single
        ' Worked example for a 1920 × 1080 screen: maxx = Int(1920 × 0.89) = Int(1708.8) = 1708.
        ' Int drops the fraction, so every size and position below is a whole number of pixels.
        maxx = Int(ScreenX * 0.89)
        ' maxy is computed from ScreenX, not ScreenY, so key height scales with the screen width
        ' and ScreenY only moves the keypad up or down. On 1920 × 1080, maxy = Int(470.4) = 470.
        ' On 1280 × 720, maxx = Int(1139.2) = 1139 and maxy = Int(313.6) = 313.
        maxy = Int(ScreenX * 0.245)
        ' iX and iY stay 0 for the whole method. iX is added once when iStartX is taken from the
        ' previous key and again when Left is set. A nonzero iX would leave 2 × iX between
        ' neighbouring keys and shift the first key by iX. A nonzero iY would build up from row to
        ' row, because each row starts from the bottom of the one above.
        iX = 0.0
        ' Locals of type Single already start at 0 in Visual Basic, so these two assignments only
        ' make the zero offsets explicit and change no result.
        iY = 0.0
        ' On 1920 × 1080, iStartX = Int(111.36) = 111 and iStartY = Int(501.12) = 501, the
        ' keypad's top-left corner. Both variables are then reused as the running left edge of the
        ' next key and the top of the current row, so after the first key they no longer hold
        ' these origin values.
        iStartX = Int(ScreenX * 0.058)
        ' iStartY is the only value in the method that depends on ScreenY. On 1280 × 720, iStartX
        ' = Int(74.24) = 74 and iStartY = Int(334.08) = 334.
        iStartY = Int(ScreenY * 0.464)
        ' Each row is 19 keys wide. Flooring loses the remainder: with maxx at 1708, fButtonWidth
        ' = Int(89.9) = 89, and a full row spans 19 × 89 = 1691 pixels, from 111 to 1802, leaving
        ' 17 pixels of maxx unused. When maxx is below 19, which happens for a ScreenX under about
        ' 22, every key gets width 0.
        fButtonWidth = Int(maxx / 19)
        ' The keypad has nine rows. With maxy at 470, fButtonHeight = Int(52.2) = 52, so the rows
        ' take 9 × 52 = 468 pixels, and on 1920 × 1080 the keypad runs from 501 down to 969.
        fButtonHeight = Int(maxy / 9)

        ' 1st row
        With Button1
            ' Left, Top, Width and Height are Integer properties. The Single values assigned here
            ' are already whole numbers because of Int, so no rounding happens on the way in.
            .Left = iStartX + iX
            ' Button1's Top is iStartY unchanged: 501 on 1920 × 1080 and 334 on 1280 × 720. Row 1
            ' is the only row whose Top comes straight from the screen arguments. Rows 2 to 9 read
            ' their Top from keys already placed earlier in this method.
            .Top = iStartY + iY
            ' On 1280 × 720 the key width is Int(1139 / 19) = 59, so row 1 runs from 74 to 74 + 19
            ' × 59 = 1195. The key height there is Int(313 / 9) = 34, so the nine rows run from
            ' 334 down to 334 + 9 × 34 = 640.
            .Width = fButtonWidth
            ' Every key, including the two wide ones, gets this same height, so all keys in a row
            ' share one bottom edge. Rows 2 to 9 rely on that when they take a single key's Top +
            ' Height as the top of the next row.
            .Height = fButtonHeight
            ' Every key in row 1 is shown by this method, whatever its earlier state.
            .Visible = True
        End With
        ' Each key's left edge is read back from the key before it, so these blocks must run in
        ' this order. A key that ends up wider or narrower than fButtonWidth moves every later key
        ' in its row. On 1920 × 1080, Button2 starts at 111 + 89 = 200.
        iStartX = Button1.Left + Button1.Width + iX
        ' Button2 is column 2. Its Left, 200 on 1920 × 1080 or 74 + 59 = 133 on 1280 × 720, is the
        ' iStartX value just read back from Button1.
        With Button2
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            ' Visible = True marks the key as shown. In Windows Forms it only appears on screen
            ' when its parent container is visible as well.
            .Visible = True
        End With
        ' Because each Left is chained as Left + Width, the k-th key of an unbroken row starts at
        ' Button1.Left + (k − 1) × fButtonWidth. Button3 therefore starts at 111 + 2 × 89 = 289 on
        ' 1920 × 1080. When fButtonWidth is 0 and the keys keep that width, every key in a row
        ' gets the same Left, and they all stack on one spot.
        iStartX = Button2.Left + Button2.Width + iX
        With Button3
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button3.Left + Button3.Width + iX
        With Button4
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button4.Left + Button4.Width + iX
        With Button5
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button5.Left + Button5.Width + iX
        With Button6
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button6.Left + Button6.Width + iX
        ' Button7 is column 7, at 111 + 6 × 89 = 645 on 1920 × 1080 and at 74 + 6 × 59 = 428 on
        ' 1280 × 720.
        With Button7
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button7.Left + Button7.Width + iX
        With Button8
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button8.Left + Button8.Width + iX
        With Button9
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button9.Left + Button9.Width + iX
        With Button10
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button10.Left + Button10.Width + iX
        With Button11
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button11.Left + Button11.Width + iX
        With Button12
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button12.Left + Button12.Width + iX
        With Button13
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button13.Left + Button13.Width + iX
        With Button14
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button14.Left + Button14.Width + iX
        ' fButtonWidth is already a whole number, so no rounding error builds up along the row.
        ' Button15 in column 15 lands at exactly 111 + 14 × 89 = 1357 on 1920 × 1080.
        With Button15
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button15.Left + Button15.Width + iX
        With Button16
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button16.Left + Button16.Width + iX
        With Button17
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button17.Left + Button17.Width + iX
        With Button18
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button18.Left + Button18.Width + iX
        ' Button19 is column 19, the last key of row 1, at 1713 on 1920 × 1080. Its right edge,
        ' 1802, is the right edge of the grid. Rows 2 to 8 end at the same x because they start
        ' from Button1.Left and use the same key width, and in row 9 Button170 reaches it.
        With Button19
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With

        '2nd row
        iStartX = Button1.Left
        ' Row 2 starts one key height below row 1, at 501 + 52 = 553 on 1920 × 1080. iStartX went
        ' back to Button1.Left just above, which every row does, so the columns line up
        ' vertically.
        iStartY = iStartY + Button1.Height
        ' Rows 2 to 7 set only position and size, so their keys keep whatever Visible value they
        ' already had. In these rows, ButtonN sits in column N − 19 × (row − 1); for example,
        ' Button20 is column 1 of row 2 and Button133 is column 19 of row 7.
        With Button20
            ' For Button20, iStartX is Button1.Left, so Button20 sits directly below Button1 at
            ' (111, 553) on 1920 × 1080 and at (74, 368) on 1280 × 720.
            .Left = iStartX + iX
            ' If fButtonHeight is 0, which happens for a ScreenX under about 37 because maxy must
            ' reach 9, this Top equals row 1's Top. Every later row then gets that same Top as
            ' well, because each row adds a zero height.
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        ' From Button21 on, row 2 repeats row 1's horizontal pattern. As long as every key keeps
        ' fButtonWidth, a column has the same x in every row.
        iStartX = Button20.Left + Button20.Width + iX
        With Button21
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button21.Left + Button21.Width + iX
        With Button22
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button22.Left + Button22.Width + iX
        With Button23
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button23.Left + Button23.Width + iX
        With Button24
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button24.Left + Button24.Width + iX
        With Button25
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button25.Left + Button25.Width + iX
        With Button26
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button26.Left + Button26.Width + iX
        ' Button27 is column 27 − 19 = 8, at Left 111 + 7 × 89 = 734 and Top 553 on 1920 × 1080.
        With Button27
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            ' Button27 is the only key in rows 2 to 7 that this method makes visible.
            .Visible = True
        End With
        ' Visible plays no part in the spacing. Keys whose visibility is left unchanged are still
        ' read for Left and Width, so a key that is not shown still takes up its column.
        iStartX = Button27.Left + Button27.Width + iX
        With Button28
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button28.Left + Button28.Width + iX
        With Button29
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button29.Left + Button29.Width + iX
        With Button30
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button30.Left + Button30.Width + iX
        With Button31
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button31.Left + Button31.Width + iX
        ' Button32 is column 32 − 19 = 13, at 111 + 12 × 89 = 1179 on 1920 × 1080, directly below
        ' Button13.
        With Button32
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button32.Left + Button32.Width + iX
        With Button33
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button33.Left + Button33.Width + iX
        With Button34
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button34.Left + Button34.Width + iX
        With Button35
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button35.Left + Button35.Width + iX
        With Button36
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button36.Left + Button36.Width + iX
        With Button37
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button37.Left + Button37.Width + iX
        ' Button38 closes row 2 in column 19, at Left 1713 on 1920 × 1080 and 74 + 18 × 59 = 1136
        ' on 1280 × 720.
        With Button38
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With

        '3rd row
        iStartX = Button1.Left
        ' From row 3 on, each row's top is the bottom edge of the first key of the row above.
        ' Resizing or moving that key shifts every row below it. On 1920 × 1080, row 3 starts at
        ' 605.
        iStartY = Button20.Top + Button20.Height
        ' Button39 is column 39 − 19 × 2 = 1 of row 3, at (111, 605) on 1920 × 1080 and at (74,
        ' 402) on 1280 × 720. In rows 2 to 7 the first key is Button1 + 19 × (row − 1): Button20,
        ' Button39, Button58, Button77, Button96 and Button115.
        With Button39
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        ' Only two values carry into row 3 from the rows above: Button1.Left and Button20's bottom
        ' edge. After that, the horizontal steps come only from the keys of this row.
        iStartX = Button39.Left + Button39.Width + iX
        With Button40
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button40.Left + Button40.Width + iX
        With Button41
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button41.Left + Button41.Width + iX
        With Button42
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button42.Left + Button42.Width + iX
        With Button43
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button43.Left + Button43.Width + iX
        With Button44
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button44.Left + Button44.Width + iX
        With Button45
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button45.Left + Button45.Width + iX
        With Button46
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button46.Left + Button46.Width + iX
        With Button47
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button47.Left + Button47.Width + iX
        With Button48
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button48.Left + Button48.Width + iX
        ' Button49 is column 49 − 38 = 11, at 111 + 10 × 89 = 1001 on 1920 × 1080, directly under
        ' Button11 and Button30.
        With Button49
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button49.Left + Button49.Width + iX
        With Button50
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button50.Left + Button50.Width + iX
        With Button51
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button51.Left + Button51.Width + iX
        With Button52
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button52.Left + Button52.Width + iX
        With Button53
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button53.Left + Button53.Width + iX
        With Button54
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button54.Left + Button54.Width + iX
        With Button55
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button55.Left + Button55.Width + iX
        With Button56
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button56.Left + Button56.Width + iX
        ' Button57 is column 19 of row 3 and ends at 1802 on 1920 × 1080, like the last key of
        ' every row above it.
        With Button57
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With

        '4th row
        iStartX = Button1.Left
        ' Row 4 starts at 657 on 1920 × 1080, and row 5 follows at 709.
        iStartY = Button39.Top + Button39.Height
        ' Button58 starts row 4 at (111, 657) on 1920 × 1080 and at (74, 436) on 1280 × 720.
        With Button58
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button58.Left + Button58.Width + iX
        With Button59
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button59.Left + Button59.Width + iX
        With Button60
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button60.Left + Button60.Width + iX
        With Button61
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button61.Left + Button61.Width + iX
        With Button62
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button62.Left + Button62.Width + iX
        With Button63
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button63.Left + Button63.Width + iX
        With Button64
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button64.Left + Button64.Width + iX
        With Button65
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button65.Left + Button65.Width + iX
        With Button66
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button66.Left + Button66.Width + iX
        ' Button67 is column 67 − 57 = 10, at Left 111 + 9 × 89 = 912 and Top 657 on 1920 × 1080.
        With Button67
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button67.Left + Button67.Width + iX
        With Button68
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button68.Left + Button68.Width + iX
        With Button69
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button69.Left + Button69.Width + iX
        With Button70
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button70.Left + Button70.Width + iX
        With Button71
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button71.Left + Button71.Width + iX
        With Button72
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button72.Left + Button72.Width + iX
        With Button73
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button73.Left + Button73.Width + iX
        With Button74
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button74.Left + Button74.Width + iX
        With Button75
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button75.Left + Button75.Width + iX
        ' Button76 is column 19 of row 4, at Left 1713 on 1920 × 1080.
        With Button76
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With

        '5th row
        iStartX = Button1.Left
        ' Row 5 takes its top from Button58, which is in row 4. On 1280 × 720 that gives 436 + 34
        ' = 470.
        iStartY = Button58.Top + Button58.Height
        ' Button77 is column 1 of row 5, at (111, 709) on 1920 × 1080 and at (74, 470) on 1280 ×
        ' 720.
        With Button77
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button77.Left + Button77.Width + iX
        With Button78
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button78.Left + Button78.Width + iX
        With Button79
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button79.Left + Button79.Width + iX
        With Button80
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button80.Left + Button80.Width + iX
        With Button81
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button81.Left + Button81.Width + iX
        With Button82
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button82.Left + Button82.Width + iX
        With Button83
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button83.Left + Button83.Width + iX
        With Button84
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button84.Left + Button84.Width + iX
        With Button85
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button85.Left + Button85.Width + iX
        ' Button86 is column 86 − 76 = 10, at (912, 709) on 1920 × 1080, in the same column as
        ' Button67.
        With Button86
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button86.Left + Button86.Width + iX
        With Button87
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button87.Left + Button87.Width + iX
        With Button88
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button88.Left + Button88.Width + iX
        With Button89
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button89.Left + Button89.Width + iX
        With Button90
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button90.Left + Button90.Width + iX
        With Button91
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button91.Left + Button91.Width + iX
        With Button92
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button92.Left + Button92.Width + iX
        With Button93
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button93.Left + Button93.Width + iX
        With Button94
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button94.Left + Button94.Width + iX
        ' Button95 closes row 5 in column 19, at Left 1713 on 1920 × 1080 and 1136 on 1280 × 720.
        With Button95
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With

        '6th row
        iStartX = Button1.Left
        ' Row 6 starts at 761 on 1920 × 1080, row 7 at 813, and row 8 at 865.
        iStartY = Button77.Top + Button77.Height
        ' Button96 opens row 6 at (111, 761) on 1920 × 1080 and at (74, 504) on 1280 × 720.
        With Button96
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button96.Left + Button96.Width + iX
        With Button97
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button97.Left + Button97.Width + iX
        With Button98
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button98.Left + Button98.Width + iX
        With Button99
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button99.Left + Button99.Width + iX
        With Button100
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button100.Left + Button100.Width + iX
        With Button101
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button101.Left + Button101.Width + iX
        With Button102
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button102.Left + Button102.Width + iX
        With Button103
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button103.Left + Button103.Width + iX
        With Button104
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button104.Left + Button104.Width + iX
        ' Button105 is column 105 − 95 = 10, at (912, 761) on 1920 × 1080.
        With Button105
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button105.Left + Button105.Width + iX
        With Button106
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button106.Left + Button106.Width + iX
        With Button107
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button107.Left + Button107.Width + iX
        With Button108
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button108.Left + Button108.Width + iX
        With Button109
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button109.Left + Button109.Width + iX
        With Button110
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button110.Left + Button110.Width + iX
        With Button111
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button111.Left + Button111.Width + iX
        With Button112
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button112.Left + Button112.Width + iX
        With Button113
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button113.Left + Button113.Width + iX
        ' Button114 is column 19 of row 6 and ends at x = 1802 on 1920 × 1080.
        With Button114
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With

        '7th row
        iStartX = Button1.Left
        ' Row 7 takes its top from Button96. On 1280 × 720 that is 504 + 34 = 538.
        iStartY = Button96.Top + Button96.Height
        ' Button115 is column 1 of row 7, at (111, 813) on 1920 × 1080 and at (74, 538) on 1280 ×
        ' 720.
        With Button115
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button115.Left + Button115.Width + iX
        With Button116
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button116.Left + Button116.Width + iX
        With Button117
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button117.Left + Button117.Width + iX
        With Button118
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button118.Left + Button118.Width + iX
        With Button119
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button119.Left + Button119.Width + iX
        With Button120
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button120.Left + Button120.Width + iX
        With Button121
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button121.Left + Button121.Width + iX
        With Button122
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button122.Left + Button122.Width + iX
        With Button123
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button123.Left + Button123.Width + iX
        ' Button124 is column 124 − 114 = 10, at (912, 813) on 1920 × 1080.
        With Button124
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button124.Left + Button124.Width + iX
        With Button125
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button125.Left + Button125.Width + iX
        With Button126
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button126.Left + Button126.Width + iX
        With Button127
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button127.Left + Button127.Width + iX
        With Button128
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button128.Left + Button128.Width + iX
        With Button129
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button129.Left + Button129.Width + iX
        With Button130
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button130.Left + Button130.Width + iX
        With Button131
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button131.Left + Button131.Width + iX
        With Button132
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button132.Left + Button132.Width + iX
        ' On 1280 × 720, Button133 sits at Left 74 + 18 × 59 = 1136 and Top 538 and closes row 7.
        With Button133
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With

        '8th row
        iStartX = Button1.Left
        ' On 1280 × 720, row 8's top is 538 + 34 = 572.
        iStartY = Button115.Top + Button115.Height
        ' Row 8 opens with Button164, not Button134, so Button134 to Button151 fill columns 2 to
        ' 19. Button164 is the one key in this row that is made visible here; the rest keep their
        ' current visibility.
        With Button164
            ' Button164 takes Button1.Left, so it is in the same column as Button1, Button20 and
            ' the other first-column keys, at (111, 865) on 1920 × 1080.
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        ' The cursor moves on from Button164's own Left and Width. The jump in numbering from
        ' Button133 to Button164 and back to Button134 has no effect on spacing.
        iStartX = Button164.Left + Button164.Width + iX
        ' Button134 starts at 111 + 89 = 200 on 1920 × 1080, the column-2 position. From here to
        ' Button151, each ButtonN sits in column N − 132.
        With Button134
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button134.Left + Button134.Width + iX
        With Button135
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button135.Left + Button135.Width + iX
        With Button136
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button136.Left + Button136.Width + iX
        With Button137
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button137.Left + Button137.Width + iX
        With Button138
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button138.Left + Button138.Width + iX
        With Button139
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button139.Left + Button139.Width + iX
        With Button140
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button140.Left + Button140.Width + iX
        With Button141
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button141.Left + Button141.Width + iX
        ' Button142 is column 142 − 132 = 10, at (912, 865) on 1920 × 1080.
        With Button142
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button142.Left + Button142.Width + iX
        With Button143
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button143.Left + Button143.Width + iX
        With Button144
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button144.Left + Button144.Width + iX
        With Button145
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button145.Left + Button145.Width + iX
        With Button146
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button146.Left + Button146.Width + iX
        With Button147
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button147.Left + Button147.Width + iX
        With Button148
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button148.Left + Button148.Width + iX
        With Button149
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button149.Left + Button149.Width + iX
        With Button150
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button150.Left + Button150.Width + iX
        ' Button151 is column 151 − 132 = 19, at Left 1713 on 1920 × 1080, so row 8 closes at 1802
        ' like the rows above.
        With Button151
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With

        '9th row
        iStartX = Button1.Left
        ' Button134 is the second key of row 8, but it has the same Top and Height as Button164,
        ' so this is still the bottom edge of row 8. Row 9 therefore depends on row 8 having been
        ' placed first. On 1920 × 1080 this row starts at 917 and ends at 969.
        iStartY = Button134.Top + Button134.Height
        ' Button152 keeps its current visibility, while Button153 to Button163 in this row are
        ' always shown.
        With Button152
            ' Button152 is column 1 of row 9, at (111, 917) on 1920 × 1080 and at (74, 606) on
            ' 1280 × 720. From Button152 to Button162, each ButtonN sits in column N − 151.
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
        End With
        iStartX = Button152.Left + Button152.Width + iX
        ' Button153 starts column 2 at 200 on 1920 × 1080. Every key from here to Button163 is set
        ' to Visible = True on every call.
        With Button153
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button153.Left + Button153.Width + iX
        With Button154
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button154.Left + Button154.Width + iX
        With Button155
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button155.Left + Button155.Width + iX
        With Button156
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button156.Left + Button156.Width + iX
        With Button157
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button157.Left + Button157.Width + iX
        With Button158
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button158.Left + Button158.Width + iX
        With Button159
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button159.Left + Button159.Width + iX
        With Button160
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button160.Left + Button160.Width + iX
        With Button161
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button161.Left + Button161.Width + iX
        ' Button162 is column 11, at Left 1001 on 1920 × 1080, so its right edge, 1090, is where
        ' Button163 begins.
        With Button162
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        iStartX = Button162.Left + Button162.Width + iX
        ' Button163 starts at 111 + 11 × 89 = 1090 on 1920 × 1080 and ends at 1090 + 445 = 1535.
        ' On 1280 × 720 it runs from 74 + 11 × 59 = 723 to 723 + 295 = 1018.
        With Button163
            .Left = iStartX + iX
            .Top = iStartY + iY
            ' Button163 spans five key widths, 445 pixels when fButtonWidth is 89. It starts in
            ' column 12 after the eleven single keys Button152 to Button162, so it covers columns
            ' 12 to 16.
            .Width = fButtonWidth * 5
            .Height = fButtonHeight
            .Visible = True
        End With
        ' iStartX becomes Button163's right edge, 1535 on 1920 × 1080, which is the column-17
        ' position. Because Button163 is five keys wide, this one step moves the cursor forward by
        ' five columns.
        iStartX = Button163.Left + Button163.Width + iX
        ' Button165 to Button168 are laid out in columns 17 to 20 but hidden. Button169 and
        ' Button170 later take columns 17 to 19, so showing any of these four would put it on top
        ' of those keys.
        With Button165
            ' Button165 gets Left 1535, Button166 1624, Button167 1713 and Button168 1802 on 1920
            ' × 1080, each one key width further right.
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            ' Visible is set to False on every call, so any earlier True for these keys is undone
            ' each time this method runs.
            .Visible = False
        End With
        ' Each hidden key still moves iStartX on by its own width. That is how Button166 to
        ' Button168 step on to columns 18 to 20, exactly as visible keys would.
        iStartX = Button165.Left + Button165.Width + iX
        With Button166
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = False
        End With
        iStartX = Button166.Left + Button166.Width + iX
        With Button167
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = False
        End With
        iStartX = Button167.Left + Button167.Width + iX
        With Button168
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = False
        End With
        ' The next left edge is measured from Button163 again, not from Button168, so Button169
        ' lands in the slot Button165 was just given. Button169 and Button170 therefore sit
        ' directly after the wide key, and the four hidden keys do not push them to the right.
        iStartX = Button163.Left + Button163.Width + iX
        ' Button169 gets Left 1535 and Width 89 on 1920 × 1080, the same rectangle as the hidden
        ' Button165.
        With Button169
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = True
        End With
        ' Button170 starts at 1535 + 89 = 1624 on 1920 × 1080, the same Left that the hidden
        ' Button166 has.
        iStartX = Button169.Left + Button169.Width + iX
        With Button170
            .Left = iStartX + iX
            .Top = iStartY + iY
            ' Button170 is two keys wide and starts in column 18. With Button169 in column 17, the
            ' row ends at column 19, the same right edge as the rows above: 11 single keys plus 5,
            ' 1 and 2 make 19 columns.
            .Width = fButtonWidth * 2
            ' Button170 stays one key high, so the wide keys of row 9 only stretch sideways. The
            ' row keeps one bottom edge, 969 on 1920 × 1080 and 640 on 1280 × 720.
            .Height = fButtonHeight
            .Visible = True
        End With
        ' iStartX becomes Button170's right edge, 1624 + 178 = 1802 on 1920 × 1080, which is also
        ' the Left of the hidden Button168.
        iStartX = Button170.Left + Button170.Width + iX
        ' Button171 is sized as one key and is always left hidden by this method.
        With Button171
            ' Button171 therefore has the same rectangle as Button168: Left 1802 and one key wide
            ' on 1920 × 1080. That is one column past the 19 columns the other rows fill.
            .Left = iStartX + iX
            .Top = iStartY + iY
            .Width = fButtonWidth
            .Height = fButtonHeight
            .Visible = False
        End With

    End Sub


End Class
