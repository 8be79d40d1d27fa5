' Runs a start-screen countdown and then a series of digit puzzles on one form, where each level
' shows four digit labels and the player clicks labels until the tested places read 2 and 0.
' Clicking Play sets timer_start, and timCountdown_Tick then counts title down from 2020, swaps
' the title labels for level 1 once it passes 2000, and on every tick also tests each level's
' labels for the winning digits. Each level keeps its own counters in form fields; its label click
' handlers change a counter and write that counter's last digit with Mod 10, its reset button
' restores the starting values, and its next-level button hides that level and shows the following
' one. Level 1 tests its win inside its own click handler rather than in the tick.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Countdown value shown on the title labels; it drops by one per tick while timer_start is 1
    ''' and goes back to 2020 once it falls to 1999.
    ''' </summary>
    Dim title As Integer = 2020
    ''' <summary>
    ''' Used as an on/off flag: 1 lets the tick handler count down, 0 leaves title untouched.
    ''' </summary>
    Dim timer_start As Integer = 0

    '(buttons will add #)
    Dim level1 As Integer = 2000

    ''' <summary>
    ''' Starts the countdown; hiding and disabling the button keeps a second click from setting the
    ''' flag again during the run.
    ''' </summary>
    Private Sub btnPlay_Click(sender As Object, e As EventArgs) Handles btnPlay.Click
        timer_start = 1
        btnPlay.Enabled = False
        btnPlay.Visible = False
    End Sub

    Private Sub timCountdown_Tick(sender As Object, e As EventArgs) Handles timCountdown.Tick

        ' Only the countdown depends on the flag; every win check below runs on each tick whether
        ' or not the countdown is active.
        If timer_start = 1 Then
            title -= 1
            ' The tens digit comes from the last three digits divided by 10 and the ones digit
            ' from Mod 10, so title 2013 gives 13 \ 10 = 1 and 3.
            lblTitle3.Text = (title Mod 1000) \ 10
            lblTitle4.Text = title Mod 10
        End If

        ' Falling below 2000 takes 21 ticks from 2020; on that tick the labels were just given 99
        ' and 9, but they are hidden in this same handler. Putting title back to 2020 and
        ' timer_start to 0 keeps this branch from running again on later ticks.
        If title <= 1999 Then
            timer_start = 0
            lblMessage1.Visible = False
            lblMessage2.Visible = False

            lblTitle1.Enabled = False
            lblTitle1.Visible = False
            lblTitle2.Enabled = False
            lblTitle2.Visible = False
            lblTitle3.Enabled = False
            lblTitle3.Visible = False
            lblTitle4.Enabled = False
            lblTitle4.Visible = False

            ' Level 1 becomes active here: its four labels and its reset button appear.
            lblLevel1_1.Enabled = True
            lblLevel1_1.Visible = True
            lblLevel1_2.Enabled = True
            lblLevel1_2.Visible = True
            lblLevel1_3.Enabled = True
            lblLevel1_3.Visible = True
            lblLevel1_4.Enabled = True
            lblLevel1_4.Visible = True

            btnReset1.Enabled = True
            btnReset1.Visible = True

            title = 2020
        End If

        ' Each level's win test compares its label text with 2 and 0 as numbers; a match shows
        ' that level's next-level button and disables its labels so further clicks cannot change
        ' the digits. Because the test repeats on every tick, each next-level handler overwrites
        ' one winning label with 0 so the button is not shown again after the level is left. And
        ' evaluates every operand, with no short-circuit.
        If lblLevel2_3.Text = 2 And lblLevel2_4.Text = 0 Then
            btnNextLevel3.Enabled = True
            btnNextLevel3.Visible = True

            lblLevel2_1.Enabled = False
            lblLevel2_2.Enabled = False
            lblLevel2_3.Enabled = False
            lblLevel2_4.Enabled = False
        End If

        If lblLevel3_3.Text = 2 And lblLevel3_4.Text = 0 Then
            btnNextLevel4.Enabled = True
            btnNextLevel4.Visible = True

            lblLevel3_1.Enabled = False
            lblLevel3_2.Enabled = False
            lblLevel3_3.Enabled = False
            lblLevel3_4.Enabled = False
        End If

        ' Level 4 is won only when all four places read 2, 0, 2, 0 in order.
        If lblLevel4_1.Text = 2 And lblLevel4_2.Text = 0 And lblLevel4_3.Text = 2 And lblLevel4_4.Text = 0 Then
            btnNextLevel5.Enabled = True
            btnNextLevel5.Visible = True

            lblLevel4_1.Enabled = False
            lblLevel4_2.Enabled = False
            lblLevel4_3.Enabled = False
            lblLevel4_4.Enabled = False
        End If

        If lblLevel5_3.Text = 2 And lblLevel5_4.Text = 0 Then
            btnNextLevel6.Enabled = True
            btnNextLevel6.Visible = True

            lblLevel5_1.Enabled = False
            lblLevel5_2.Enabled = False
            lblLevel5_3.Enabled = False
            lblLevel5_4.Enabled = False
        End If

        If lblLevel6_2.Text = 0 And lblLevel6_3.Text = 2 And lblLevel6_4.Text = 0 Then
            btnNextLevel7.Enabled = True
            btnNextLevel7.Visible = True

            lblLevel6_1.Enabled = False
            lblLevel6_2.Enabled = False
            lblLevel6_3.Enabled = False
            lblLevel6_4.Enabled = False
        End If

        If lblLevel7_3.Text = 2 And lblLevel7_4.Text = 0 Then
            btnNextLevel8.Enabled = True
            btnNextLevel8.Visible = True

            lblLevel7_1.Enabled = False
            lblLevel7_2.Enabled = False
            lblLevel7_3.Enabled = False
            lblLevel7_4.Enabled = False
        End If

        If lblLevel8_1.Text = 2 And lblLevel8_3.Text = 2 And lblLevel8_4.Text = 0 Then
            btnNextLevel9.Enabled = True
            btnNextLevel9.Visible = True

            lblLevel8_1.Enabled = False
            lblLevel8_2.Enabled = False
            lblLevel8_3.Enabled = False
            lblLevel8_4.Enabled = False
        End If

        ' Besides the digits, this level counts as won only while level9_ones_loop is False;
        ' levels 10 to 13 and 16 below add similar flag conditions of their own.
        If lblLevel9_1.Text = 2 And
           lblLevel9_3.Text = 2 And
           lblLevel9_4.Text = 0 And Not level9_ones_loop Then
            btnNextLevel10.Enabled = True
            btnNextLevel10.Visible = True

            lblLevel9_1.Enabled = False
            lblLevel9_2.Enabled = False
            lblLevel9_3.Enabled = False
            lblLevel9_4.Enabled = False
        End If

        If lblLevel10_2.Text = 0 And
           lblLevel10_3.Text = 2 And
           lblLevel10_4.Text = 0 And Not level10_tens_loops And Not level10_ones_loops Then
            btnNextLevel11.Enabled = True
            btnNextLevel11.Visible = True

            lblLevel10_1.Enabled = False
            lblLevel10_2.Enabled = False
            lblLevel10_3.Enabled = False
            lblLevel10_4.Enabled = False
        End If

        If lblLevel11_1.Text = 2 And
           lblLevel11_2.Text = 0 And
           lblLevel11_3.Text = 2 And
           lblLevel11_4.Text = 0 And
           Not level11_thousands_loops Then
            btnNextLevel12.Enabled = True
            btnNextLevel12.Visible = True

            lblLevel11_1.Enabled = False
            lblLevel11_2.Enabled = False
            lblLevel11_3.Enabled = False
            lblLevel11_4.Enabled = False
        End If

        If lblLevel12_2.Text = 0 And
           lblLevel12_3.Text = 2 And
           lblLevel12_4.Text = 0 And
           Not level12_hundreds_loop Then
            btnNextLevel13.Enabled = True
            btnNextLevel13.Visible = True

            lblLevel12_1.Enabled = False
            lblLevel12_2.Enabled = False
            lblLevel12_3.Enabled = False
            lblLevel12_4.Enabled = False
        End If

        If lblLevel13_1.Text = 2 And
           lblLevel13_2.Text = 0 And
           lblLevel13_3.Text = 2 And
           lblLevel13_4.Text = 0 And
           Not level13_thousands_loop Then
            btnNextLevel14.Enabled = True
            btnNextLevel14.Visible = True

            lblLevel13_1.Enabled = False
            lblLevel13_2.Enabled = False
            lblLevel13_3.Enabled = False
            lblLevel13_4.Enabled = False
        End If

        If lblLevel14_3.Text = 2 And lblLevel14_4.Text = 0 Then
            btnNextLevel15.Enabled = True
            btnNextLevel15.Visible = True

            lblLevel14_1.Enabled = False
            lblLevel14_2.Enabled = False
            lblLevel14_3.Enabled = False
            lblLevel14_4.Enabled = False
        End If

        If lblLevel15_1.Text = 2 And
           lblLevel15_2.Text = 0 And
           lblLevel15_3.Text = 2 And
           lblLevel15_4.Text = 0 Then
            btnNextLevel16.Enabled = True
            btnNextLevel16.Visible = True

            lblLevel15_1.Enabled = False
            lblLevel15_2.Enabled = False
            lblLevel15_3.Enabled = False
            lblLevel15_4.Enabled = False
        End If

        If lblLevel16_1.Text = 2 And
           lblLevel16_2.Text = 0 And
           lblLevel16_3.Text = 2 And
           lblLevel16_4.Text = 0 And
           Not level16_tens_loop Then
            btnNextLevel17.Enabled = True
            btnNextLevel17.Visible = True

            lblLevel16_1.Enabled = False
            lblLevel16_2.Enabled = False
            lblLevel16_3.Enabled = False
            lblLevel16_4.Enabled = False
        End If

        If lblLevel17_1.Text = 2 And
           lblLevel17_2.Text = 0 And
           lblLevel17_3.Text = 2 And
           lblLevel17_4.Text = 0 Then
            btnNextLevel18.Enabled = True
            btnNextLevel18.Visible = True

            lblLevel17_1.Enabled = False
            lblLevel17_2.Enabled = False
            lblLevel17_3.Enabled = False
            lblLevel17_4.Enabled = False
        End If

        If lblLevel18_3.Text = 2 And lblLevel18_4.Text = 0 Then
            btnNextLevel19.Enabled = True
            btnNextLevel19.Visible = True

            lblLevel18_1.Enabled = False
            lblLevel18_2.Enabled = False
            lblLevel18_3.Enabled = False
            lblLevel18_4.Enabled = False
        End If

        If lblLevel19_2.Text = 0 And
           lblLevel19_3.Text = 2 And
           lblLevel19_4.Text = 0 Then
            btnNextLevel20.Enabled = True
            btnNextLevel20.Visible = True

            lblLevel19_1.Enabled = False
            lblLevel19_2.Enabled = False
            lblLevel19_3.Enabled = False
            lblLevel19_4.Enabled = False
        End If

        ' The last level's win shows btnFinish instead of another next-level button.
        If lblLevel20_1.Text = 2 And
           lblLevel20_2.Text = 0 And
           lblLevel20_3.Text = 2 And
           lblLevel20_4.Text = 0 Then
            btnFinish.Enabled = True
            btnFinish.Visible = True

            lblLevel20_1.Enabled = False
            lblLevel20_2.Enabled = False
            lblLevel20_3.Enabled = False
            lblLevel20_4.Enabled = False
        End If

    End Sub

    '===========================LEVEL 1===========================
    '-----------------------RUN LEVEL 1---------------------------

    Private Sub lblLevel1_3_Click(sender As Object, e As EventArgs) Handles lblLevel1_3.Click
        ' Each click adds 10, so from 2000 the label shows 1 and then 2 (10 \ 10 and 20 \ 10); the
        ' exact test for 2020 is met on the second click, after which the disabled labels raise no
        ' further clicks.
        level1 += 10
        lblLevel1_3.Text = (level1 Mod 1000) \ 10

        ' Unlike the other levels, the win here is judged on the counter itself inside the click
        ' handler, not on label text in the tick handler.
        If level1 = 2020 Then
            btnNextLevel2.Enabled = True
            btnNextLevel2.Visible = True

            lblLevel1_1.Enabled = False
            lblLevel1_2.Enabled = False
            lblLevel1_3.Enabled = False
            lblLevel1_4.Enabled = False
        End If

    End Sub

    '-----------------------RESET LEVEL 1 COUNTER-----------------

    Private Sub btnReset1_Click(sender As Object, e As EventArgs) Handles btnReset1.Click
        ' Restores the starting counter and label, hides the next-level button in case the level
        ' was already won, and re-enables the labels the win disabled.
        level1 = 2000
        lblLevel1_3.Text = (level1 Mod 1000) \ 10

        btnNextLevel2.Enabled = False
        btnNextLevel2.Visible = False

        lblLevel1_1.Enabled = True
        lblLevel1_2.Enabled = True
        lblLevel1_3.Enabled = True
        lblLevel1_4.Enabled = True
    End Sub

    '---------------NEXT LEVEL ("next level" button)-------------
    Private Sub btnNextLevel2_Click(sender As Object, e As EventArgs) Handles btnNextLevel2.Click
        ' Hides level 1 and both its buttons, then shows level 2 with its reset button; level1
        ' keeps whatever value it had.
        lblLevel1_1.Enabled = False
        lblLevel1_1.Visible = False
        lblLevel1_2.Enabled = False
        lblLevel1_2.Visible = False
        lblLevel1_3.Enabled = False
        lblLevel1_3.Visible = False
        lblLevel1_4.Enabled = False
        lblLevel1_4.Visible = False

        btnReset1.Enabled = False
        btnReset1.Visible = False
        btnNextLevel2.Enabled = False
        btnNextLevel2.Visible = False

        lblLevel2_1.Enabled = True
        lblLevel2_1.Visible = True
        lblLevel2_2.Enabled = True
        lblLevel2_2.Visible = True
        lblLevel2_3.Enabled = True
        lblLevel2_3.Visible = True
        lblLevel2_4.Enabled = True
        lblLevel2_4.Visible = True

        btnReset2.Enabled = True
        btnReset2.Visible = True
    End Sub

    '===========================LEVEL 2===========================
    '-----------------------RUN LEVEL 2---------------------------
    Dim level2_tens As Integer = 0
    ''' <summary>
    ''' The ones counter starts at 1, so its label needs nine clicks (1 to 10) to read 0, while the
    ''' tens label needs two clicks to read 2.
    ''' </summary>
    Dim level2_ones As Integer = 1

    Private Sub lblLevel2_3_Click(sender As Object, e As EventArgs) Handles lblLevel2_3.Click
        level2_tens += 1
        ' Mod 10 wraps the shown digit, so 12 clicks also show 2 and satisfy the win test.
        lblLevel2_3.Text = level2_tens Mod 10
    End Sub

    Private Sub lblLevel2_4_Click(sender As Object, e As EventArgs) Handles lblLevel2_4.Click
        level2_ones += 1
        lblLevel2_4.Text = level2_ones Mod 10
    End Sub

    '-----------------------RESET LEVEL 2 COUNTER-----------------
    Private Sub btnReset2_Click(sender As Object, e As EventArgs) Handles btnReset2.Click
        level2_tens = 0
        level2_ones = 1

        ' Rewrites the labels from the restored counters so the display matches the state the next
        ' click will build on.
        lblLevel2_3.Text = level2_tens Mod 10
        lblLevel2_4.Text = level2_ones Mod 10

        btnNextLevel3.Enabled = False
        btnNextLevel3.Visible = False

        lblLevel2_1.Enabled = True
        lblLevel2_2.Enabled = True
        lblLevel2_3.Enabled = True
        lblLevel2_4.Enabled = True
    End Sub

    '---------------NEXT LEVEL ("next level" button)-------------
    Private Sub btnNextLevel3_Click(sender As Object, e As EventArgs) Handles btnNextLevel3.Click
        lblLevel2_1.Enabled = False
        lblLevel2_1.Visible = False
        lblLevel2_2.Enabled = False
        lblLevel2_2.Visible = False
        lblLevel2_3.Enabled = False
        lblLevel2_3.Visible = False
        lblLevel2_4.Enabled = False
        lblLevel2_4.Visible = False

        btnReset2.Enabled = False
        btnReset2.Visible = False
        btnNextLevel3.Enabled = False
        btnNextLevel3.Visible = False

        ' Clearing the winning tens digit stops the tick handler from matching level 2 again and
        ' re-showing btnNextLevel3.
        lblLevel2_3.Text = 0

        lblLevel3_1.Enabled = True
        lblLevel3_1.Visible = True
        lblLevel3_2.Enabled = True
        lblLevel3_2.Visible = True
        lblLevel3_3.Enabled = True
        lblLevel3_3.Visible = True
        lblLevel3_4.Enabled = True
        lblLevel3_4.Visible = True

        btnReset3.Enabled = True
        btnReset3.Visible = True
    End Sub

    '===========================LEVEL 3===========================
    '-----------------------RUN LEVEL 3---------------------------
    Dim level3_tens As Integer = 1000
    ''' <summary>
    ''' Level 3 counters count down, and starting at 1000 keeps them positive so Mod 10 yields 0 to
    ''' 9 instead of a negative digit. Tens shows 0 and needs eight decrements (992) to read 2; ones
    ''' shows 2 and needs two decrements (1000) to read 0.
    ''' </summary>
    Dim level3_ones As Integer = 1002

    ''' <summary>
    ''' The clicked label is not the one that changes: lblLevel3_1 drives the ones digit in
    ''' lblLevel3_4, and lblLevel3_2 drives the tens digit in lblLevel3_3.
    ''' </summary>
    Private Sub lblLevel3_1_Click(sender As Object, e As EventArgs) Handles lblLevel3_1.Click
        level3_ones -= 1
        lblLevel3_4.Text = level3_ones Mod 10
    End Sub

    Private Sub lblLevel3_2_Click(sender As Object, e As EventArgs) Handles lblLevel3_2.Click
        level3_tens -= 1
        lblLevel3_3.Text = level3_tens Mod 10
    End Sub

    '-----------------------RESET LEVEL 3 COUNTER-----------------
    Private Sub btnReset3_Click(sender As Object, e As EventArgs) Handles btnReset3.Click
        level3_tens = 1000
        level3_ones = 1002

        lblLevel3_3.Text = level3_tens Mod 10
        lblLevel3_4.Text = level3_ones Mod 10

        btnNextLevel4.Enabled = False
        btnNextLevel4.Visible = False

        lblLevel3_1.Enabled = True
        lblLevel3_2.Enabled = True
        lblLevel3_3.Enabled = True
        lblLevel3_4.Enabled = True
    End Sub

    '---------------NEXT LEVEL ("next level" button)-------------
    Private Sub btnNextLevel4_Click(sender As Object, e As EventArgs) Handles btnNextLevel4.Click
        lblLevel3_1.Enabled = False
        lblLevel3_1.Visible = False
        lblLevel3_2.Enabled = False
        lblLevel3_2.Visible = False
        lblLevel3_3.Enabled = False
        lblLevel3_3.Visible = False
        lblLevel3_4.Enabled = False
        lblLevel3_4.Visible = False

        btnReset3.Enabled = False
        btnReset3.Visible = False
        btnNextLevel4.Enabled = False
        btnNextLevel4.Visible = False

        ' Same guard as level 2: zeroing the tens label breaks the 2 and 0 match so btnNextLevel4
        ' stays hidden.
        lblLevel3_3.Text = 0

        lblLevel4_1.Enabled = True
        lblLevel4_1.Visible = True
        lblLevel4_2.Enabled = True
        lblLevel4_2.Visible = True
        lblLevel4_3.Enabled = True
        lblLevel4_3.Visible = True
        lblLevel4_4.Enabled = True
        lblLevel4_4.Visible = True

        btnReset4.Enabled = True
        btnReset4.Visible = True
    End Sub

    '===========================LEVEL 4===========================
    '-----------------------RUN LEVEL 4---------------------------
    Dim level4_thousands As Integer = 2
    ''' <summary>
    ''' After a reset the thousands and hundreds labels already read 2 and 0, so the win needs two
    ''' clicks on lblLevel4_1 (tens 0 to 2) and three on lblLevel4_3 (ones 1003 to 1000).
    ''' </summary>
    Dim level4_hundreds As Integer = 1000
    Dim level4_tens As Integer = 0
    Dim level4_ones As Integer = 1003

    ''' <summary>
    ''' Each level 4 label updates a different label: 4_1 writes 4_3, 4_2 writes 4_1, 4_3 writes 4_4
    ''' and 4_4 writes 4_2.
    ''' </summary>
    Private Sub lblLevel4_1_Click(sender As Object, e As EventArgs) Handles lblLevel4_1.Click
        level4_tens += 1
        lblLevel4_3.Text = level4_tens Mod 10
    End Sub

    Private Sub lblLevel4_2_Click(sender As Object, e As EventArgs) Handles lblLevel4_2.Click
        level4_thousands += 1
        lblLevel4_1.Text = level4_thousands Mod 10
    End Sub

    ''' <summary>
    ''' Counting down from 1003 keeps the value positive, so the shown digit stays between 0 and 9.
    ''' </summary>
    Private Sub lblLevel4_3_Click(sender As Object, e As EventArgs) Handles lblLevel4_3.Click
        level4_ones -= 1
        lblLevel4_4.Text = level4_ones Mod 10
    End Sub

    Private Sub lblLevel4_4_Click(sender As Object, e As EventArgs) Handles lblLevel4_4.Click
        level4_hundreds -= 1
        lblLevel4_2.Text = level4_hundreds Mod 10
    End Sub

    '-----------------------RESET LEVEL 4 COUNTER-----------------
    Private Sub btnReset4_Click(sender As Object, e As EventArgs) Handles btnReset4.Click
        level4_thousands = 2
        level4_hundreds = 1000
        level4_tens = 0
        level4_ones = 1003

        ' All four labels are rewritten, including the two that already start at the winning 2 and
        ' 0.
        lblLevel4_1.Text = level4_thousands Mod 10
        lblLevel4_2.Text = level4_hundreds Mod 10
        lblLevel4_3.Text = level4_tens Mod 10
        lblLevel4_4.Text = level4_ones Mod 10

        btnNextLevel5.Enabled = False
        btnNextLevel5.Visible = False

        lblLevel4_1.Enabled = True
        lblLevel4_2.Enabled = True
        lblLevel4_3.Enabled = True
        lblLevel4_4.Enabled = True
    End Sub

    '---------------NEXT LEVEL ("next level" button)-------------
    Private Sub btnNextLevel5_Click(sender As Object, e As EventArgs) Handles btnNextLevel5.Click
        lblLevel4_1.Enabled = False
        lblLevel4_1.Visible = False
        lblLevel4_2.Enabled = False
        lblLevel4_2.Visible = False
        lblLevel4_3.Enabled = False
        lblLevel4_3.Visible = False
        lblLevel4_4.Enabled = False
        lblLevel4_4.Visible = False

        btnReset4.Enabled = False
        btnReset4.Visible = False
        btnNextLevel5.Enabled = False
        btnNextLevel5.Visible = False

        ' Zeroing lblLevel4_3 breaks the 2, 0, 2, 0 match so the tick handler does not re-show
        ' btnNextLevel5.
        lblLevel4_3.Text = 0

        lblLevel5_1.Enabled = True
        lblLevel5_1.Visible = True
        lblLevel5_2.Enabled = True
        lblLevel5_2.Visible = True
        lblLevel5_3.Enabled = True
        lblLevel5_3.Visible = True
        lblLevel5_4.Enabled = True
        lblLevel5_4.Visible = True

        btnReset5.Enabled = True
        btnReset5.Visible = True
    End Sub

    '===========================LEVEL 5===========================
    '-----------------------RUN LEVEL 5---------------------------
    Dim level5_tens As Integer = 0
    ''' <summary>
    ''' The ones counter starts at 4; adding 5 alone only gives 9, 14, 19 and so on, which never end
    ''' in 0, so the +1 from lblLevel5_1 is needed. For example, one lblLevel5_1 click gives 5, then
    ''' one lblLevel5_4 click gives 10, shown as 0.
    ''' </summary>
    Dim level5_ones As Integer = 4
    ''' <summary>
    ''' Records whether the last lblLevel5_1 click added 1, which makes that label alternate between
    ''' adding and removing one.
    ''' </summary>
    Dim level5_ones_switch As Boolean = False

    ''' <summary>
    ''' Odd-numbered clicks add 1 and even-numbered clicks undo it, so repeated clicks swing between
    ''' two values rather than counting up.
    ''' </summary>
    Private Sub lblLevel5_1_Click(sender As Object, e As EventArgs) Handles lblLevel5_1.Click
        If level5_ones_switch = False Then
            level5_ones += 1
            lblLevel5_4.Text = level5_ones Mod 10
            level5_ones_switch = True
        Else
            level5_ones -= 1
            lblLevel5_4.Text = level5_ones Mod 10
            level5_ones_switch = False
        End If
    End Sub

    ''' <summary>
    ''' Two clicks bring the tens digit from 0 to the required 2.
    ''' </summary>
    Private Sub lblLevel5_3_Click(sender As Object, e As EventArgs) Handles lblLevel5_3.Click
        level5_tens += 1
        lblLevel5_3.Text = level5_tens Mod 10
    End Sub

    Private Sub lblLevel5_4_Click(sender As Object, e As EventArgs) Handles lblLevel5_4.Click
        level5_ones += 5
        lblLevel5_4.Text = level5_ones Mod 10
    End Sub

    '-----------------------RESET LEVEL 5 COUNTER-----------------
    Private Sub btnReset5_Click(sender As Object, e As EventArgs) Handles btnReset5.Click
        level5_tens = 0
        level5_ones = 4
        ' Clearing the switch makes the next lblLevel5_1 click add again, in step with the
        ' restored counter of 4.
        level5_ones_switch = False

        lblLevel5_3.Text = level5_tens Mod 10
        lblLevel5_4.Text = level5_ones Mod 10

        btnNextLevel6.Enabled = False
        btnNextLevel6.Visible = False

        lblLevel5_1.Enabled = True
        lblLevel5_2.Enabled = True
        lblLevel5_3.Enabled = True
        lblLevel5_4.Enabled = True
    End Sub

    '---------------NEXT LEVEL ("next level" button)-------------
    Private Sub btnNextLevel6_Click(sender As Object, e As EventArgs) Handles btnNextLevel6.Click
        lblLevel5_1.Enabled = False
        lblLevel5_1.Visible = False
        lblLevel5_2.Enabled = False
        lblLevel5_2.Visible = False
        lblLevel5_3.Enabled = False
        lblLevel5_3.Visible = False
        lblLevel5_4.Enabled = False
        lblLevel5_4.Visible = False

        btnReset5.Enabled = False
        btnReset5.Visible = False
        btnNextLevel6.Enabled = False
        btnNextLevel6.Visible = False

        ' Zeroing the tens label breaks the 2 and 0 match so btnNextLevel6 is not re-shown by the
        ' tick.
        lblLevel5_3.Text = 0

        lblLevel6_1.Enabled = True
        lblLevel6_1.Visible = True
        lblLevel6_2.Enabled = True
        lblLevel6_2.Visible = True
        lblLevel6_3.Enabled = True
        lblLevel6_3.Visible = True
        lblLevel6_4.Enabled = True
        lblLevel6_4.Visible = True

        btnReset6.Enabled = True
        btnReset6.Visible = True
    End Sub

    '===========================LEVEL 6===========================
    '-----------------------RUN LEVEL 6---------------------------
    Dim level6_hundreds As Integer = 0
    ''' <summary>
    ''' The hundreds label must read 0, tens 2 and ones 0; tens starts at 1000 and needs eight
    ''' lblLevel6_2 clicks to reach 992, while ones starts at 5 and needs five lblLevel6_1 clicks to
    ''' reach 10.
    ''' </summary>
    Dim level6_tens As Integer = 1000
    Dim level6_ones As Integer = 5
    ''' <summary>
    ''' Drives the same alternating +1 and -1 toggle as level 5, here on lblLevel6_4; it moves ones
    ''' by at most one, so reaching 0 still needs at least four lblLevel6_1 clicks.
    ''' </summary>
    Dim level6_ones_switch As Boolean = False

    Private Sub lblLevel6_1_Click(sender As Object, e As EventArgs) Handles lblLevel6_1.Click
        level6_ones += 1
        lblLevel6_4.Text = level6_ones Mod 10
    End Sub

    Private Sub lblLevel6_2_Click(sender As Object, e As EventArgs) Handles lblLevel6_2.Click
        level6_tens -= 1
        lblLevel6_3.Text = level6_tens Mod 10
    End Sub

    ''' <summary>
    ''' lblLevel6_3 moves the hundreds digit shown in lblLevel6_2, so once it leaves 0 it takes ten
    ''' clicks in total to read 0 again.
    ''' </summary>
    Private Sub lblLevel6_3_Click(sender As Object, e As EventArgs) Handles lblLevel6_3.Click
        level6_hundreds += 1
        lblLevel6_2.Text = level6_hundreds Mod 10
    End Sub

    Private Sub lblLevel6_4_Click(sender As Object, e As EventArgs) Handles lblLevel6_4.Click
        If level6_ones_switch = False Then
            level6_ones += 1
            lblLevel6_4.Text = level6_ones Mod 10
            level6_ones_switch = True
        Else
            level6_ones -= 1
            lblLevel6_4.Text = level6_ones Mod 10
            level6_ones_switch = False
        End If
    End Sub

    '-----------------------RESET LEVEL 6 COUNTER-----------------
    Private Sub btnReset6_Click(sender As Object, e As EventArgs) Handles btnReset6.Click
        ' Restores all level 6 counters and the toggle together, so the labels rewritten below
        ' match the values the next clicks will change.
        level6_hundreds = 0
        level6_tens = 1000
        level6_ones = 5
        level6_ones_switch = False

        lblLevel6_2.Text = level6_hundreds Mod 10
        lblLevel6_3.Text = level6_tens Mod 10
        lblLevel6_4.Text = level6_ones Mod 10

        btnNextLevel7.Enabled = False
        btnNextLevel7.Visible = False

        lblLevel6_1.Enabled = True
        lblLevel6_2.Enabled = True
        lblLevel6_3.Enabled = True
        lblLevel6_4.Enabled = True
    End Sub

End Class
