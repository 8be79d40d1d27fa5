' Runs levels 15 to 20 and the ending of a digit puzzle on a Windows Form. Each level has four
' tile labels, and each tile shows the last digit (counter Mod 10) of a counter field. Clicking a
' tile can change counters, swap which tile shows which counter, or only redraw digits, so some
' changes stay hidden until another tile is clicked. A level's reset handler sets its counters and
' flags and redraws the tiles. Its next-level handler hides that level's controls and shows the
' following level's, and these handlers share the level's fields with its tile handlers. After
' level 20, a finish handler starts a timer that reveals the end labels one by one, and the close
' button exits the application.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Level 15"

    ''' <summary>
    ''' Moves from level 14 to level 15. It disables and hides every level 14 tile, its reset button
    ''' and this button, then shows level 15's tiles and reset button. The digits on those tiles
    ''' come from btnReset15_Click or from later tile clicks.
    ''' </summary>
    Private Sub btnNextLevel15_Click(sender As Object, e As EventArgs) Handles btnNextLevel15.Click
        lblLevel14_1.Enabled = False
        lblLevel14_1.Visible = False
        lblLevel14_2.Enabled = False
        lblLevel14_2.Visible = False
        lblLevel14_3.Enabled = False
        lblLevel14_3.Visible = False
        lblLevel14_4.Enabled = False
        lblLevel14_4.Visible = False
        btnReset14.Enabled = False
        btnReset14.Visible = False
        btnNextLevel15.Enabled = False
        btnNextLevel15.Visible = False

        ' Writes "0" into the now hidden third tile of the finished level. The Integer is
        ' converted to text on assignment, and each next-level handler below does the same.
        lblLevel14_3.Text = 0

        lblLevel15_1.Enabled = True
        lblLevel15_1.Visible = True
        lblLevel15_2.Enabled = True
        lblLevel15_2.Visible = True
        lblLevel15_3.Enabled = True
        lblLevel15_3.Visible = True
        lblLevel15_4.Enabled = True
        lblLevel15_4.Visible = True
        btnReset15.Enabled = True
        btnReset15.Visible = True
    End Sub

    ''' <summary>
    ''' Swaps thousands and tens between tiles 1 and 3 without changing any counter. The flag is
    ''' True while tile 1 shows tens and tile 3 shows thousands.
    ''' </summary>
    Private Sub lblLevel15_1_Click(sender As Object, e As EventArgs) Handles lblLevel15_1.Click
        If level15_thou_tens_swap = False Then
            lblLevel15_1.Text = (level15_tens Mod 10)
            lblLevel15_3.Text = (level15_thousands Mod 10)

            level15_thou_tens_swap = True
        Else
            lblLevel15_1.Text = (level15_thousands Mod 10)
            lblLevel15_3.Text = (level15_tens Mod 10)

            level15_thou_tens_swap = False
        End If
    End Sub

    ''' <summary>
    ''' Swaps hundreds and ones between tiles 2 and 4 in the same way. The flag is True while tile 2
    ''' shows ones.
    ''' </summary>
    Private Sub lblLevel15_2_Click(sender As Object, e As EventArgs) Handles lblLevel15_2.Click
        If level15_hund_ones_swap = False Then
            lblLevel15_2.Text = (level15_ones Mod 10)
            lblLevel15_4.Text = (level15_hundreds Mod 10)

            level15_hund_ones_swap = True
        Else
            lblLevel15_2.Text = (level15_hundreds Mod 10)
            lblLevel15_4.Text = (level15_ones Mod 10)

            level15_hund_ones_swap = False
        End If
    End Sub

    ''' <summary>
    ''' Adds one to whichever counter tile 2 currently shows, so the change lands on the visible
    ''' digit. With the flag False, hundreds goes from 0 to 1 and tile 2 reads "1". After a tile 2
    ''' swap, ones goes from 4 to 5 instead.
    ''' </summary>
    Private Sub lblLevel15_3_Click(sender As Object, e As EventArgs) Handles lblLevel15_3.Click
        If level15_hund_ones_swap = False Then
            level15_hundreds += 1
            lblLevel15_2.Text = (level15_hundreds Mod 10)
        Else
            level15_ones += 1
            lblLevel15_2.Text = (level15_ones Mod 10)
        End If
    End Sub

    ''' <summary>
    ''' Subtracts one from whichever counter tile 1 currently shows. From reset, thousands goes from
    ''' 1002 to 1001 and tile 1 reads "1". With the flag True, tens is lowered instead.
    ''' </summary>
    Private Sub lblLevel15_4_Click(sender As Object, e As EventArgs) Handles lblLevel15_4.Click
        If level15_thou_tens_swap = False Then
            level15_thousands -= 1
            lblLevel15_1.Text = (level15_thousands Mod 10)
        Else
            level15_tens -= 1
            lblLevel15_1.Text = (level15_tens Mod 10)
        End If
    End Sub

    Private Sub btnReset15_Click(sender As Object, e As EventArgs) Handles btnReset15.Click
        ' Thousands and tens start above 1000 because tile 4 only lowers them. In Visual Basic,
        ' Mod keeps the sign of the left operand, so a negative counter would show text such as
        ' "-1". Here 1002 Mod 10 gives "2" and 1001 gives "1". Hundreds and ones only grow, so
        ' small starts are enough.
        level15_thousands = 1002
        level15_hundreds = 0
        level15_tens = 1001
        level15_ones = 4
        ' Both swap flags return to False so the digits written below match what the tile handlers
        ' assume: tile 1 shows thousands and tile 2 shows hundreds.
        level15_thou_tens_swap = False
        level15_hund_ones_swap = False

        lblLevel15_1.Text = (level15_thousands Mod 10)
        lblLevel15_2.Text = (level15_hundreds Mod 10)
        lblLevel15_3.Text = (level15_tens Mod 10)
        lblLevel15_4.Text = (level15_ones Mod 10)

        ' Each restart hides the advance button again, so a new pass through the level begins
        ' without it.
        btnNextLevel16.Enabled = False
        btnNextLevel16.Visible = False

        lblLevel15_1.Enabled = True
        lblLevel15_2.Enabled = True
        lblLevel15_3.Enabled = True
        lblLevel15_4.Enabled = True
    End Sub
