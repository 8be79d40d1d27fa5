Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Ends Level 6 and starts Level 7. The Level 7 labels are only shown here, not given new
    ''' digits; they keep whatever text they already hold until btnReset7 sets them.
    ''' </summary>
    Private Sub btnNextLevel7_Click(sender As Object, e As EventArgs) Handles btnNextLevel7.Click
        'Next Level button and reset Level 6 buttons to be disabled and invisible - Level 6 End
        lblLevel6_1.Enabled = False
        lblLevel6_1.Visible = False
        lblLevel6_2.Enabled = False
        lblLevel6_2.Visible = False
        lblLevel6_3.Enabled = False
        lblLevel6_3.Visible = False
        lblLevel6_4.Enabled = False
        lblLevel6_4.Visible = False
        btnReset6.Enabled = False
        btnReset6.Visible = False
        btnNextLevel7.Enabled = False
        btnNextLevel7.Visible = False
        '-----------------------------------------------------------------------------------------------

        lblLevel6_3.Text = 0

        '-----------------------------------------------------------------------------------------------
        'Reset button and Level 7 buttons to be enabled and visible - Level 7 Begin
        lblLevel7_1.Enabled = True
        lblLevel7_1.Visible = True
        lblLevel7_2.Enabled = True
        lblLevel7_2.Visible = True
        lblLevel7_3.Enabled = True
        lblLevel7_3.Visible = True
        lblLevel7_4.Enabled = True
        lblLevel7_4.Visible = True
        btnReset7.Enabled = True
        btnReset7.Visible = True
    End Sub

