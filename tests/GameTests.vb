' Two forms at once crash Mono's Windows Forms, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as a player does: only visible, enabled controls are clicked, and only enabled
''' timers tick. The events are raised through the controls' own OnClick and OnTick, so the
''' form's Handles clauses route them as in the program.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' The winning moves of each level from its start digits. "NxM" clicks tile N M times.
    ''' "N:timer:T=D" clicks tile N, ticks the timer until tile T reads D, then clicks tile N
    ''' again; with no N the timer is already running.
    ''' </summary>
    Private Shared ReadOnly Wins As String() = {
        "3x2",
        "3x2 4x9",
        "2x8 1x2",
        "1x2 3x3",
        "3x2 1x1 4x1",
        "2x8 1x5",
        "4x4 2x1 1x1",
        "2x4 3x1 1x4",
        "1x6 4:timLevel9_Ones:4=0",
        "4x1 2:timLevel10_Ones:4=0 1:timLevel10_Tens:3=2",
        "3x1 2x1",
        "1x4 2x1 4x1",
        "1x1 3x1 4x4 2:timLevel13_Thousands:1=2",
        "2x7 4x1 2x1 4x1",
        "1x1 4x9 1x1 2x1 3x6 2x1",
        ":timLevel16_Tens:3=2 4x1 2x5",
        "4x6 2x1 4x9 2x1",
        "3x1 2x1 1x1 4x1",
        "3x2 2x1 1x1",
        "2x1 1x1 3x1 4x1"}

    Private Shared Sub Raise(target As Object, method As String)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Private Shared Sub Click(control As Control)
        Assert.True(control.Visible And control.Enabled, control.Name & " cannot be clicked")
        Raise(control, "OnClick")
    End Sub

    Private Shared Sub Tick(timer As Timer)
        Assert.True(timer.Enabled)
        Raise(timer, "OnTick")
    End Sub

    Private Shared Function TimerOf(form As Form1, name As String) As Timer
        Return GetType(Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Private Shared Function Tile(form As Form1, level As Integer, n As Integer) As Label
        Return form.Controls("lblLevel" & level & "_" & n)
    End Function

    Private Shared Function Tiles(form As Form1, level As Integer) As Label()
        Return {Tile(form, level, 1), Tile(form, level, 2), Tile(form, level, 3), Tile(form, level, 4)}
    End Function

    Private Shared Function Digits(form As Form1, level As Integer) As String
        Return String.Concat(Tiles(form, level).Select(Function(t) t.Text))
    End Function

    Private Shared Function NextButton(form As Form1, level As Integer) As Button
        Return form.Controls(If(level = 20, "btnFinish", "btnNextLevel" & (level + 1)))
    End Function

    Private Shared Sub Play(form As Form1, level As Integer, moves As String)
        For Each move In moves.Split(" "c)
            Dim part = move.Split("x"c, ":"c, "="c)
            If part.Length = 2 Then
                For i = 1 To CInt(part(1))
                    Click(Tile(form, level, part(0)))
                Next
            Else
                If part(0) <> "" Then Click(Tile(form, level, part(0)))
                For i = 1 To 20
                    If Tile(form, level, part(2)).Text = part(3) Then Exit For
                    Tick(TimerOf(form, part(1)))
                Next
                Assert.Equal(part(3), Tile(form, level, part(2)).Text)
                If part(0) <> "" Then Click(Tile(form, level, part(0)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Plays a level's winning moves. Level 1 is judged on the click, the others on the next
    ''' countdown tick; the win shows the next button and locks the tiles.
    ''' </summary>
    Private Shared Sub Win(form As Form1, level As Integer)
        Play(form, level, Wins(level - 1))
        If level > 1 Then
            Assert.False(NextButton(form, level).Visible)
            Tick(form.timCountdown)
        End If
        Assert.True(NextButton(form, level).Visible, "level " & level & " reads " & Digits(form, level))
        Assert.All(Tiles(form, level), Sub(t) Assert.False(t.Enabled))
    End Sub

    ''' <summary>
    ''' A shown form after Play and the countdown, with the levels before the given one won and
    ''' left; 21 means Finish has been clicked.
    ''' </summary>
    Private Shared Function Reached(level As Integer) As Form1
        Dim form As New Form1()
        form.Show()
        Click(form.btnPlay)
        For i = 1 To 21
            Tick(form.timCountdown)
        Next
        For k = 1 To level - 1
            Win(form, k)
            Click(NextButton(form, k))
        Next
        Return form
    End Function

    <Fact>
    Sub StartShowsTheTitleTheTextsAndPlay()
        Using form As New Form1()
            form.Show()
            Dim title = {form.lblTitle1, form.lblTitle2, form.lblTitle3, form.lblTitle4}
            Assert.Equal("2020", String.Concat(title.Select(Function(t) t.Text)))
            Assert.All(title, Sub(t) Assert.True(t.Visible))
            Assert.True(form.lblMessage1.Visible And form.lblMessage2.Visible And form.btnPlay.Visible)
            Assert.DoesNotContain(form.Controls.Cast(Of Control)(), Function(c) c.Name.StartsWith("lblLevel") And c.Visible)
        End Using
    End Sub

    <Fact>
    Sub PlayCountsTheTitleDownToLevel1()
        Using form As New Form1()
            form.Show()
            Tick(form.timCountdown)
            Assert.Equal("2", form.lblTitle3.Text)
            Click(form.btnPlay)
            Assert.False(form.btnPlay.Visible)
            Tick(form.timCountdown)
            Assert.Equal("19", form.lblTitle3.Text & form.lblTitle4.Text)
            For i = 2 To 20
                Tick(form.timCountdown)
            Next
            Assert.Equal("00", form.lblTitle3.Text & form.lblTitle4.Text)
            Assert.True(form.lblTitle1.Visible)
            Assert.False(form.lblLevel1_1.Visible)

            Tick(form.timCountdown)
            Dim gone = {form.lblTitle1, form.lblTitle2, form.lblTitle3, form.lblTitle4, form.lblMessage1, form.lblMessage2}
            Assert.All(gone, Sub(c) Assert.False(c.Visible))
            Assert.All(Tiles(form, 1), Sub(t) Assert.True(t.Visible And t.Enabled))
            Assert.True(form.btnReset1.Visible)
        End Using
    End Sub

    <Fact>
    Sub EveryLevelIsWonFromItsStartDigits()
        Using form = Reached(1)
            For level = 1 To 20
                Win(form, level)
                Click(NextButton(form, level))
                ' The win checks run on every tick; the level left behind must not win again.
                Tick(form.timCountdown)
                Assert.False(NextButton(form, level).Visible, "level " & level)
                Assert.All(Tiles(form, level), Sub(t) Assert.False(t.Visible))
                If level < 20 Then
                    Assert.All(Tiles(form, level + 1), Sub(t) Assert.True(t.Visible And t.Enabled))
                    Assert.True(form.Controls("btnReset" & (level + 1)).Visible)
                End If
            Next
        End Using
    End Sub

    <Fact>
    Sub ResetPutsLevel1BackToItsStart()
        Using form = Reached(1)
            Win(form, 1)
            Click(form.btnReset1)
            Assert.False(form.btnNextLevel2.Visible)
            Assert.All(Tiles(form, 1), Sub(t) Assert.True(t.Enabled))
            Assert.Equal("2000", Digits(form, 1))
            ' The counter is back at the start too: two clicks win again.
            Win(form, 1)
        End Using
    End Sub

    <Fact>
    Sub FinishShowsTheCredits()
        Using form = Reached(21)
            Assert.All(Tiles(form, 20), Sub(t) Assert.False(t.Visible))
            Dim ending = {form.lblEnd_1, form.lblEnd_2, form.lblEnd_3, form.lblEnd_4}
            Assert.Equal("2020", String.Concat(ending.Select(Function(t) t.Text)))
            Assert.All(ending, Sub(t) Assert.True(t.Visible And t.Font.Bold))

            Tick(form.timEnd)
            Tick(form.timEnd)
            Assert.False(form.lblGame.Visible)
            Tick(form.timEnd)
            Assert.True(form.lblGame.Visible)
            Assert.Equal("A game made by:", form.lblGame.Text)
            Assert.False(form.lblName.Visible)
            Tick(form.timEnd)
            Assert.True(form.lblName.Visible)
            Tick(form.timEnd)
            Assert.False(form.btnClose.Visible)
            Tick(form.timEnd)
            Assert.True(form.btnClose.Visible And form.btnClose.Enabled)
        End Using
    End Sub

    <Fact>
    Sub CloseEndsTheProgram()
        Using form = Reached(21)
            For i = 1 To 6
                Tick(form.timEnd)
            Next
            Click(form.btnClose)
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub AWinWithItsTimerRunningDoesNotCount()
        Using form = Reached(9)
            Play(form, 9, "1x6")
            Click(form.lblLevel9_4)
            Play(form, 9, ":timLevel9_Ones:4=0")
            Tick(form.timCountdown)
            Assert.False(form.btnNextLevel10.Visible)
            Click(form.lblLevel9_4)
            Tick(form.timCountdown)
            Assert.True(form.btnNextLevel10.Visible)
        End Using

        ' Level 16's timer runs from the start.
        Using form = Reached(16)
            Play(form, 16, "2x5 :timLevel16_Tens:3=2")
            Tick(form.timCountdown)
            Assert.False(form.btnNextLevel17.Visible)
            Click(form.lblLevel16_4)
            Tick(form.timCountdown)
            Assert.True(form.btnNextLevel17.Visible)
        End Using
    End Sub

    <Fact>
    Sub AfterSwapAndResetAStepLandsOnTheCounterTheTileShows()
        Using form = Reached(15)
            Click(form.lblLevel15_1)
            Click(form.btnReset15)
            Click(form.lblLevel15_4)
            Assert.Equal("1014", Digits(form, 15))
        End Using

        Using form = Reached(16)
            Click(form.lblLevel16_1)
            Click(form.btnReset16)
            Click(form.lblLevel16_2)
            Assert.Equal("2016", Digits(form, 16))
        End Using
    End Sub

    <Fact>
    Sub AStepDownBelowZeroShowsADigit()
        Using form = Reached(19)
            Play(form, 19, "2x2 1x1")
            Assert.Equal("2098", Digits(form, 19))
            Click(form.btnReset19)
            Play(form, 19, "2x2 1x1")
            Assert.Equal("2098", Digits(form, 19))
        End Using
    End Sub

End Class