#End Region

#Region "Level 16"

    ''' <summary>
    ''' Moves from level 15 to level 16, following the same hide-then-show pattern as the previous
    ''' handler.
    ''' </summary>
    Private Sub btnNextLevel16_Click(sender As Object, e As EventArgs) Handles btnNextLevel16.Click
        lblLevel15_1.Enabled = False
        lblLevel15_1.Visible = False
        lblLevel15_2.Enabled = False
        lblLevel15_2.Visible = False
        lblLevel15_3.Enabled = False
        lblLevel15_3.Visible = False
        lblLevel15_4.Enabled = False
        lblLevel15_4.Visible = False
        btnReset15.Enabled = False
        btnReset15.Visible = False
        btnNextLevel16.Enabled = False
        btnNextLevel16.Visible = False

        lblLevel15_3.Text = 0

        lblLevel16_1.Enabled = True
        lblLevel16_1.Visible = True
        lblLevel16_2.Enabled = True
        lblLevel16_2.Visible = True
        lblLevel16_3.Enabled = True
        lblLevel16_3.Visible = True
        lblLevel16_4.Enabled = True
        lblLevel16_4.Visible = True
        btnReset16.Enabled = True
        btnReset16.Visible = True

        ' The flag is True here, so the first tile 4 click of the level takes the Else branch and
        ' switches the countdown timer off rather than on.
        level16_tens_loop = True
    End Sub

    ''' <summary>
    ''' Tile 1 shows thousands and never moves. Clicking it only swaps hundreds and ones between
    ''' tiles 2 and 4, and the flag is True while tile 2 shows ones.
    ''' </summary>
    Private Sub lblLevel16_1_Click(sender As Object, e As EventArgs) Handles lblLevel16_1.Click
        If level16_hund_ones_swap = False Then
            lblLevel16_2.Text = (level16_ones Mod 10)
            lblLevel16_4.Text = (level16_hundreds Mod 10)

            level16_hund_ones_swap = True
        Else
            lblLevel16_2.Text = (level16_hundreds Mod 10)
            lblLevel16_4.Text = (level16_ones Mod 10)

            level16_hund_ones_swap = False
        End If
    End Sub

    ''' <summary>
    ''' Adds one to whichever counter tile 4 currently shows. With the flag False, ones goes from 5
    ''' to 6. After a swap, hundreds is raised instead.
    ''' </summary>
    Private Sub lblLevel16_2_Click(sender As Object, e As EventArgs) Handles lblLevel16_2.Click
        If level16_hund_ones_swap = False Then
            level16_ones += 1
            lblLevel16_4.Text = (level16_ones Mod 10)
        Else
            level16_hundreds += 1
            lblLevel16_4.Text = (level16_hundreds Mod 10)
        End If
    End Sub

    ''' <summary>
    ''' Thousands steps by two from its reset value of 2. Tile 1 therefore only cycles through the
    ''' even digits 4, 6, 8, 0, 2.
    ''' </summary>
    Private Sub lblLevel16_3_Click(sender As Object, e As EventArgs) Handles lblLevel16_3.Click
        level16_thousands += 2
        lblLevel16_1.Text = (level16_thousands Mod 10)
    End Sub

    Private Sub lblLevel16_4_Click(sender As Object, e As EventArgs) Handles lblLevel16_4.Click
        ' Each click flips the flag and sets timLevel16_Tens.Enabled to match. btnNextLevel16_Click
        ' sets the flag without touching the timer.
        If level16_tens_loop = False Then
            timLevel16_Tens.Enabled = True

            level16_tens_loop = True
        Else
            timLevel16_Tens.Enabled = False

            level16_tens_loop = False
        End If
    End Sub

    ''' <summary>
    ''' While the flag is True, each tick lowers tens and redraws tile 3. From reset, 1001 becomes
    ''' 1000 and then 999, so the tile reads 1, 0, 9 and counts downward from there.
    ''' </summary>
    Private Sub timLevel16_Tens_Tick(sender As Object, e As EventArgs) Handles timLevel16_Tens.Tick
        If level16_tens_loop = True Then
            level16_tens -= 1
            lblLevel16_3.Text = (level16_tens Mod 10)
        End If
    End Sub

    Private Sub btnReset16_Click(sender As Object, e As EventArgs) Handles btnReset16.Click
        level16_thousands = 2
        level16_hundreds = 0
        level16_tens = 1001
        level16_ones = 5
        ' Unlike btnNextLevel16_Click, the reset sets the flag and also enables the timer, so the
        ' countdown starts running as soon as the level is reset.
        level16_tens_loop = True
        timLevel16_Tens.Enabled = True
        level16_hund_ones_swap = False

        lblLevel16_1.Text = (level16_thousands Mod 10)
        lblLevel16_2.Text = (level16_hundreds Mod 10)
        lblLevel16_3.Text = (level16_tens Mod 10)
        lblLevel16_4.Text = (level16_ones Mod 10)

        btnNextLevel17.Enabled = False
        btnNextLevel17.Visible = False

        lblLevel16_1.Enabled = True
        lblLevel16_2.Enabled = True
        lblLevel16_3.Enabled = True
        lblLevel16_4.Enabled = True
    End Sub