#Region "Level 7"
    ''' <summary>
    ''' Each tile is also a display. The _1 label shows the thousands digit, _2 hundreds, _3 tens
    ''' and _4 ones, so a click on one tile can change the digit shown on another.
    ''' </summary>
    Private Sub lblLevel7_1_Click(sender As Object, e As EventArgs) Handles lblLevel7_1.Click
        'The button increases the ones column by 3
        'Ones column cannot exceed "9" so it wraps around with Mod 10
        level7_ones += 3
        ' The Integer from Mod 10 is assigned straight to Text; this implicit conversion to a
        ' string compiles only with Option Strict Off.
        lblLevel7_4.Text = level7_ones Mod 10
    End Sub

    ''' <summary>
    ''' level7_ones_switch only records whether this tile's last click added, so consecutive clicks
    ''' alternate +1 and -1 and cancel out. It is not worked out from the digit. lblLevel7_1 clicks
    ''' in between (+3 each) do not change the next direction: 6, then 7, then 10 (shows 0), then 9.
    ''' </summary>
    Private Sub lblLevel7_2_Click(sender As Object, e As EventArgs) Handles lblLevel7_2.Click
        'Checks if the ones column is even or odd - then Even = +1 and Odd = -1
        If level7_ones_switch = False Then
            'Ones column is currently even (add 1)
            level7_ones += 1
            lblLevel7_4.Text = level7_ones Mod 10
            level7_ones_switch = True
        Else
            'Ones column is currently odd (minus 1)
            level7_ones -= 1
            lblLevel7_4.Text = level7_ones Mod 10
            level7_ones_switch = False
        End If
    End Sub

    Private Sub lblLevel7_3_Click(sender As Object, e As EventArgs) Handles lblLevel7_3.Click
        'Checks if the tens column is even or odd - then Even = +1 and Odd = -1
        If level7_tens_switch = False Then
            'Tens column is currently even (add 1)
            level7_tens += 1
            lblLevel7_3.Text = level7_tens Mod 10
            level7_tens_switch = True
        Else
            'Tens column is currently odd (minus 1)
            level7_tens -= 1
            lblLevel7_3.Text = level7_tens Mod 10
            level7_tens_switch = False
        End If
    End Sub

    Private Sub lblLevel7_4_Click(sender As Object, e As EventArgs) Handles lblLevel7_4.Click
        'The button decreases the tens column by 2
        'Tens column cannot go below "0" so it wraps around with Mod 10
        level7_tens -= 2
        ' Counting down from 1000: 998 shows 8, 996 shows 6.
        lblLevel7_3.Text = level7_tens Mod 10
    End Sub

    Private Sub btnReset7_Click(sender As Object, e As EventArgs) Handles btnReset7.Click
        'level7_tens = 1000 so that level7_tens Mod 10 = 0
        'level7_ones = 6 so that level7_ones Mod 10 = 6
        level7_tens = 1000
        level7_ones = 6
        ' Both switches go back to False, so the first click of lblLevel7_2 or lblLevel7_3 adds 1.
        level7_tens_switch = False
        level7_ones_switch = False
        lblLevel7_3.Text = level7_tens Mod 10
        lblLevel7_4.Text = level7_ones Mod 10

        'Next Level button to be disabled and invisible
        btnNextLevel8.Enabled = False
        btnNextLevel8.Visible = False

        'All buttons enabled (in case level 7 objective was met yet reset was pressed in order to try again - disables buttons)
        lblLevel7_1.Enabled = True
        lblLevel7_2.Enabled = True
        lblLevel7_3.Enabled = True
        lblLevel7_4.Enabled = True
        'No need to change reset because reset cannot be pressed if it's have not been visible and enabled
    End Sub
#End Region

    Private Sub btnNextLevel8_Click(sender As Object, e As EventArgs) Handles btnNextLevel8.Click
        'Next Level button and reset Level 7 buttons to be disabled and invisible - Level 7 End
        lblLevel7_1.Enabled = False
        lblLevel7_1.Visible = False
        lblLevel7_2.Enabled = False
        lblLevel7_2.Visible = False
        lblLevel7_3.Enabled = False
        lblLevel7_3.Visible = False
        lblLevel7_4.Enabled = False
        lblLevel7_4.Visible = False
        btnReset7.Enabled = False
        btnReset7.Visible = False
        btnNextLevel8.Enabled = False
        btnNextLevel8.Visible = False
        '-----------------------------------------------------------------------------------------------

        lblLevel7_3.Text = 0

        '-----------------------------------------------------------------------------------------------
        'Reset button and Level 8 buttons to be enabled and visible - Level 8 Begin
        lblLevel8_1.Enabled = True
        lblLevel8_1.Visible = True
        lblLevel8_2.Enabled = True
        lblLevel8_2.Visible = True
        lblLevel8_3.Enabled = True
        lblLevel8_3.Visible = True
        lblLevel8_4.Enabled = True
        lblLevel8_4.Visible = True
        btnReset8.Enabled = True
        btnReset8.Visible = True
    End Sub

#Region "Level 8"
    Private Sub lblLevel8_1_Click(sender As Object, e As EventArgs) Handles lblLevel8_1.Click
        'The button decreases the ones column by 2
        'Ones column cannot go below "0" so it wraps around with Mod 10
        level8_ones -= 2
        lblLevel8_4.Text = level8_ones Mod 10
    End Sub

    Private Sub lblLevel8_2_Click(sender As Object, e As EventArgs) Handles lblLevel8_2.Click
        'The button increases the tens column by 3
        'Tens column cannot exceed "9" so it wraps around with Mod 10
        level8_tens += 3
        lblLevel8_3.Text = level8_tens Mod 10
    End Sub

    Private Sub lblLevel8_3_Click(sender As Object, e As EventArgs) Handles lblLevel8_3.Click
        'Checks if the ones column is even or odd - then Even = +1 and Odd = -1
        If level8_ones_switch = False Then
            'Ones column is currently even (add 1)
            level8_ones += 1
            lblLevel8_4.Text = level8_ones Mod 10
            level8_ones_switch = True
        Else
            'Ones column is currently odd (minus 1)
            level8_ones -= 1
            lblLevel8_4.Text = level8_ones Mod 10
            level8_ones_switch = False
        End If
    End Sub

    Private Sub lblLevel8_4_Click(sender As Object, e As EventArgs) Handles lblLevel8_4.Click
        'The button decreases the thousands column by 1
        'Thousands column cannot go below "0" so it wraps around with Mod 10
        level8_thousands -= 1
        ' Counting down from 1002: 1001 shows 1, 1000 shows 0, 999 shows 9.
        lblLevel8_1.Text = level8_thousands Mod 10
    End Sub

    Private Sub btnReset8_Click(sender As Object, e As EventArgs) Handles btnReset8.Click
        'level8_thousands = 1002 so that level8_thousands Mod 10 = 2
        'level8_tens = 0 so that level8_tens Mod 10 = 0
        'level8_ones = 1007 so that level8_ones Mod 10 = 7
        level8_thousands = 1002
        ' level8_tens can start at 0 because no Level 8 tile lowers it. lblLevel8_2 only adds 3:
        ' 3, 6, 9, then 12 shows 2.
        level8_tens = 0
        ' lblLevel8_1 takes 2 per click from 1007: 1005 shows 5, then 1003 shows 3.
        level8_ones = 1007
        ' Reset returns the only switch in this level to False, so the first lblLevel8_3 click
        ' adds.
        level8_ones_switch = False
        lblLevel8_1.Text = level8_thousands Mod 10
        lblLevel8_3.Text = level8_tens Mod 10
        lblLevel8_4.Text = level8_ones Mod 10

        'Next Level button to be disabled and invisible
        btnNextLevel9.Enabled = False
        btnNextLevel9.Visible = False

        'All buttons enabled (in case level 8 objective was met yet reset was pressed in order to try again - disables buttons)
        lblLevel8_1.Enabled = True
        lblLevel8_2.Enabled = True
        lblLevel8_3.Enabled = True
        lblLevel8_4.Enabled = True
        'No need to change reset because reset cannot be pressed if it's have not been visible and enabled
    End Sub
#End Region

    Private Sub btnNextLevel9_Click(sender As Object, e As EventArgs) Handles btnNextLevel9.Click
        'Next Level button and reset Level 8 buttons to be disabled and invisible - Level 8 End
        lblLevel8_1.Enabled = False
        lblLevel8_1.Visible = False
        lblLevel8_2.Enabled = False
        lblLevel8_2.Visible = False
        lblLevel8_3.Enabled = False
        lblLevel8_3.Visible = False
        lblLevel8_4.Enabled = False
        lblLevel8_4.Visible = False
        btnReset8.Enabled = False
        btnReset8.Visible = False
        btnNextLevel9.Enabled = False
        btnNextLevel9.Visible = False
        '-----------------------------------------------------------------------------------------------

        lblLevel8_3.Text = 0

        '-----------------------------------------------------------------------------------------------
        'Reset button and Level 9 buttons to be enabled and visible - Level 9 Begin
        lblLevel9_1.Enabled = True
        lblLevel9_1.Visible = True
        lblLevel9_2.Enabled = True
        lblLevel9_2.Visible = True
        lblLevel9_3.Enabled = True
        lblLevel9_3.Visible = True
        lblLevel9_4.Enabled = True
        lblLevel9_4.Visible = True
        btnReset9.Enabled = True
        btnReset9.Visible = True
    End Sub

#Region "Level 9"
    Private Sub lblLevel9_1_Click(sender As Object, e As EventArgs) Handles lblLevel9_1.Click
        'The button decreases the tens column by 3
        'Tens column cannot go below "0" so it wraps around with Mod 10
        level9_tens -= 3
        lblLevel9_3.Text = level9_tens Mod 10
    End Sub

    Private Sub lblLevel9_2_Click(sender As Object, e As EventArgs) Handles lblLevel9_2.Click
        'Checks if the tens column is even or odd - then Even = +1 and Odd = -1
        If level9_tens_switch = False Then
            'Tens column is currently even (add 1)
            level9_tens += 1
            lblLevel9_3.Text = level9_tens Mod 10
            level9_tens_switch = True
        Else
            'Tens column is currently odd (minus 1)
            level9_tens -= 1
            lblLevel9_3.Text = level9_tens Mod 10
            level9_tens_switch = False
        End If
    End Sub

    Private Sub lblLevel9_3_Click(sender As Object, e As EventArgs) Handles lblLevel9_3.Click
        'The button decreases the thousands column by 4
        'Thousands column cannot go below "0" so it wraps around with Mod 10
        level9_thousands -= 4
        lblLevel9_1.Text = level9_thousands Mod 10
    End Sub

    Private Sub lblLevel9_4_Click(sender As Object, e As EventArgs) Handles lblLevel9_4.Click
        'This button enables and then disables the timer, checking for level9_ones_loop
        If level9_ones_loop = False Then
            ' The flag and timLevel9_Ones.Enabled are flipped together, so the flag alone decides
            ' what the next click does.
            timLevel9_Ones.Enabled = True
            level9_ones_loop = True
        Else
            timLevel9_Ones.Enabled = False
            level9_ones_loop = False
        End If
    End Sub

    ''' <summary>
    ''' btnReset9 clears level9_ones_loop but leaves timLevel9_Ones.Enabled as it was, so the timer
    ''' can keep firing after a reset. This flag check is what stops the ones digit from moving.
    ''' From the reset value 8 the ticks show 9, then 10 (shows 0), then 11 (shows 1).
    ''' </summary>
    Private Sub timLevel9_Ones_Tick(sender As Object, e As EventArgs) Handles timLevel9_Ones.Tick
        'In the Activity, the loop is to add 1 to the ones column until it reaches 9 then cycles to 0
        'Only activates when the toggle is on
        If level9_ones_loop = True Then
            level9_ones += 1
            lblLevel9_4.Text = level9_ones Mod 10
        End If
    End Sub

    Private Sub btnReset9_Click(sender As Object, e As EventArgs) Handles btnReset9.Click
        'level9_thousands = 1002 so that level9_thousands Mod 10 = 2
        'level9_tens = 1000 so that level9_tens Mod 10 = 0
        'level9_ones = 8 so that level9_ones Mod 10 = 8
        level9_thousands = 1002
        level9_tens = 1000
        level9_ones = 8
        level9_tens_switch = False
        ' Only the flag is cleared here. The next lblLevel9_4 click sees False, enables the
        ' already running timer again and sets the flag, so counting resumes on the next tick.
        level9_ones_loop = False
        lblLevel9_1.Text = level9_thousands Mod 10
        lblLevel9_3.Text = level9_tens Mod 10
        lblLevel9_4.Text = level9_ones Mod 10

        'Next Level button to be disabled and invisible
        btnNextLevel10.Enabled = False
        btnNextLevel10.Visible = False

        'All buttons enabled (in case level 9 objective was met yet reset was pressed in order to try again - disables buttons)
        lblLevel9_1.Enabled = True
        lblLevel9_2.Enabled = True
        lblLevel9_3.Enabled = True
        lblLevel9_4.Enabled = True
        'No need to change reset because reset cannot be pressed if it's have not been visible and enabled
    End Sub
