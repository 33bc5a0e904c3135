Imports Infragistics.Win.UltraWinEditors

Public Class ParameterTests
    Implements IDisposable

    Private ReadOnly main As Form2

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own folder and main
    ''' window. Dispose closes them afterwards, and CloseAll marks the boxes saved first, so no
    ''' unsaved prompt holds up the close.
    ''' </summary>
    Sub New()
        NewFolder()
        main = OpenMain()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Sub TypingMovesTheSliderAndTheSliderWritesTheBox()
        ' color_check is True on the fresh window and False after the edits below, which also turn
        ' the typed box red.
        Assert.True(main.color_check())
        main.Roll_Cmd.Text = "45"
        Assert.Equal(45, main.slide_Roll_Cmd.Value)
        Assert.Equal(Color.Red, main.Roll_Cmd.ForeColor)
        main.slide_Yaw_Comp.Value = 77
        Assert.Equal("77", main.Yaw_Comp.Text)
        Assert.False(main.color_check())
    End Sub

    <Fact>
    Sub EachBoxTakesItsRangeAndFlagsValuesOutsideIt()
        ' Each row gives box, slider, lowest and highest accepted value, and the alarm shown when
        ' the box is out of range.
        Dim rows = {
            (main.Roll_Cmd, main.slide_Roll_Cmd, 30, 100, main.alarm01), (main.Roll_P, main.slide_Roll_P, 30, 100, main.alarm02),
            (main.Roll_I, main.slide_Roll_I, 30, 100, main.alarm03), (main.Roll_D, main.slide_Roll_D, 0, 100, main.alarm04),
            (main.Roll_EXP_Level, main.slide_Roll_EXP_Level, 0, 5, main.alarm05), (main.Ele_Cmd, main.slide_Ele_Cmd, 30, 100, main.alarm06),
            (main.Ele_P, main.slide_Ele_P, 30, 100, main.alarm07), (main.Ele_I, main.slide_Ele_I, 30, 100, main.alarm08),
            (main.Ele_D, main.slide_Ele_D, 0, 100, main.alarm09), (main.Ele_EXP_Level, main.slide32, 0, 5, main.alarm10),
            (main.Yaw_Cmd, main.slide_Yaw_Cmd, 30, 100, main.alarm11), (main.Yaw_P, main.slide_Yaw_P, 30, 100, main.alarm12),
            (main.Yaw_I, main.slide_Yaw_I, 30, 100, main.alarm13), (main.Yaw_D, main.slide_Yaw_D, 0, 100, main.alarm14),
            (main.Yaw_Comp, main.slide_Yaw_Comp, 0, 100, main.alarm15), (main.Hiller, main.slide_Hiller, 30, 80, main.alarm16),
            (main.Bell, main.slide_Bell, 30, 80, main.alarm17), (main.P1_t24, main.slide27, 0, 100, main.alarm18),
            (main.Back, main.slide_Back, 10, 100, main.alarm19), (main.Roll_Ele_Comp, main.slide_Roll_Ele_Comp, 20, 100, main.alarm20),
            (main.Piro_Opt, main.slide_Piro_Opt, 20, 100, main.alarm21), (main.Bell_Delay, main.slide_Bell_Delay, 20, 95, main.alarm22)}
        For Each row In rows
            Dim box = row.Item1, slider = row.Item2, alarm = row.Item5
            ' Hiller and Bell are checked as a pair too: 70 keeps both ends of the other's range valid.
            If box Is main.Hiller Then main.Bell.Text = "70"
            If box Is main.Bell Then main.Hiller.Text = "70"
            main.Main_Group.SelectedTab = box.Parent
            ' Both ends are accepted: for Roll_Cmd, 30 and 100 each move the slider and leave no
            ' error or alarm.
            For Each good In {row.Item3, row.Item4}
                box.Text = good.ToString()
                Assert.Equal(good, slider.Value)
                Assert.Equal("", main.ErrorProvider1.GetError(box))
                Assert.False(alarm.Visible, box.Name)
            Next
            ' 40000 is past what a 16-bit number holds.
            For Each bad In {row.Item3 - 1, row.Item4 + 1, 40000}
                ' Bad text leaves the slider at the last good value, the row's highest, so
                ' Roll_Cmd's slider stays 100 after 29, 101 and 40000. Any bad box also disables
                ' Pro_value.
                box.Text = bad.ToString()
                Assert.Equal("Over Range.", main.ErrorProvider1.GetError(box))
                Assert.True(alarm.Visible, box.Name)
                Assert.False(main.Pro_value.Enabled)
                Assert.Equal(row.Item4, slider.Value)
            Next
            ' Text that is not a number gets its own message, not the range message.
            box.Text = "x"
            Assert.Equal("Not a numeric value.", main.ErrorProvider1.GetError(box))
        Next
        ' P1_t03 is missing from the table; the switch test below toggles it between 0 and 1, so 2
        ' is out of range.
        main.P1_t03.Text = "2"
        Assert.Equal("Over Range.", main.ErrorProvider1.GetError(main.P1_t03))
    End Sub

    <Fact>
    Sub HillerAndBellMustAddUpTo100To150()
        ' The limits include their ends, since the range test accepts 30+70=100 and 80+70=150.
        ' Here 80+75=155 flags Bell, 80+60=140 clears it, and moving Hiller's slider to 30 gives
        ' 90 and flags Hiller.
        main.Hiller.Text = "80"
        main.Bell.Text = "75"
        Assert.Equal("100< She+Bell <150", main.ErrorProvider1.GetError(main.Bell))
        Assert.Equal("100<She+Bell<150", main.alarm17.Text)
        main.Bell.Text = "60"
        Assert.Equal("", main.ErrorProvider1.GetError(main.Bell))
        main.Main_Group.SelectedTab = main.Hiller.Parent
        main.slide_Hiller.Value = 30
        Assert.Equal("100< She+Bell <150", main.ErrorProvider1.GetError(main.Hiller))
        Assert.True(main.alarm16.Visible)
    End Sub

    <Fact>
    Sub SwitchGreysItsSliderAndColoursItAgain()
        Assert.Equal("1", main.P1_t03.Text)
        ' Raise calls the protected OnClick. Each click flips P1_t03 and greys or restores the
        ' Piro_Opt slider and box.
        Raise(main.PictureBox3, "OnClick")
        Assert.Equal("0", main.P1_t03.Text)
        Assert.False(main.slide_Piro_Opt.Enabled)
        Assert.False(main.Piro_Opt.Enabled)
        Assert.Equal(Color.LightGray, main.slide_Piro_Opt.BackColor)
        Raise(main.PictureBox3, "OnClick")
        Assert.Equal("1", main.P1_t03.Text)
        Assert.True(main.slide_Piro_Opt.Enabled)
        Assert.Equal(Color.DodgerBlue, main.slide_Piro_Opt.BackColor)
        ' P1_t13's text drives Bell_Delay: 1 enables its slider, 0 disables the box.
        main.P1_t13.Text = "1"
        Assert.True(main.slide_Bell_Delay.Enabled)
        Assert.Equal(Color.DodgerBlue, main.slide_Bell_Delay.BackColor)
        main.P1_t13.Text = "0"
        Assert.False(main.Bell_Delay.Enabled)
    End Sub

    <Fact>
    Sub HoveringShowsTheHelpPictureAndTheTooltip()
        Assert.Equal(SYTATEC.My.Resources.En.Tip_Yaw_Cmd, main.UltraToolTipManager1.GetUltraToolTip(main.slide_Yaw_Cmd).ToolTipText)
        Assert.Equal(SYTATEC.My.Resources.En.Tip_connect, main.UltraToolTipManager1.GetUltraToolTip(main.connectBtn).ToolTipText)
        ' The help picture follows hover and leave: leaving the slider clears it, hovering
        ' PictureBox4 shows it again, and a leave on connectBtn keeps it.
        Raise(main.slide_Yaw_Cmd, "OnMouseHover")
        Assert.NotNull(main.PictureBox29.Image)
        Raise(main.slide_Yaw_Cmd, "OnMouseLeave")
        Assert.Null(main.PictureBox29.Image)
        Raise(main.PictureBox4, "OnMouseHover")
        Assert.NotNull(main.PictureBox29.Image)
        Raise(main.connectBtn, "OnMouseLeave")
        Assert.NotNull(main.PictureBox29.Image)
    End Sub

End Class