#End Region

#Region "Level 17"

    ''' <summary>
    ''' Moves from level 16 to level 17 by hiding level 16's controls and showing level 17's tiles
    ''' and reset button.
    ''' </summary>
    Private Sub btnNextLevel17_Click(sender As Object, e As EventArgs) Handles btnNextLevel17.Click
        lblLevel16_1.Enabled = False
        lblLevel16_1.Visible = False
        lblLevel16_2.Enabled = False
        lblLevel16_2.Visible = False
        lblLevel16_3.Enabled = False
        lblLevel16_3.Visible = False
        lblLevel16_4.Enabled = False
        lblLevel16_4.Visible = False
        btnReset16.Enabled = False
        btnReset16.Visible = False
        btnNextLevel17.Enabled = False
        btnNextLevel17.Visible = False

        lblLevel16_3.Text = 0

        lblLevel17_1.Enabled = True
        lblLevel17_1.Visible = True
        lblLevel17_2.Enabled = True
        lblLevel17_2.Visible = True
        lblLevel17_3.Enabled = True
        lblLevel17_3.Visible = True
        lblLevel17_4.Enabled = True
        lblLevel17_4.Visible = True
        btnReset17.Enabled = True
        btnReset17.Visible = True
    End Sub

    ''' <summary>
    ''' Swaps thousands and hundreds between tiles 1 and 2. The flag is True while tile 1 shows
    ''' hundreds.
    ''' </summary>
    Private Sub lblLevel17_1_Click(sender As Object, e As EventArgs) Handles lblLevel17_1.Click
        If level17_thou_hund_swap = False Then
            lblLevel17_1.Text = (level17_hundreds Mod 10)
            lblLevel17_2.Text = (level17_thousands Mod 10)

            level17_thou_hund_swap = True
        Else
            lblLevel17_1.Text = (level17_thousands Mod 10)
            lblLevel17_2.Text = (level17_hundreds Mod 10)

            level17_thou_hund_swap = False
        End If
    End Sub

    ''' <summary>
    ''' Tile 2 swaps tens and ones between tiles 3 and 4, not its own digit. The flag is True while
    ''' tile 4 shows tens.
    ''' </summary>
    Private Sub lblLevel17_2_Click(sender As Object, e As EventArgs) Handles lblLevel17_2.Click
        If level17_tens_ones_swap = False Then
            lblLevel17_3.Text = (level17_ones Mod 10)
            lblLevel17_4.Text = (level17_tens Mod 10)

            level17_tens_ones_swap = True
        Else
            lblLevel17_3.Text = (level17_tens Mod 10)
            lblLevel17_4.Text = (level17_ones Mod 10)

            level17_tens_ones_swap = False
        End If
    End Sub

    ''' <summary>
    ''' Adds two to the counter tile 2 shows: hundreds (0 to 2) when the flag is False, or thousands
    ''' (2 to 4) after a tile 1 swap. Both counters start even, so tile 2 only ever shows even
    ''' digits.
    ''' </summary>
    Private Sub lblLevel17_3_Click(sender As Object, e As EventArgs) Handles lblLevel17_3.Click
        If level17_thou_hund_swap = False Then
            level17_hundreds += 2
            lblLevel17_2.Text = (level17_hundreds Mod 10)
        Else
            level17_thousands += 2
            lblLevel17_2.Text = (level17_thousands Mod 10)
        End If
    End Sub

    ''' <summary>
    ''' Lowers the counter tile 4 itself shows. From reset, ones goes from 1006 to 1005 and the tile
    ''' reads "5". After a tile 2 swap, tens is lowered instead.
    ''' </summary>
    Private Sub lblLevel17_4_Click(sender As Object, e As EventArgs) Handles lblLevel17_4.Click
        If level17_tens_ones_swap = False Then
            level17_ones -= 1
            lblLevel17_4.Text = (level17_ones Mod 10)
        Else
            level17_tens -= 1
            lblLevel17_4.Text = (level17_tens Mod 10)
        End If
    End Sub

    Private Sub btnReset17_Click(sender As Object, e As EventArgs) Handles btnReset17.Click
        ' Tens and ones start at 1001 and 1006 because tile 4 only decrements them. Thousands and
        ' hundreds only grow in steps of two.
        level17_thousands = 2
        level17_hundreds = 0
        level17_tens = 1001
        level17_ones = 1006
        level17_thou_hund_swap = False
        level17_tens_ones_swap = False

        lblLevel17_1.Text = (level17_thousands Mod 10)
        lblLevel17_2.Text = (level17_hundreds Mod 10)
        lblLevel17_3.Text = (level17_tens Mod 10)
        lblLevel17_4.Text = (level17_ones Mod 10)

        btnNextLevel18.Enabled = False
        btnNextLevel18.Visible = False

        lblLevel17_1.Enabled = True
        lblLevel17_2.Enabled = True
        lblLevel17_3.Enabled = True
        lblLevel17_4.Enabled = True
    End Sub
#End Region

#Region "Level 18"

    ''' <summary>
    ''' Moves from level 17 to level 18 by hiding level 17's controls and showing level 18's.
    ''' </summary>
    Private Sub btnNextLevel18_Click(sender As Object, e As EventArgs) Handles btnNextLevel18.Click
        lblLevel17_1.Enabled = False
        lblLevel17_1.Visible = False
        lblLevel17_2.Enabled = False
        lblLevel17_2.Visible = False
        lblLevel17_3.Enabled = False
        lblLevel17_3.Visible = False
        lblLevel17_4.Enabled = False
        lblLevel17_4.Visible = False
        btnReset17.Enabled = False
        btnReset17.Visible = False
        btnNextLevel18.Enabled = False
        btnNextLevel18.Visible = False

        lblLevel17_3.Text = 0

        lblLevel18_1.Enabled = True
        lblLevel18_1.Visible = True
        lblLevel18_2.Enabled = True
        lblLevel18_2.Visible = True
        lblLevel18_3.Enabled = True
        lblLevel18_3.Visible = True
        lblLevel18_4.Enabled = True
        lblLevel18_4.Visible = True
        btnReset18.Enabled = True
        btnReset18.Visible = True
    End Sub

    ''' <summary>
    ''' Adds three to ones without redrawing; the new digit appears only when tile 4 is clicked.
    ''' Since 3 and 10 share no factor, ten clicks from 7 visit every digit: 0, 3, 6, 9, 2, 5, 8, 1,
    ''' 4, then 7 again.
    ''' </summary>
    Private Sub lblLevel18_1_Click(sender As Object, e As EventArgs) Handles lblLevel18_1.Click
        level18_ones += 3
    End Sub

    ''' <summary>
    ''' Copies the current tens digit onto tile 3. Tile 3's own clicks change tens without updating
    ''' any tile.
    ''' </summary>
    Private Sub lblLevel18_2_Click(sender As Object, e As EventArgs) Handles lblLevel18_2.Click
        lblLevel18_3.Text = (level18_tens Mod 10)
    End Sub

    ''' <summary>
    ''' Clicks alternate between adding and subtracting one, and the flag is False when the next
    ''' click adds. From reset, tens is therefore only ever 1 or 2.
    ''' </summary>
    Private Sub lblLevel18_3_Click(sender As Object, e As EventArgs) Handles lblLevel18_3.Click
        If level18_tens_switch = False Then
            level18_tens += 1

            level18_tens_switch = True
        Else
            level18_tens -= 1

            level18_tens_switch = False
        End If
    End Sub

    Private Sub lblLevel18_4_Click(sender As Object, e As EventArgs) Handles lblLevel18_4.Click
        ' Tile 4 redraws itself from ones, revealing the total built up by tile 1 clicks.
        lblLevel18_4.Text = (level18_ones Mod 10)
    End Sub

    Private Sub btnReset18_Click(sender As Object, e As EventArgs) Handles btnReset18.Click
        ' Only tens and ones exist for this level, so tiles 1 and 2 keep whatever text they
        ' already had.
        level18_tens = 1
        level18_ones = 7
        level18_tens_switch = False

        lblLevel18_3.Text = (level18_tens Mod 10)
        lblLevel18_4.Text = (level18_ones Mod 10)

        btnNextLevel19.Enabled = False
        btnNextLevel19.Visible = False

        lblLevel18_1.Enabled = True
        lblLevel18_2.Enabled = True
        lblLevel18_3.Enabled = True
        lblLevel18_4.Enabled = True
    End Sub
#End Region

#Region "Level 19"

    ''' <summary>
    ''' Moves from level 18 to level 19 by hiding level 18's controls and showing level 19's.
    ''' </summary>
    Private Sub btnNextLevel19_Click(sender As Object, e As EventArgs) Handles btnNextLevel19.Click
        lblLevel18_1.Enabled = False
        lblLevel18_1.Visible = False
        lblLevel18_2.Enabled = False
        lblLevel18_2.Visible = False
        lblLevel18_3.Enabled = False
        lblLevel18_3.Visible = False
        lblLevel18_4.Enabled = False
        lblLevel18_4.Visible = False
        btnReset18.Enabled = False
        btnReset18.Visible = False
        btnNextLevel19.Enabled = False
        btnNextLevel19.Visible = False

        lblLevel18_3.Text = 0

        lblLevel19_1.Enabled = True
        lblLevel19_1.Visible = True
        lblLevel19_2.Enabled = True
        lblLevel19_2.Visible = True
        lblLevel19_3.Enabled = True
        lblLevel19_3.Visible = True
        lblLevel19_4.Enabled = True
        lblLevel19_4.Visible = True
        btnReset19.Enabled = True
        btnReset19.Visible = True
    End Sub

    ''' <summary>
    ''' Tile 1 acts as a refresh. The other tiles change counters silently, and only this click
    ''' copies hundreds, tens and ones onto tiles 2 to 4.
    ''' </summary>
    Private Sub lblLevel19_1_Click(sender As Object, e As EventArgs) Handles lblLevel19_1.Click
        lblLevel19_2.Text = (level19_hundreds Mod 10)
        lblLevel19_3.Text = (level19_tens Mod 10)
        lblLevel19_4.Text = (level19_ones Mod 10)
    End Sub

    Private Sub lblLevel19_2_Click(sender As Object, e As EventArgs) Handles lblLevel19_2.Click
        ' Lowers tens without redrawing; it is paired with tile 3, which also raises tens.
        level19_tens -= 1
    End Sub

    Private Sub lblLevel19_3_Click(sender As Object, e As EventArgs) Handles lblLevel19_3.Click
        ' Raises tens and ones together. Following it with a tile 2 click gives a net change of
        ' ones plus one with tens unchanged, for example ones 8 to 9 while tens returns to 1001.
        level19_tens += 1
        level19_ones += 1
    End Sub

    Private Sub lblLevel19_4_Click(sender As Object, e As EventArgs) Handles lblLevel19_4.Click
        ' Hundreds moves in steps of two from 0, so after a refresh tile 2 only shows even digits.
        level19_hundreds += 2
    End Sub

    Private Sub btnReset19_Click(sender As Object, e As EventArgs) Handles btnReset19.Click
        level19_hundreds = 0
        ' Tens starts at 1001 so tile 2's decrements keep it positive for Mod 10.
        level19_tens = 1001
        level19_ones = 8

        ' Tile 1 is not written by the reset, because it has no counter at this level.
        lblLevel19_2.Text = (level19_hundreds Mod 10)
        lblLevel19_3.Text = (level19_tens Mod 10)
        lblLevel19_4.Text = (level19_ones Mod 10)

        btnNextLevel20.Enabled = False
        btnNextLevel20.Visible = False

        lblLevel19_1.Enabled = True
        lblLevel19_2.Enabled = True
        lblLevel19_3.Enabled = True
        lblLevel19_4.Enabled = True
    End Sub