#End Region

    Private Sub btnNextLevel10_Click(sender As Object, e As EventArgs) Handles btnNextLevel10.Click
        'Next Level button and reset Level 9 buttons to be disabled and invisible - Level 9 End
        lblLevel9_1.Enabled = False
        lblLevel9_1.Visible = False
        lblLevel9_2.Enabled = False
        lblLevel9_2.Visible = False
        lblLevel9_3.Enabled = False
        lblLevel9_3.Visible = False
        lblLevel9_4.Enabled = False
        lblLevel9_4.Visible = False
        btnReset9.Enabled = False
        btnReset9.Visible = False
        btnNextLevel10.Enabled = False
        btnNextLevel10.Visible = False
        '-----------------------------------------------------------------------------------------------

        lblLevel9_3.Text = 0

        '-----------------------------------------------------------------------------------------------
        'Reset button and Level 10 buttons to be enabled and visible - Level 10 Begin
        lblLevel10_1.Enabled = True
        lblLevel10_1.Visible = True
        lblLevel10_2.Enabled = True
        lblLevel10_2.Visible = True
        lblLevel10_3.Enabled = True
        lblLevel10_3.Visible = True
        lblLevel10_4.Enabled = True
        lblLevel10_4.Visible = True
        btnReset10.Enabled = True
        btnReset10.Visible = True
    End Sub

