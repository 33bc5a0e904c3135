' Keeps the Piro_Opt and Bell_Delay text fields in step with their sliders, and drives two on/off
' picture switches. Each switch's state is held in P3box_flg or P4box_flg and mirrored as 0 or 1
' text in P1_t03 or P1_t13. Each text handler validates through ErrorProvider1, sets Pro_value and
' an alarm label, then pushes the floored value onto its slider; each slider handler writes its
' value back as text. The switch text handlers preset the flag to the opposite of the wanted state
' and call the click handler, whose toggle lands on that state and which rewrites the text, so
' text and picture agree whichever side changes first. Most remaining handlers show a help icon in
' PictureBox29 on hover and, for the direction and mode fields, a PictureBox2 image chosen by the
' field's current text.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every edit of Piro_Opt, including text written by slide_Piro_Opt. The numeric test
    ''' and the range test both write ErrorProvider1 and Pro_value, and the range test runs second,
    ''' so an out-of-range number ends with "Over Range." and Pro_value disabled.
    ''' </summary>
    Private Sub P1_t25_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Piro_Opt.TextChanged
        If (Not (IsNumeric(Piro_Opt.Text))) Then
            ErrorProvider1.SetError(Piro_Opt, "Not a numeric value.")
            ' Pro_value.Enabled is written straight from this field's result, so it reflects
            ' whichever validated field changed most recently.
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Piro_Opt, "")
            Pro_value.Enabled = True
            ' alarm21 is hidden for any numeric text and shown again below only when the range
            ' test fails, so it ends visible only for numbers outside 20 to 100. Non-numeric text
            ' leaves it as it was.
            alarm21.Visible = False
        End If
        ' Non-numeric text makes Int throw; the empty Catch swallows it, so the colour and slider
        ' stay unchanged and only the "Not a numeric value." error shows.
        Try
            ' Int floors before the range test. "100.9" passes as 100, "19.9" fails as 19, and
            ' "-0.5" becomes -1.
            Dim p25 As Double = Int(Piro_Opt.Text)
            ' Example: "150" fails and shows "Over Range." and alarm21, while "100" passes.
            If p25 < 20 Or p25 > 100 Then
                ErrorProvider1.SetError(Piro_Opt, "Over Range.")
                Pro_value.Enabled = False
                alarm21.Visible = True 'Piro_Opt
            End If
            ' Red is set on every successful conversion, including values that came from the
            ' slider, and nothing in this file sets the colour back.
            Piro_Opt.ForeColor = Drawing.Color.Red
            ' Runs even after a failed range test, so a number such as 150 is still handed to the
            ' slider. Whatever the slider does with it, including throwing, ends in the empty
            ' Catch.
            slide_Piro_Opt.Value = CInt(Int(Piro_Opt.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writing the text re-enters P1_t25_TextChanged, which validates the slider's value and
    ''' assigns that same value back to the slider.
    ''' </summary>
    Private Sub slide33_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Piro_Opt.ValueChanged
        Piro_Opt.ForeColor = Drawing.Color.Red
        Piro_Opt.Text = Int(slide_Piro_Opt.Value)
    End Sub

    ''' <summary>
    ''' Same scheme as the Piro_Opt handler, but the accepted range is 20 to 95 and alarm22 is the
    ''' indicator.
    ''' </summary>
    Private Sub P1_t18_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bell_Delay.TextChanged
        If (Not (IsNumeric(Bell_Delay.Text))) Then
            ErrorProvider1.SetError(Bell_Delay, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Bell_Delay, "")
            Pro_value.Enabled = True
            alarm22.Visible = False
        End If
        Try
            ' Non-numeric text throws here and the Catch skips the colour and slider updates, just
            ' as for Piro_Opt.
            Dim p18 As Double = Int(Bell_Delay.Text)
            ' Example: "95.8" floors to 95 and passes; "96" shows "Over Range." and alarm22, yet
            ' is still passed to slide_Bell_Delay below.
            If p18 < 20 Or p18 > 95 Then
                ErrorProvider1.SetError(Bell_Delay, "Over Range.")
                Pro_value.Enabled = False
                alarm22.Visible = True 'Bell_Delay
            End If
            Bell_Delay.ForeColor = Drawing.Color.Red
            slide_Bell_Delay.Value = CInt(Int(Bell_Delay.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writing the text re-enters P1_t18_TextChanged, which validates the value and sends it back
    ''' to slide_Bell_Delay.
    ''' </summary>
    Private Sub Slide24_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Bell_Delay.ValueChanged
        Bell_Delay.ForeColor = Drawing.Color.Red
        Bell_Delay.Text = Int(slide_Bell_Delay.Value)
    End Sub

    ''' <summary>
    ''' P1_t03 carries the PictureBox3 switch state as 1 or 0. Editing it drives the switch, and the
    ''' switch writes it back, so either side can start a change.
    ''' </summary>
    Private Sub P1_t03_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1_t03.TextChanged
        If (Not (IsNumeric(P1_t03.Text))) Then
            ErrorProvider1.SetError(P1_t03, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(P1_t03, "")
            Pro_value.Enabled = True
        End If
        Try
            ' CShort throws for values outside the Int16 range. The Catch then skips both the
            ' range test and the switch update, which leaves whatever error state the numeric test
            ' set.
            Dim p03 As Int16 = CShort(Int(P1_t03.Text))
            If p03 < 0 Or p03 > 1 Then
                ErrorProvider1.SetError(P1_t03, "Over Range.")
                Pro_value.Enabled = False
            End If
            P1_t03.ForeColor = Drawing.Color.Red
            ' The flag is preset to the opposite of the wanted display because PictureBox3_Click
            ' toggles it first. For 1 the flag is set True, the click flips it to False and takes
            ' the on branch; for 0 it is set False and ends in the off branch. Fractions are
            ' floored, so "1.7" switches on and the click then rewrites the text to "1".
            If Int(P1_t03.Text) = 1 Then
                P3box_flg = True
                PictureBox3_Click(sender, e)
            End If
            ' Other whole values such as 2 reach neither branch. They get only the range error and
            ' leave the switch as it was.
            If Int(P1_t03.Text) = 0 Then
                P3box_flg = False
                PictureBox3_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same logic as P1_t03_TextChanged, applied to P1_t13, P4box_flg and the PictureBox4 switch.
    ''' </summary>
    Private Sub P1_t13_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1_t13.TextChanged
        If (Not (IsNumeric(P1_t13.Text))) Then
            ErrorProvider1.SetError(P1_t13, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(P1_t13, "")
            Pro_value.Enabled = True
        End If
        Try
            Dim p13 As Int16 = CShort(Int(P1_t13.Text))
            If p13 < 0 Or p13 > 1 Then
                ErrorProvider1.SetError(P1_t13, "Over Range.")
                Pro_value.Enabled = False
            End If
            P1_t13.ForeColor = Drawing.Color.Red
            ' 1 presets True so the toggle inside PictureBox4_Click lands on the on branch; 0
            ' presets False and lands on off.
            If Int(P1_t13.Text) = 1 Then
                P4box_flg = True
                PictureBox4_Click(sender, e)
            End If
            If Int(P1_t13.Text) = 0 Then
                P4box_flg = False
                PictureBox4_Click(sender, e)
            End If
        Catch ex As Exception

        End Try

    End Sub

#Region " pictureboxes 3gcc顯示命令"

    ''' <summary>
    ''' Flips the shared working flag. The caption is set to start reading when paused and to pause
    ''' reading when working. rec_data is called only on the change from paused to working, never on
    ''' pause.
    ''' </summary>
    Private Sub stop_conti_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If (working = True) Then
            working = False
            stop_conti.Text = "開始讀取"
        ElseIf (working = False) Then
            working = True
            stop_conti.Text = "暫停讀取"
            rec_data()
        End If

    End Sub

    ''' <summary>
    ''' P3box_flg False means on: the on branch shows _on, writes 1 to P1_t03 and enables
    ''' slide_Piro_Opt and Piro_Opt. True means off and greys out and disables them. The toggle
    ''' comes first, so a user click flips the state.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        P3box_flg = Not P3box_flg
        If P3box_flg = False Then
            PictureBox3.BackgroundImage = My.Resources._on
            ' If this changes the text, P1_t03_TextChanged runs, presets the flag and calls this
            ' handler again. The nested call takes the same branch and its own text write changes
            ' nothing, so the recursion stops after one level and the final flag matches this
            ' branch.
            P1_t03.Text = 1
            slide_Piro_Opt.Appearance.BackColor = Color.DodgerBlue
            slide_Piro_Opt.Appearance.BackColor2 = Color.MidnightBlue
            slide_Piro_Opt.Enabled = True
            Piro_Opt.Enabled = True
        Else
            PictureBox3.BackgroundImage = My.Resources.off
            ' Writing 0 re-enters through P1_t03_TextChanged in the same way, and the nested call
            ' takes the off branch again.
            P1_t03.Text = 0
            slide_Piro_Opt.Appearance.BackColor = Color.LightGray
            slide_Piro_Opt.Appearance.BackColor2 = Color.WhiteSmoke
            ' With both controls disabled, the user cannot edit the value while the switch is off,
            ' and Piro_Opt keeps its last text.
            slide_Piro_Opt.Enabled = False
            Piro_Opt.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of PictureBox3_Click for P4box_flg, P1_t13 and the Bell_Delay controls.
    ''' P1_t13_TextChanged re-enters it in the same one-level way when the text changes.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        P4box_flg = Not P4box_flg
        If P4box_flg = False Then
            PictureBox4.BackgroundImage = My.Resources._on
            P1_t13.Text = 1
            slide_Bell_Delay.Appearance.BackColor = Color.DodgerBlue
            slide_Bell_Delay.Appearance.BackColor2 = Color.MidnightBlue
            slide_Bell_Delay.Enabled = True
            Bell_Delay.Enabled = True
        Else
            PictureBox4.BackgroundImage = My.Resources.off
            P1_t13.Text = 0
            slide_Bell_Delay.Appearance.BackColor = Color.LightGray
            slide_Bell_Delay.Appearance.BackColor2 = Color.WhiteSmoke
            slide_Bell_Delay.Enabled = False
            Bell_Delay.Enabled = False
        End If
    End Sub

#End Region

#Region " pictureboxes 2畫面else"
    ''' <summary>
    ''' From here on, each hover handler puts a help icon chosen for its control into PictureBox29,
    ''' and the paired MouseLeave clears it. MouseHover is raised only after the pointer rests on
    ''' the control, so a quick pass over it shows nothing.
    ''' </summary>
    Private Sub slide13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_Cmd.MouseHover
        PictureBox29.Image = My.Resources.icon_1_1
    End Sub
    Private Sub slide13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_Cmd.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide18_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_P.MouseHover
        PictureBox29.Image = My.Resources.icon_1_2
    End Sub
    Private Sub slide18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_P.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide19_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_I.MouseHover
        PictureBox29.Image = My.Resources.icon_1_3
    End Sub
    Private Sub slide19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_I.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide20_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_D.MouseHover
        PictureBox29.Image = My.Resources.icon_1_4
    End Sub
    Private Sub slide20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_D.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide31_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_EXP_Level.MouseHover
        PictureBox29.Image = My.Resources.icon_1_5
    End Sub
    Private Sub slide31_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_EXP_Level.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide14_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Cmd.MouseHover
        PictureBox29.Image = My.Resources.icon_2_1
    End Sub
    Private Sub slide14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Cmd.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide21_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_P.MouseHover
        PictureBox29.Image = My.Resources.icon_2_2
    End Sub
    Private Sub slide21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_P.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide22_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_I.MouseHover
        PictureBox29.Image = My.Resources.icon_2_3
    End Sub
    Private Sub slide22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_I.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide23_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_D.MouseHover
        PictureBox29.Image = My.Resources.icon_2_4
    End Sub
    Private Sub slide23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_D.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide32_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide32.MouseHover
        PictureBox29.Image = My.Resources.icon_2_5
    End Sub
    Private Sub slide32_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide32.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide15_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Cmd.MouseHover
        PictureBox29.Image = My.Resources.icon_3_1
    End Sub
    Private Sub slide15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Cmd.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide28_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_P.MouseHover
        PictureBox29.Image = My.Resources.icon_3_2
    End Sub
    Private Sub slide28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_P.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide29_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_I.MouseHover
        PictureBox29.Image = My.Resources.icon_3_3
    End Sub
    Private Sub slide29_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_I.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide30_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_D.MouseHover
        PictureBox29.Image = My.Resources.icon_3_4
    End Sub
    Private Sub slide30_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_D.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide26_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Comp.MouseHover
        PictureBox29.Image = My.Resources.icon_3_5
    End Sub
    Private Sub slide26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Comp.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide16_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Hiller.MouseHover
        PictureBox29.Image = My.Resources.icon_4_1
    End Sub
    Private Sub slide16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Hiller.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide17_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Bell.MouseHover
        PictureBox29.Image = My.Resources.icon_4_2
    End Sub
    Private Sub slide17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Bell.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide27_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide27.MouseHover
        PictureBox29.Image = My.Resources.icon_4_3
    End Sub
    Private Sub slide27_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide27.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide34_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Back.MouseHover
        PictureBox29.Image = My.Resources.icon_4_4
    End Sub
    Private Sub slide34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Back.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide25_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_Ele_Comp.MouseHover
        PictureBox29.Image = My.Resources.icon_4_5
    End Sub
    Private Sub slide25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_Ele_Comp.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide33_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Piro_Opt.MouseHover
        PictureBox29.Image = My.Resources.icon_4_6
    End Sub
    Private Sub slide33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Piro_Opt.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide24_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Bell_Delay.MouseHover
        PictureBox29.Image = My.Resources.icon_4_7
    End Sub
    Private Sub slide24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Bell_Delay.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseHover
        PictureBox29.Image = My.Resources.icon_4_8
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseHover
        PictureBox29.Image = My.Resources.icon_4_9
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Pit_Rate.MouseHover
        PictureBox29.Image = My.Resources.icon_5_1
    End Sub
    Private Sub slide11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Pit_Rate.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_Rate.MouseHover
        PictureBox29.Image = My.Resources.icon_5_2
    End Sub
    Private Sub slide1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_Rate.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Rate.MouseHover
        PictureBox29.Image = My.Resources.icon_5_3
    End Sub
    Private Sub slide3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Rate.MouseLeave
        PictureBox29.Image = Nothing
    End Sub
    Private Sub slide2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Rate.MouseHover
        PictureBox29.Image = My.Resources.icon_5_4
    End Sub
    Private Sub slide2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Rate.MouseLeave
        PictureBox29.Image = Nothing
    End Sub

    ''' <summary>
    ''' The limit, delay and gain sliders from here have empty MouseLeave handlers, so their icon
    ''' stays in PictureBox29 until another hover replaces it.
    ''' </summary>
    Private Sub slide9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ail_Limit.MouseHover
        PictureBox29.Image = My.Resources.icon_6_1
    End Sub
    Private Sub slide9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ail_Limit.MouseLeave
    End Sub
    Private Sub slide10_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Limit.MouseHover
        PictureBox29.Image = My.Resources.icon_6_2
    End Sub
    Private Sub slide10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Limit.MouseLeave
    End Sub
    Private Sub slide5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_LLimit.MouseHover
        PictureBox29.Image = My.Resources.icon_6_3
    End Sub
    Private Sub slide5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_LLimit.MouseLeave
    End Sub
    Private Sub slide12_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Dly.MouseHover
        PictureBox29.Image = My.Resources.icon_6_4
    End Sub
    Private Sub slide12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Dly.MouseLeave
    End Sub
    Private Sub slide6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_Gain.MouseHover
        PictureBox29.Image = My.Resources.icon_6_5
    End Sub
    Private Sub slide6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_Gain.MouseLeave
    End Sub
    Private Sub slide7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Gain.MouseHover
        PictureBox29.Image = My.Resources.icon_6_6
    End Sub
    Private Sub slide7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Gain.MouseLeave
    End Sub
    Private Sub slide4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Rlimit.MouseHover
        PictureBox29.Image = My.Resources.icon_6_7
    End Sub
    Private Sub slide4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Rlimit.MouseLeave
    End Sub
    Private Sub slide8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Gain.MouseHover
        PictureBox29.Image = My.Resources.icon_6_8
    End Sub
    Private Sub slide8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Rlimit.MouseLeave
    End Sub
    ''' <summary>
    ''' Hovering the Main_12_5 label or the Roll_Rev field shows the same pair of images.
    ''' PictureBox2 gets _3g_g05 for 正向 and _3g_r05 for 反向, matched on exact text, and PictureBox29
    ''' gets icon_6_9.
    ''' </summary>
    Private Sub Label75_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_5.MouseHover
        If (Roll_Rev.Text = "正向") Then
            PictureBox2.Image = My.Resources._3g_g05
        End If
        If (Roll_Rev.Text = "反向") Then
            PictureBox2.Image = My.Resources._3g_r05
        End If
        PictureBox29.Image = My.Resources.icon_6_9

    End Sub
    Private Sub _3G09_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Roll_Rev.MouseHover
        If (Roll_Rev.Text = "正向") Then
            PictureBox2.Image = My.Resources._3g_g05
        End If
        If (Roll_Rev.Text = "反向") Then
            PictureBox2.Image = My.Resources._3g_r05
        End If
        PictureBox29.Image = My.Resources.icon_6_9

    End Sub
    ''' <summary>
    ''' Leaving does not clear PictureBox29 or PictureBox2 here. Both leave handlers of this pair
    ''' call reload_ini_pic instead.
    ''' </summary>
    Private Sub Label75_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_5.MouseLeave
        reload_ini_pic()

    End Sub
    Private Sub _3G09_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Roll_Rev.MouseLeave
        reload_ini_pic()

    End Sub
    Private Sub Label74_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_6.MouseHover
        ' The choice follows the exact text of Ele_Rev. Other text leaves PictureBox2
        ' unchanged.
        If (Ele_Rev.Text = "正向") Then
            PictureBox2.Image = My.Resources._3g_g03
        End If
        If (Ele_Rev.Text = "反向") Then
            PictureBox2.Image = My.Resources._3g_r03
        End If
        PictureBox29.Image = My.Resources.icon_6_10

    End Sub
    ''' <summary>
    ''' Uses the same images as the Main_12_6 label handler, so both controls of the pair behave
    ''' alike.
    ''' </summary>
    Private Sub _3G10_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ele_Rev.MouseHover
        If (Ele_Rev.Text = "正向") Then
            PictureBox2.Image = My.Resources._3g_g03
        End If
        If (Ele_Rev.Text = "反向") Then
            PictureBox2.Image = My.Resources._3g_r03
        End If
        PictureBox29.Image = My.Resources.icon_6_10

    End Sub
    Private Sub Label74_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_6.MouseLeave
        reload_ini_pic()

    End Sub
    Private Sub _3G10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ele_Rev.MouseLeave
        reload_ini_pic()

    End Sub
    ''' <summary>
    ''' CCPM_Normal and its label only set the help icon; no PictureBox2 image depends on their
    ''' text.
    ''' </summary>
    Private Sub Label69_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_7.MouseHover
        PictureBox29.Image = My.Resources.icon_6_11

    End Sub
    Private Sub _3G11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCPM_Normal.MouseHover
        PictureBox29.Image = My.Resources.icon_6_11

    End Sub
    Private Sub _3G11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCPM_Normal.MouseLeave
        reload_ini_pic()

    End Sub
    Private Sub Label69_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_7.MouseLeave
        reload_ini_pic()

    End Sub
    ''' <summary>
    ''' Version and its label set icon_6_12. Their MouseLeave handlers below are empty, so the icon
    ''' stays until another hover replaces it.
    ''' </summary>
    Private Sub label34_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_8.MouseHover
        PictureBox29.Image = My.Resources.icon_6_12

    End Sub
    Private Sub _3G12_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Version.MouseHover
        PictureBox29.Image = My.Resources.icon_6_12

    End Sub
    Private Sub label34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_8.MouseLeave


    End Sub
    Private Sub _3G12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Version.MouseLeave


    End Sub
    ''' <summary>
    ''' Half_PWM is matched as text, so only exactly "1520" or "760" picks an image. Any other text
    ''' leaves PictureBox2 as it was, while PictureBox29 still changes.
    ''' </summary>
    Private Sub Label70_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_13.MouseHover
        If (Half_PWM.Text = "1520") Then
            PictureBox2.Image = My.Resources._3g_g01
        End If
        If (Half_PWM.Text = "760") Then
            PictureBox2.Image = My.Resources._3g_r01
        End If
        PictureBox29.Image = My.Resources.icon_6_13

    End Sub
    Private Sub _3G13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Half_PWM.MouseHover
        If (Half_PWM.Text = "1520") Then
            PictureBox2.Image = My.Resources._3g_g01
        End If
        If (Half_PWM.Text = "760") Then
            PictureBox2.Image = My.Resources._3g_r01
        End If
        PictureBox29.Image = My.Resources.icon_6_13

    End Sub
    Private Sub Label70_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_13.MouseLeave
        reload_ini_pic()

    End Sub
    Private Sub _3G13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Half_PWM.MouseLeave
        reload_ini_pic()

    End Sub
    ''' <summary>
    ''' Matching is exact, so text with added spaces or another value matches neither branch and
    ''' PictureBox2 keeps its current image.
    ''' </summary>
    Private Sub Label71_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_14.MouseHover
        If (Digital.Text = "數位") Then
            PictureBox2.Image = My.Resources._3g_g02
        End If
        If (Digital.Text = "類比") Then
            PictureBox2.Image = My.Resources._3g_r02
        End If
        PictureBox29.Image = My.Resources.icon_6_14

    End Sub
    Private Sub _3G14_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Digital.MouseHover
        If (Digital.Text = "數位") Then
            PictureBox2.Image = My.Resources._3g_g02
        End If
        If (Digital.Text = "類比") Then
            PictureBox2.Image = My.Resources._3g_r02
        End If
        PictureBox29.Image = My.Resources.icon_6_14

    End Sub
    Private Sub Label71_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_14.MouseLeave
        reload_ini_pic()

    End Sub
    Private Sub _3G14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Digital.MouseLeave
        reload_ini_pic()

    End Sub
    Private Sub Label73_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_15.MouseHover
        ' The choice follows the exact text of Yaw_Rev. Other text leaves PictureBox2
        ' unchanged.
        If (Yaw_Rev.Text = "正向") Then
            PictureBox2.Image = My.Resources._3g_g03
        End If
        If (Yaw_Rev.Text = "反向") Then
            PictureBox2.Image = My.Resources._3g_r03
        End If
        PictureBox29.Image = My.Resources.icon_6_15

    End Sub
    ''' <summary>
    ''' Shares _3g_g03 and _3g_r03 with the Ele_Rev pair, so PictureBox2 alone does not tell the two
    ''' fields apart. PictureBox29 does, through icon_6_15.
    ''' </summary>
    Private Sub _3G15_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yaw_Rev.MouseHover
        If (Yaw_Rev.Text = "正向") Then
            PictureBox2.Image = My.Resources._3g_g03
        End If
        If (Yaw_Rev.Text = "反向") Then
            PictureBox2.Image = My.Resources._3g_r03
        End If
        PictureBox29.Image = My.Resources.icon_6_15

    End Sub
    Private Sub Label73_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_15.MouseLeave
        reload_ini_pic()

    End Sub
    Private Sub _3G15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yaw_Rev.MouseLeave
        reload_ini_pic()

    End Sub
    ''' <summary>
    ''' E250 maps 大 to _3g_g05 and 小 to _3g_r05, the same images the Roll_Rev pair uses.
    ''' </summary>
    Private Sub Label72_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_16.MouseHover
        ' The choice follows the exact text of E250. Other text leaves PictureBox2
        ' unchanged.
        If (E250.Text = "大") Then
            PictureBox2.Image = My.Resources._3g_g05
        End If
        If (E250.Text = "小") Then
            PictureBox2.Image = My.Resources._3g_r05
        End If
        PictureBox29.Image = My.Resources.icon_6_16

    End Sub

#End Region

End Class