#End Region

#Region "Level 20"

    ''' <summary>
    ''' Moves from level 19 to level 20 by hiding level 19's controls and showing level 20's.
    ''' </summary>
    Private Sub btnNextLevel20_Click(sender As Object, e As EventArgs) Handles btnNextLevel20.Click
        lblLevel19_1.Enabled = False
        lblLevel19_1.Visible = False
        lblLevel19_2.Enabled = False
        lblLevel19_2.Visible = False
        lblLevel19_3.Enabled = False
        lblLevel19_3.Visible = False
        lblLevel19_4.Enabled = False
        lblLevel19_4.Visible = False
        btnReset19.Enabled = False
        btnReset19.Visible = False
        btnNextLevel20.Enabled = False
        btnNextLevel20.Visible = False

        lblLevel19_3.Text = 0

        lblLevel20_1.Enabled = True
        lblLevel20_1.Visible = True
        lblLevel20_2.Enabled = True
        lblLevel20_2.Visible = True
        lblLevel20_3.Enabled = True
        lblLevel20_3.Visible = True
        lblLevel20_4.Enabled = True
        lblLevel20_4.Visible = True
        btnReset20.Enabled = True
        btnReset20.Visible = True
    End Sub

    Private Sub lblLevel20_1_Click(sender As Object, e As EventArgs) Handles lblLevel20_1.Click
        ' Lowers hundreds without redrawing; the change appears after a tile 4 or tile 2 click.
        level20_hundreds -= 1
    End Sub

    Private Sub lblLevel20_2_Click(sender As Object, e As EventArgs) Handles lblLevel20_2.Click
        ' Raises all four counters and redraws every tile. Tens and ones change only here, so
        ' their digits always stay eight apart mod 10. From 1 and 9 they become 2 and 0, then 3
        ' and 1.
        level20_thousands += 1
        level20_hundreds += 1
        level20_tens += 1
        level20_ones += 1

        lblLevel20_1.Text = (level20_thousands Mod 10)
        lblLevel20_2.Text = (level20_hundreds Mod 10)
        lblLevel20_3.Text = (level20_tens Mod 10)
        lblLevel20_4.Text = (level20_ones Mod 10)
    End Sub

    Private Sub lblLevel20_3_Click(sender As Object, e As EventArgs) Handles lblLevel20_3.Click
        ' Lowers thousands silently. Thousands and hundreds are the only counters that can move
        ' apart from the others.
        level20_thousands -= 1
    End Sub

    Private Sub lblLevel20_4_Click(sender As Object, e As EventArgs) Handles lblLevel20_4.Click
        ' Refreshes tiles 1 and 2 only. Tiles 3 and 4 are redrawn only by tile 2 clicks.
        lblLevel20_1.Text = (level20_thousands Mod 10)
        lblLevel20_2.Text = (level20_hundreds Mod 10)
    End Sub

    Private Sub btnReset20_Click(sender As Object, e As EventArgs) Handles btnReset20.Click
        ' Thousands and hundreds start at 1002 and 1000 because tiles 3 and 1 lower them. Their
        ' tiles read "2" and "0".
        level20_thousands = 1002
        level20_hundreds = 1000
        level20_tens = 1
        level20_ones = 9

        lblLevel20_1.Text = (level20_thousands Mod 10)
        lblLevel20_2.Text = (level20_hundreds Mod 10)
        lblLevel20_3.Text = (level20_tens Mod 10)
        lblLevel20_4.Text = (level20_ones Mod 10)

        ' Like the other resets, this hides the button that leads onward, which here is btnFinish.
        btnFinish.Enabled = False
        btnFinish.Visible = False

        lblLevel20_1.Enabled = True
        lblLevel20_2.Enabled = True
        lblLevel20_3.Enabled = True
        lblLevel20_4.Enabled = True
    End Sub
#End Region

#Region "Final sequence"

    ''' <summary>
    ''' Ends the game by hiding level 20's controls, showing the four end labels and starting
    ''' timEnd, whose ticks reveal the remaining items.
    ''' </summary>
    Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnFinish.Click
        lblLevel20_1.Enabled = False
        lblLevel20_1.Visible = False
        lblLevel20_2.Enabled = False
        lblLevel20_2.Visible = False
        lblLevel20_3.Enabled = False
        lblLevel20_3.Visible = False
        lblLevel20_4.Enabled = False
        lblLevel20_4.Visible = False
        btnReset20.Enabled = False
        btnReset20.Visible = False
        btnFinish.Enabled = False
        btnFinish.Visible = False

        lblLevel20_3.Text = 0

        lblEnd_1.Visible = True
        lblEnd_2.Visible = True
        lblEnd_3.Visible = True
        lblEnd_4.Visible = True
        timEnd.Enabled = True
    End Sub

    Private Sub timEnd_Tick(sender As Object, e As EventArgs) Handles timEnd.Tick
        ' The timer is never stopped, so end_ticks keeps counting. The >= tests keep each item
        ' shown once it appears: the game label at tick 3, the name at tick 4 and the close button
        ' at tick 6.
        end_ticks += 1

        If end_ticks >= 3 Then
            lblGame.Visible = True
        End If
        If end_ticks >= 4 Then
            lblName.Visible = True
        End If
        If end_ticks >= 6 Then
            btnClose.Visible = True
            btnClose.Enabled = True
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Application.Exit closes the application's forms and ends its message loop, which ends
        ' the program.
        Application.Exit()
    End Sub
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form's Dispose runs even if disposing components
        ' throws.
        Try
            ' components is disposed only on an explicit Dispose call (disposing True) and only
            ' when it exists. A finalizer call passes False and skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