#Region "Level 10"
    Private Sub lblLevel10_1_Click(sender As Object, e As EventArgs) Handles lblLevel10_1.Click
        'This button enable and then disables the timer pairig that was enabled with checking for level10_tens_loops
        If level10_tens_loops = False Then
            timLevel10_Tens.Enabled = True
            level10_tens_loops = True
        Else
            timLevel10_Tens.Enabled = False
            level10_tens_loops = False
        End If
    End Sub

    Private Sub lblLevel10_2_Click(sender As Object, e As EventArgs) Handles lblLevel10_2.Click
        'This button enable and then disables the timer pairig that was enabled with checking for level10_ones_loops
        If level10_ones_loops = False Then
            timLevel10_Ones.Enabled = True
            level10_ones_loops = True
        Else
            timLevel10_Ones.Enabled = False
            level10_ones_loops = False
        End If
    End Sub

    Private Sub lblLevel10_3_Click(sender As Object, e As EventArgs) Handles lblLevel10_3.Click
        'The button decreases the hundreds column by 1
        'Hundreds column is set at 1000 so that it starts at 0 and wraps around with Mod 10
        level10_hundreds -= 1
        ' From 1000 the first click gives 999 and shows 9.
        lblLevel10_2.Text = level10_hundreds Mod 10
    End Sub

    ''' <summary>
    ''' From the reset value 9, the first click gives 12 (shows 2) and the second returns to 9. The
    ''' lblLevel10_2 timer adds 2 in between without flipping level10_ones_switch.
    ''' </summary>
    Private Sub lblLevel10_4_Click(sender As Object, e As EventArgs) Handles lblLevel10_4.Click
        'Checks if the ones column is even or odd - then Even = +3 and Odd = -3
        If level10_ones_switch = False Then
            'Ones column is currently even (add 3)
            level10_ones += 3
            lblLevel10_4.Text = level10_ones Mod 10
            level10_ones_switch = True
        Else
            'Ones column is currently odd (minus 3)
            level10_ones -= 3
            lblLevel10_4.Text = level10_ones Mod 10
            level10_ones_switch = False
        End If
    End Sub

    Private Sub timLevel10_Tens_Tick(sender As Object, e As EventArgs) Handles timLevel10_Tens.Tick
        'In the Activity, the loop is to decrease 1 to the tens column until it reaches 0 then cycles to 9
        'Only activates when the toggle is on
        If level10_tens_loops = True Then
            ' Subtracts 1 per tick from 1000: 999 shows 9, 998 shows 8. It takes 1000 ticks before
            ' the value would go below zero.
            level10_tens -= 1
            lblLevel10_3.Text = level10_tens Mod 10
        End If
    End Sub

    Private Sub timLevel10_Ones_Tick(sender As Object, e As EventArgs) Handles timLevel10_Ones.Tick
        'In the Activity, the loop is to increase 2 to the ones column until it reaches 9 and cycles to 1 or 0 usually
        'Only activates when the toggle is on
        If level10_ones_loops = True Then
            level10_ones += 2
            ' Adds 2 per tick from 9: 11 shows 1, 13 shows 3. From this start the digit stays odd
            ' until lblLevel10_4 shifts it by 3.
            lblLevel10_4.Text = level10_ones Mod 10
        End If
    End Sub

    Private Sub btnReset10_Click(sender As Object, e As EventArgs) Handles btnReset10.Click
        'level10_hundreds = 1000 so that level10_hundreds Mod 10 = 0
        'level10_tens = 1000 so that level10_tens Mod 10 = 0
        'level10_ones = 9 so that level10_ones Mod 10 = 9
        level10_hundreds = 1000
        level10_tens = 1000
        level10_ones = 9
        level10_ones_switch = False
        ' Both loop flags are cleared but neither timer is disabled. The flag checks in the tick
        ' handlers are what stop the tens and ones digits after a reset.
        level10_tens_loops = False
        level10_ones_loops = False
        lblLevel10_2.Text = level10_hundreds Mod 10
        lblLevel10_3.Text = level10_tens Mod 10
        lblLevel10_4.Text = level10_ones Mod 10

        'Next Level button to be disabled and invisible
        btnNextLevel11.Enabled = False
        btnNextLevel11.Visible = False

        'All buttons enabled (in case level 10 objective was met yet reset was pressed in order to try again - disables buttons)
        lblLevel10_1.Enabled = True
        lblLevel10_2.Enabled = True
        lblLevel10_3.Enabled = True
        lblLevel10_4.Enabled = True
        'No need to change reset because reset cannot be pressed if it's have not been visible and enabled
    End Sub

