Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hands each control the Tip_ text of the chosen language; call it after the Culture_ method.
    ''' </summary>
    Private Sub InitializeToolTips()
        ' Assigning ToolTipText replaces whatever text the control had, so calling this again
        ' after a language switch overwrites each tip listed here instead of adding to it.
        UltraToolTipManager1.GetUltraToolTip(slide_Roll_Cmd).ToolTipText = Tip_Roll_Cmd
        UltraToolTipManager1.GetUltraToolTip(slide_Roll_P).ToolTipText = Tip_Roll_P
        UltraToolTipManager1.GetUltraToolTip(slide_Roll_I).ToolTipText = Tip_Roll_I
        UltraToolTipManager1.GetUltraToolTip(slide_Roll_D).ToolTipText = Tip_Roll_D
        UltraToolTipManager1.GetUltraToolTip(slide_Roll_EXP_Level).ToolTipText = Tip_Roll_EXP_Level
        UltraToolTipManager1.GetUltraToolTip(slide_Ele_Cmd).ToolTipText = Tip_Ele_Cmd
        UltraToolTipManager1.GetUltraToolTip(slide_Ele_P).ToolTipText = Tip_Ele_P
        UltraToolTipManager1.GetUltraToolTip(slide_Ele_I).ToolTipText = Tip_Ele_I
        UltraToolTipManager1.GetUltraToolTip(slide_Ele_D).ToolTipText = Tip_Ele_D
        UltraToolTipManager1.GetUltraToolTip(slide32).ToolTipText = Tip_slide32
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_Cmd).ToolTipText = Tip_Yaw_Cmd
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_P).ToolTipText = Tip_Yaw_P
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_I).ToolTipText = Tip_Yaw_I
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_D).ToolTipText = Tip_Yaw_D
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_Comp).ToolTipText = Tip_Yaw_Comp
        UltraToolTipManager1.GetUltraToolTip(slide_Hiller).ToolTipText = Tip_Hiller
        UltraToolTipManager1.GetUltraToolTip(slide_Bell).ToolTipText = Tip_Bell
        UltraToolTipManager1.GetUltraToolTip(slide_Back).ToolTipText = Tip_Back
        UltraToolTipManager1.GetUltraToolTip(slide_Roll_Ele_Comp).ToolTipText = Tip_Roll_Ele_Comp
        UltraToolTipManager1.GetUltraToolTip(slide_Piro_Opt).ToolTipText = Tip_Piro_Opt
        UltraToolTipManager1.GetUltraToolTip(slide_Bell_Delay).ToolTipText = Tip_Bell_Delay
        UltraToolTipManager1.GetUltraToolTip(PictureBox3).ToolTipText = Tip_PB_3
        UltraToolTipManager1.GetUltraToolTip(PictureBox4).ToolTipText = Tip_PB_4
        ' These four sliders are the ones rec_data moves from each live frame: roll and elevator
        ' within ±300, the next within ±120 and yaw within ±600.
        UltraToolTipManager1.GetUltraToolTip(slide_Roll_Rate).ToolTipText = Tip_Roll_Rate
        UltraToolTipManager1.GetUltraToolTip(slide_Ele_Rate).ToolTipText = Tip_Ele_Rate
        UltraToolTipManager1.GetUltraToolTip(slide_Pit_Rate).ToolTipText = Tip_Pit_Rate
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_Rate).ToolTipText = Tip_Yaw_Rate
        ' rec_data also sets the following eight sliders from frame values clamped to ranges
        ' starting at zero, such as 0 to 120 or 0 to 200, except slide_Yaw_LLimit, which it keeps
        ' within -120 to 0.
        UltraToolTipManager1.GetUltraToolTip(slide_Ail_Limit).ToolTipText = Tip_Ail_Limit
        UltraToolTipManager1.GetUltraToolTip(slide_Ele_Limit).ToolTipText = Tip_Ele_Limit
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_LLimit).ToolTipText = Tip_Yaw_LLimit
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_Dly).ToolTipText = Tip_Yaw_Dly
        UltraToolTipManager1.GetUltraToolTip(slide_Roll_Gain).ToolTipText = Tip_Roll_Gain
        UltraToolTipManager1.GetUltraToolTip(slide_Ele_Gain).ToolTipText = Tip_Ele_Gain
        ' Visual Basic names ignore case, so slide_Yaw_Rlimit here is the same control that
        ' rec_data writes.
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_Rlimit).ToolTipText = Tip_Yaw_RLimit
        UltraToolTipManager1.GetUltraToolTip(slide_Yaw_Gain).ToolTipText = Tip_Yaw_Gain
        ' rec_data rewrites the Text of these seven controls from the flag bytes of every valid
        ' frame; the tips assigned here are separate and do not change with it.
        UltraToolTipManager1.GetUltraToolTip(Roll_Rev).ToolTipText = Tip_Roll_Rev
        UltraToolTipManager1.GetUltraToolTip(Ele_Rev).ToolTipText = Tip_Ele_Rev
        UltraToolTipManager1.GetUltraToolTip(Yaw_Rev).ToolTipText = Tip_Yaw_Rev
        UltraToolTipManager1.GetUltraToolTip(E250).ToolTipText = Tip_E250
        UltraToolTipManager1.GetUltraToolTip(Digital).ToolTipText = Tip_Digital
        UltraToolTipManager1.GetUltraToolTip(Half_PWM).ToolTipText = Tip_Half_PWM
        UltraToolTipManager1.GetUltraToolTip(CCPM_Normal).ToolTipText = Tip_CCPM_Normal
        ' Version's Text comes from frame byte 10 divided by ten.
        UltraToolTipManager1.GetUltraToolTip(Version).ToolTipText = Tip_Version
        UltraToolTipManager1.GetUltraToolTip(connectBtn).ToolTipText = Tip_connect
        ' Pro_value's click writes the 26-byte parameter block and rec_setting's click reads it;
        ' rec_data enables both once a frame arrives.
        UltraToolTipManager1.GetUltraToolTip(Pro_value).ToolTipText = Tip_pro
        UltraToolTipManager1.GetUltraToolTip(rec_setting).ToolTipText = Tip_Read
        UltraToolTipManager1.GetUltraToolTip(Open_setting).ToolTipText = Tip_open
        UltraToolTipManager1.GetUltraToolTip(Save).ToolTipText = Tip_save
        UltraToolTipManager1.GetUltraToolTip(ComboBox2).ToolTipText = Tip_setting
        UltraToolTipManager1.GetUltraToolTip(net_update).ToolTipText = Tip_net_update
    End Sub

End Class