#End Region

    Private Sub btnNextLevel11_Click(sender As Object, e As EventArgs) Handles btnNextLevel11.Click
        'Next Level button and reset Level 10 buttons to be disabled and invisible - Level 10 End
        lblLevel10_1.Enabled = False
        lblLevel10_1.Visible = False
        lblLevel10_2.Enabled = False
        lblLevel10_2.Visible = False
        lblLevel10_3.Enabled = False
        lblLevel10_3.Visible = False
        lblLevel10_4.Enabled = False
        lblLevel10_4.Visible = False
        btnReset10.Enabled = False
        btnReset10.Visible = False
        btnNextLevel11.Enabled = False
        btnNextLevel11.Visible = False
        '-----------------------------------------------------------------------------------------------

        lblLevel10_3.Text = 0

        '-----------------------------------------------------------------------------------------------
        'Reset button and Level 11 buttons to be enabled and visible - Level 11 Begin
        lblLevel11_1.Enabled = True
        lblLevel11_1.Visible = True
        lblLevel11_2.Enabled = True
        lblLevel11_2.Visible = True
        lblLevel11_3.Enabled = True
        lblLevel11_3.Visible = True
        lblLevel11_4.Enabled = True
        lblLevel11_4.Visible = True
        btnReset11.Enabled = True
        btnReset11.Visible = True
    End Sub

#Region "Level 11"
    Private Sub lblLevel11_1_Click(sender As Object, e As EventArgs) Handles lblLevel11_1.Click
        'The button decreases the hundreds column by 2
        'Hundreds column cannot go below "0" so it wraps around with Mod 10
        level11_hundreds -= 2
        ' Subtracts 2 per click from 1000: 998 shows 8, 996 shows 6.
        lblLevel11_2.Text = level11_hundreds Mod 10
    End Sub

    Private Sub lblLevel11_2_Click(sender As Object, e As EventArgs) Handles lblLevel11_2.Click
        'Checks if the ones column is even or odd - then Even = +1 and Odd = -1
        If level11_ones_switch = False Then
            'Ones column is currently even (add 1)
            level11_ones += 1
            lblLevel11_4.Text = level11_ones Mod 10
            level11_ones_switch = True
        Else
            'Ones column is currently odd (minus 1)
            level11_ones -= 1
            lblLevel11_4.Text = level11_ones Mod 10
            level11_ones_switch = False
        End If
    End Sub

    ''' <summary>
    ''' Tens and ones are raised together, but level11_ones_switch is not flipped. A later
    ''' lblLevel11_2 click still goes the way the switch was last left.
    ''' </summary>
    Private Sub lblLevel11_3_Click(sender As Object, e As EventArgs) Handles lblLevel11_3.Click
        'The button increases the tens column by 1 and the ones column by 1 on the same move
        'Tens column and ones column cannot exceed "9" so they wrap around with Mod 10
        level11_tens += 1
        lblLevel11_3.Text = level11_tens Mod 10
        level11_ones += 1
        lblLevel11_4.Text = level11_ones Mod 10
    End Sub

    Private Sub lblLevel11_4_Click(sender As Object, e As EventArgs) Handles lblLevel11_4.Click
        'This button enable and then disables the timer pairig that was enabled with checking for level11_thousands_loops
        If level11_thousands_loops = False Then
            timLevel11_Thousands.Enabled = True
            level11_thousands_loops = True
        Else
            timLevel11_Thousands.Enabled = False
            level11_thousands_loops = False
        End If
    End Sub

    ''' <summary>
    ''' Reset clears level11_thousands_loop without disabling timLevel11_Thousands, so this check is
    ''' what stops the thousands digit after a reset.
    ''' </summary>
    Private Sub timLevel11_Thousands_Tick(sender As Object, e As EventArgs) Handles timLevel11_Thousands.Tick
        'In the Activity, the loop is to decrease 2 to the thousands column until it reaches 0 then cycles to 8 if odd or 9 if even
        'Only activates when the toggle is on
        If level11_thousands_loops = True Then
            ' Subtracts 2 per tick from 1002: 1000 shows 0, then 998 shows 8. From this start the
            ' thousands digit only takes even values.
            level11_thousands -= 2
            lblLevel11_1.Text = level11_thousands Mod 10
        End If
    End Sub

    Private Sub btnReset11_Click(sender As Object, e As EventArgs) Handles btnReset11.Click
        'level11_thousands = 1002 so that level11_thousands Mod 10 = 2
        'level11_hundreds = 1000 so that level11_hundreds Mod 10 = 0
        'level11_tens = 1 so that level11_tens Mod 10 = 1
        'level11_ones = 1000 so that level11_ones Mod 10 = 0, level11_ones_switch = True
        level11_thousands = 1002
        level11_hundreds = 1000
        ' level11_tens can start at 1 because it is only ever raised, by lblLevel11_3.
        level11_tens = 1
        level11_ones = 1000
        ' Starting the switch at True makes the first lblLevel11_2 click subtract: 1000 becomes
        ' 999 and shows 9. This is why level11_ones starts at 1000 rather than 0.
        level11_ones_switch = True
        level11_thousands_loops = False
        lblLevel11_1.Text = level11_thousands Mod 10
        lblLevel11_2.Text = level11_hundreds Mod 10
        lblLevel11_3.Text = level11_tens Mod 10
        lblLevel11_4.Text = level11_ones Mod 10

        'Next Level button to be disabled and invisible
        btnNextLevel12.Enabled = False
        btnNextLevel12.Visible = False

        'All buttons enabled (in case level 11 objective was met yet reset was pressed in order to try again - disables buttons)
        lblLevel11_1.Enabled = True
        lblLevel11_2.Enabled = True
        lblLevel11_3.Enabled = True
        lblLevel11_4.Enabled = True
        'No need to change reset because reset cannot be pressed if it's have not been visible and enabled
    End Sub

#End Region

    Private Sub btnNextLevel12_Click(sender As Object, e As EventArgs) Handles btnNextLevel12.Click
        'Next Level button and reset Level 11 buttons to be disabled and invisible - Level 11 End
        lblLevel11_1.Enabled = False
        lblLevel11_1.Visible = False
        lblLevel11_2.Enabled = False
        lblLevel11_2.Visible = False
        lblLevel11_3.Enabled = False
        lblLevel11_3.Visible = False
        lblLevel11_4.Enabled = False
        lblLevel11_4.Visible = False
        btnReset11.Enabled = False
        btnReset11.Visible = False
        btnNextLevel12.Enabled = False
        btnNextLevel12.Visible = False
        '-----------------------------------------------------------------------------------------------

        lblLevel11_3.Text = 0

        '-----------------------------------------------------------------------------------------------
        'Reset button and Level 12 buttons to be enabled and visible - Level 12 Begin
        lblLevel12_1.Enabled = True
        lblLevel12_1.Visible = True
        lblLevel12_2.Enabled = True
        lblLevel12_2.Visible = True
        lblLevel12_3.Enabled = True
        lblLevel12_3.Visible = True
        lblLevel12_4.Enabled = True
        lblLevel12_4.Visible = True
        btnReset12.Enabled = True
        btnReset12.Visible = True
    End Sub

#Region "Level 12"
    Private Sub lblLevel12_1_Click(sender As Object, e As EventArgs) Handles lblLevel12_1.Click
        'The button decreases the tens column by 2 as the ones column is decreased by 2
        'Tens and ones can not go below 0 so the numbers are set higher so that it appears to decrease for objective
        level12_tens -= 2
        lblLevel12_3.Text = level12_tens Mod 10
        level12_ones -= 2
        lblLevel12_4.Text = level12_ones Mod 10
    End Sub

    Private Sub lblLevel12_2_Click(sender As Object, e As EventArgs) Handles lblLevel12_2.Click
        'Checks if the ones column is even or odd - then Even = +3 and Odd = -3
        If level12_ones_switch = False Then
            'Ones column is currently even (add 3)
            level12_ones += 3
            lblLevel12_4.Text = level12_ones Mod 10
            level12_ones_switch = True
        Else
            'Ones column is currently odd (minus 3)
            level12_ones -= 3
            lblLevel12_4.Text = level12_ones Mod 10
            level12_ones_switch = False
        End If
    End Sub

    Private Sub lblLevel12_3_Click(sender As Object, e As EventArgs) Handles lblLevel12_3.Click
        'This button enable and then disables the timer pairig that was enabled with checking for level12_hundreds_loop
        If level12_hundreds_loop = False Then
            timLevel12_Hundreds.Enabled = True
            level12_hundreds_loop = True
        Else
            timLevel12_Hundreds.Enabled = False
            level12_hundreds_loop = False
        End If
    End Sub

    ''' <summary>
    ''' level12_tens_switch is read but never flipped in this handler, so repeated clicks keep
    ''' moving the tens digit the same way. After btnReset12 sets it True, each click subtracts 1:
    ''' 1001, then 1000 (shows 0), then 999 (shows 9).
    ''' </summary>
    Private Sub lblLevel12_4_Click(sender As Object, e As EventArgs) Handles lblLevel12_4.Click
        'Checks the tens column switch - then False = +1 and True = -1
        If level12_tens_switch = False Then
            'Tens column switch is off (add 1)
            level12_tens += 1
            lblLevel12_3.Text = level12_tens Mod 10
        Else
            'Tens column switch is on (minus 1)
            level12_tens -= 1
            lblLevel12_3.Text = level12_tens Mod 10
        End If
    End Sub

    ''' <summary>
    ''' The flag check lets the tick do nothing while level12_hundreds_loop is False, even if
    ''' timLevel12_Hundreds is still enabled after btnReset12.
    ''' </summary>
    Private Sub timLevel12_Hundreds_Tick(sender As Object, e As EventArgs) Handles timLevel12_Hundreds.Tick
        'In the Activity, the loop is to decrease 2 to the hundreds column until it reaches 0 then cycles to 8
        'Only activates when the toggle is on
        If level12_hundreds_loop = True Then
            ' From 1000: 998 shows 8, 996 shows 6, down to 990, which shows 0. The hundreds digit
            ' stays even.
            level12_hundreds -= 2
            lblLevel12_2.Text = level12_hundreds Mod 10
        End If
    End Sub

    Private Sub btnReset12_Click(sender As Object, e As EventArgs) Handles btnReset12.Click
        'level12_hundreds = 1000 so that level12_hundreds Mod 10 = 0
        'level12_tens = 1001 so that level12_tens Mod 10 = 1, level12_tens_switch = True
        'level12_ones = 1001 so that level12_ones Mod 10 = 1, level12_ones_switch = True
        level12_hundreds = 1000
        level12_tens = 1001
        level12_ones = 1001
        level12_tens_switch = True
        ' True makes the first lblLevel12_2 click subtract 3: 1001 becomes 998 and shows 8.
        level12_ones_switch = True
        level12_hundreds_loop = False
        lblLevel12_2.Text = level12_hundreds Mod 10
        lblLevel12_3.Text = level12_tens Mod 10
        lblLevel12_4.Text = level12_ones Mod 10

        'Next Level button to be disabled and invisible
        btnNextLevel13.Enabled = False
        btnNextLevel13.Visible = False

        'All buttons enabled (in case level 12 objective was met yet reset was pressed in order to try again - disables buttons)
        lblLevel12_1.Enabled = True
        lblLevel12_2.Enabled = True
        lblLevel12_3.Enabled = True
        lblLevel12_4.Enabled = True
        'No need to change reset because reset cannot be pressed if it's have not been visible and enabled
    End Sub

#End Region

    Private Sub btnNextLevel13_Click(sender As Object, e As EventArgs) Handles btnNextLevel13.Click
        'Next Level button and reset Level 12 buttons to be disabled and invisible - Level 12 End
        lblLevel12_1.Enabled = False
        lblLevel12_1.Visible = False
        lblLevel12_2.Enabled = False
        lblLevel12_2.Visible = False
        lblLevel12_3.Enabled = False
        lblLevel12_3.Visible = False
        lblLevel12_4.Enabled = False
        lblLevel12_4.Visible = False
        btnReset12.Enabled = False
        btnReset12.Visible = False
        btnNextLevel13.Enabled = False
        btnNextLevel13.Visible = False
        '-----------------------------------------------------------------------------------------------

        lblLevel12_3.Text = 0

        '-----------------------------------------------------------------------------------------------
        'Reset button and Level 13 buttons to be enabled and visible - Level 13 Begin
        lblLevel13_1.Enabled = True
        lblLevel13_1.Visible = True
        lblLevel13_2.Enabled = True
        lblLevel13_2.Visible = True
        lblLevel13_3.Enabled = True
        lblLevel13_3.Visible = True
        lblLevel13_4.Enabled = True
        lblLevel13_4.Visible = True
        btnReset13.Enabled = True
        btnReset13.Visible = True
    End Sub

#Region "Level 13"
    Private Sub lblLevel13_1_Click(sender As Object, e As EventArgs) Handles lblLevel13_1.Click
        'The button increases the hundreds column by 1 and the tens column by 1 on the same move
        'Hundreds and tens cannot exceed "9" so they wrap around with Mod 10
        level13_hundreds += 1
        lblLevel13_2.Text = level13_hundreds Mod 10
        level13_tens += 1
        lblLevel13_3.Text = level13_tens Mod 10
    End Sub

    Private Sub lblLevel13_2_Click(sender As Object, e As EventArgs) Handles lblLevel13_2.Click
        'This button enable and then disables the timer pairig that was enabled with checking for level13_thousands_loop
        If level13_thousands_loop = False Then
            timLevel13_Thousands.Enabled = True
            level13_thousands_loop = True
        Else
            timLevel13_Thousands.Enabled = False
            level13_thousands_loop = False
        End If
    End Sub

    Private Sub lblLevel13_3_Click(sender As Object, e As EventArgs) Handles lblLevel13_3.Click
        'Checks if the hundreds column is even or odd - then Even = +1 and Odd = -1
        If level13_hundreds_switch = False Then
            'Hundreds column is currently even (add 1)
            level13_hundreds += 1
            lblLevel13_2.Text = level13_hundreds Mod 10
            level13_hundreds_switch = True
        Else
            'Hundreds column is currently odd (minus 1)
            level13_hundreds -= 1
            lblLevel13_2.Text = level13_hundreds Mod 10
            level13_hundreds_switch = False
        End If
    End Sub

    Private Sub lblLevel13_4_Click(sender As Object, e As EventArgs) Handles lblLevel13_4.Click
        'The button increases the thousands column by 2 and the ones column by 2 on the same move
        'Thousands and ones cannot exceed "9" so they wrap around with Mod 10
        level13_thousands += 2
        lblLevel13_1.Text = level13_thousands Mod 10
        level13_ones += 2
        lblLevel13_4.Text = level13_ones Mod 10
    End Sub

    Private Sub timLevel13_Thousands_Tick(sender As Object, e As EventArgs) Handles timLevel13_Thousands.Tick
        'In the Activity, the loop is to add 1 to the thousands column until it reaches 9 then cycles to 0
        'Only activates when the toggle is on
        If level13_thousands_loop = True Then
            ' From 2 the ticks show 3, 4, up to 9, then 10 shows 0.
            level13_thousands += 1
            lblLevel13_1.Text = level13_thousands Mod 10
        End If
    End Sub

    Private Sub btnReset13_Click(sender As Object, e As EventArgs) Handles btnReset13.Click
        'level13_thousands = 2 so that level13_thousands Mod 10 = 2
        'level13_hundreds = 10 so that level13_hundreds Mod 10 = 0, level13_tens = 1
        'level13_ones = 2 so that level13_ones Mod 10 = 2
        level13_thousands = 2
        ' level13_hundreds starts at 10 with the switch True, so the first lblLevel13_3 click
        ' gives 9. After that every subtraction follows an addition, and lblLevel13_1 only adds,
        ' so the value never drops below 9 and a small start is enough.
        level13_hundreds = 10
        level13_tens = 1
        level13_ones = 2
        level13_hundreds_switch = True
        level13_thousands_loop = False
        lblLevel13_1.Text = level13_thousands Mod 10
        lblLevel13_2.Text = level13_hundreds Mod 10
        lblLevel13_3.Text = level13_tens Mod 10
        lblLevel13_4.Text = level13_ones Mod 10

        'Next Level button to be disabled and invisible
        btnNextLevel14.Enabled = False
        btnNextLevel14.Visible = False

        'All buttons enabled (in case level 13 objective was met yet reset was pressed in order to try again - disables buttons)
        lblLevel13_1.Enabled = True
        lblLevel13_2.Enabled = True
        lblLevel13_3.Enabled = True
        lblLevel13_4.Enabled = True
        'No need to change reset because reset cannot be pressed if it's have not been visible and enabled
    End Sub

#End Region

    Private Sub btnNextLevel14_Click(sender As Object, e As EventArgs) Handles btnNextLevel14.Click
        'Next Level button and reset Level 13 buttons to be disabled and invisible - Level 13 End
        lblLevel13_1.Enabled = False
        lblLevel13_1.Visible = False
        lblLevel13_2.Enabled = False
        lblLevel13_2.Visible = False
        lblLevel13_3.Enabled = False
        lblLevel13_3.Visible = False
        lblLevel13_4.Enabled = False
        lblLevel13_4.Visible = False
        btnReset13.Enabled = False
        btnReset13.Visible = False
        btnNextLevel14.Enabled = False
        btnNextLevel14.Visible = False
        '-----------------------------------------------------------------------------------------------

        lblLevel13_3.Text = 0

        '-----------------------------------------------------------------------------------------------
        'Reset button and Level 14 buttons to be enabled and visible - Level 14 Begin
        lblLevel14_1.Enabled = True
        lblLevel14_1.Visible = True
        lblLevel14_2.Enabled = True
        lblLevel14_2.Visible = True
        lblLevel14_3.Enabled = True
        lblLevel14_3.Visible = True
        lblLevel14_4.Enabled = True
        lblLevel14_4.Visible = True
        btnReset14.Enabled = True
        btnReset14.Visible = True
    End Sub

#Region "Level 14"
    ''' <summary>
    ''' After a swap lblLevel14_4 shows level14_tens, so the increment goes to that variable.
    ''' lblLevel14_3, which then shows level14_ones, stays correct because level14_ones is not
    ''' touched.
    ''' </summary>
    Private Sub lblLevel14_2_Click(sender As Object, e As EventArgs) Handles lblLevel14_2.Click
        'This button adds 1 to whichever value is currently shown in the ones column (ones before the swap, tens after it)
        If level14_tens_ones_swap = False Then
            level14_ones += 1
            lblLevel14_4.Text = level14_ones Mod 10
        Else
            level14_tens += 1
            lblLevel14_4.Text = level14_tens Mod 10
        End If
    End Sub

    ''' <summary>
    ''' Only the two label texts are exchanged; level14_tens and level14_ones keep their values.
    ''' level14_tens_ones_swap records which variable lblLevel14_4 is showing, so lblLevel14_2
    ''' raises the right one.
    ''' </summary>
    Private Sub lblLevel14_4_Click(sender As Object, e As EventArgs) Handles lblLevel14_4.Click
        'This button swaps the ones and tens column to prevent reset and move on
        If level14_tens_ones_swap = False Then
            lblLevel14_3.Text = level14_ones Mod 10
            lblLevel14_4.Text = level14_tens Mod 10
            level14_tens_ones_swap = True
        Else
            lblLevel14_3.Text = level14_tens Mod 10
            lblLevel14_4.Text = level14_ones Mod 10
            level14_tens_ones_swap = False
        End If
    End Sub

    Private Sub btnReset14_Click(sender As Object, e As EventArgs) Handles btnReset14.Click
        'level14_tens = 1 so that level14_tens Mod 10 = 1, level14_ones = 3 so that level14_ones Mod 10 = 3
        level14_tens = 1
        level14_ones = 3
        ' The swap flag must return to False along with the two label texts. Otherwise
        ' lblLevel14_2 would raise the variable that is no longer shown in lblLevel14_4.
        level14_tens_ones_swap = False
        lblLevel14_3.Text = level14_tens Mod 10
        lblLevel14_4.Text = level14_ones Mod 10

        'Next Level button to be disabled and invisible
        btnNextLevel15.Enabled = False
        btnNextLevel15.Visible = False

        'All buttons enabled (in case level 14 objective was met yet reset was pressed in order to try again - disables buttons)
        lblLevel14_1.Enabled = True
        lblLevel14_2.Enabled = True
        lblLevel14_3.Enabled = True
        lblLevel14_4.Enabled = True
        'No need to change reset because reset cannot be pressed if it's have not been visible and enabled
    End Sub

#End Region


End Class
