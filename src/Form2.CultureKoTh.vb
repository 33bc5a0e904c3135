' Reloads the window's language-dependent text from one of two resource sets, Ko or Th. Each
' method copies resource strings in one pass into tab captions, control texts, plain string
' fields, message-box title and content pairs, and tooltip strings. Neither method reads any form
' state or returns a value, so the caller decides which language applies and when. The last method
' called wins for every member both methods assign. Members only one method touches, the fonts of
' connectBtn and Lab_Status, keep whatever that method last set.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every language-dependent text of the window from Ko. It must assign the
    ''' same set of members as Culture_Th. A member set in only one of the two keeps the other
    ''' language's value after a switch.
    ''' </summary>
    Private Sub Culture_Ko()
        ' Tabs are addressed by position, not by key, so Tabs(0) to Tabs(6) assume the tab control
        ' holds at least seven tabs in this order. The resource names skip from Main_group_01 to
        ' Main_group_06, so index 1 takes Main_group_06 and index 6 takes Main_group_11.
        ' Reordering tabs in the designer moves these captions onto different tabs.
        Me.Main_Group.Tabs(0).Text = My.Resources.Ko.Main_group_01
        Me.Main_Group.Tabs(1).Text = My.Resources.Ko.Main_group_06
        Me.Main_Group.Tabs(2).Text = My.Resources.Ko.Main_group_07
        Me.Main_Group.Tabs(3).Text = My.Resources.Ko.Main_group_08
        Me.Main_Group.Tabs(4).Text = My.Resources.Ko.Main_group_09
        Me.Main_Group.Tabs(5).Text = My.Resources.Ko.Main_group_10
        Me.Main_Group.Tabs(6).Text = My.Resources.Ko.Main_group_11

        ' Each control's Text is replaced outright, so any text the designer or other code put
        ' there is lost whenever a language is applied.
        Me.Main_1_L1.Text = My.Resources.Ko.Main_1_L1
        Me.Main_1_L2.Text = My.Resources.Ko.Main_1_L2
        Me.Main_7_1.Text = My.Resources.Ko.Main_7_1
        Me.Main_7_2.Text = My.Resources.Ko.Main_7_2
        Me.Main_7_3.Text = My.Resources.Ko.Main_7_3
        Me.Main_7_4.Text = My.Resources.Ko.Main_7_4
        Me.Main_7_5.Text = My.Resources.Ko.Main_7_5
        Me.Main_8_1.Text = My.Resources.Ko.Main_8_1
        Me.Main_8_2.Text = My.Resources.Ko.Main_8_2
        Me.Main_8_3.Text = My.Resources.Ko.Main_8_3
        Me.Main_8_4.Text = My.Resources.Ko.Main_8_4
        Me.Main_8_5.Text = My.Resources.Ko.Main_8_5
        Me.Main_9_1.Text = My.Resources.Ko.Main_9_1
        Me.Main_9_2.Text = My.Resources.Ko.Main_9_2
        Me.Main_9_3.Text = My.Resources.Ko.Main_9_3
        Me.Main_9_4.Text = My.Resources.Ko.Main_9_4
        Me.Main_9_5.Text = My.Resources.Ko.Main_9_5

        ' Main_10_2_1 is a separate control from Main_10_2 and needs its own resource entry in
        ' both Ko and Th.
        Me.Main_10_1.Text = My.Resources.Ko.Main_10_1
        Me.Main_10_2.Text = My.Resources.Ko.Main_10_2
        Me.Main_10_2_1.Text = My.Resources.Ko.Main_10_2_1
        Me.Main_10_3.Text = My.Resources.Ko.Main_10_3
        Me.Main_10_4.Text = My.Resources.Ko.Main_10_4
        Me.Main_10_5.Text = My.Resources.Ko.Main_10_5
        Me.Main_10_6.Text = My.Resources.Ko.Main_10_6

        Me.Main_11_1.Text = My.Resources.Ko.Main_11_1
        Me.Main_11_2.Text = My.Resources.Ko.Main_11_2
        Me.Main_11_3.Text = My.Resources.Ko.Main_11_3
        Me.Main_11_4.Text = My.Resources.Ko.Main_11_4
        ' Both methods use the same coordinates (563, 54), so this control's position does not
        ' depend on the language. It also overrides any designer placement each time a language is
        ' applied.
        Me.Main_11_4.Location = New System.Drawing.Point(563, 54)

        ' The Main_12 entries run in string order (1, 10 to 16, then 2 to 9). The assignments are
        ' independent, so the order has no effect, and all sixteen appear in both methods.
        Me.Main_12_1.Text = My.Resources.Ko.Main_12_1
        Me.Main_12_10.Text = My.Resources.Ko.Main_12_10
        Me.Main_12_11.Text = My.Resources.Ko.Main_12_11
        Me.Main_12_12.Text = My.Resources.Ko.Main_12_12
        Me.Main_12_13.Text = My.Resources.Ko.Main_12_13
        Me.Main_12_14.Text = My.Resources.Ko.Main_12_14
        Me.Main_12_15.Text = My.Resources.Ko.Main_12_15
        Me.Main_12_16.Text = My.Resources.Ko.Main_12_16
        Me.Main_12_2.Text = My.Resources.Ko.Main_12_2
        Me.Main_12_3.Text = My.Resources.Ko.Main_12_3
        Me.Main_12_4.Text = My.Resources.Ko.Main_12_4
        Me.Main_12_5.Text = My.Resources.Ko.Main_12_5
        Me.Main_12_6.Text = My.Resources.Ko.Main_12_6
        Me.Main_12_7.Text = My.Resources.Ko.Main_12_7
        Me.Main_12_8.Text = My.Resources.Ko.Main_12_8
        Me.Main_12_9.Text = My.Resources.Ko.Main_12_9

        ' These are string fields, not control texts. Text that other code has already shown from
        ' them stays in the previous language until that code reads the fields again. Each of
        ' Main_12_1 to Main_12_4 has a _str_0 and a _str_1 variant.
        Me.Main_12_1_str_0 = My.Resources.Ko.Main_12_1_str_0
        Me.Main_12_1_str_1 = My.Resources.Ko.Main_12_1_str_1
        Me.Main_12_2_str_0 = My.Resources.Ko.Main_12_2_str_0
        Me.Main_12_2_str_1 = My.Resources.Ko.Main_12_2_str_1
        Me.Main_12_3_str_0 = My.Resources.Ko.Main_12_3_str_0
        Me.Main_12_3_str_1 = My.Resources.Ko.Main_12_3_str_1
        Me.Main_12_4_str_0 = My.Resources.Ko.Main_12_4_str_0
        Me.Main_12_4_str_1 = My.Resources.Ko.Main_12_4_str_1

        ' Unlike Culture_Th, this block leaves connectBtn.Font alone. The button keeps its
        ' designer font, or Consolas 14 bold if Culture_Th has run before.
        Me.connectBtn.Text = My.Resources.Ko.Btn_conn
        Me.Pro_value.Text = My.Resources.Ko.Btn_pro
        Me.rec_setting.Text = My.Resources.Ko.Btn_rec
        Me.Open_setting.Text = My.Resources.Ko.Btn_open
        Me.Save.Text = My.Resources.Ko.Btn_save
        Me.net_update.Text = My.Resources.Ko.Btn_update
        ' Consolas 12 bold is the same in both languages.
        Me.net_update.Font = New System.Drawing.Font("Consolas", 12, FontStyle.Bold)

        ' Four status strings are stored for later use by other code. Lab_Status's font is not
        ' touched here, so it keeps whatever Culture_Th last set.
        Me.Lab_Status_R_str = My.Resources.Ko.Lab_Status_R
        Me.Lab_Status_Y_str = My.Resources.Ko.Lab_Status_Y
        Me.Lab_Status_Y1_str = My.Resources.Ko.Lab_Status_Y1
        Me.Lab_Status_G_str = My.Resources.Ko.Lab_Status_G

        ' The resource keys end in _t while the fields end in _tile. Each title field is paired
        ' with a _con field of the same number, for boxes 02 to 05.
        Me.MSBox_02_tile = My.Resources.Ko.MSBox_02_t
        Me.MSBox_02_con = My.Resources.Ko.MSBox_02_con

        Me.MSBox_03_tile = My.Resources.Ko.MSBox_03_t
        Me.MSBox_03_con = My.Resources.Ko.MSBox_03_con

        Me.MSBox_04_tile = My.Resources.Ko.MSBox_04_t
        Me.MSBox_04_con = My.Resources.Ko.MSBox_04_con

        Me.MSBox_05_tile = My.Resources.Ko.MSBox_05_t
        Me.MSBox_05_con = My.Resources.Ko.MSBox_05_con

        ' The tooltip strings are grouped by axis: the roll group first, then elevator, then yaw
        ' and related settings. These are fields, so a tooltip already attached to a control
        ' changes only when other code reads the field again.
        Me.Tip_Roll_Cmd = My.Resources.Ko.Tip_Roll_Cmd
        Me.Tip_Roll_P = My.Resources.Ko.Tip_Roll_P
        Me.Tip_Roll_I = My.Resources.Ko.Tip_Roll_I
        Me.Tip_Roll_D = My.Resources.Ko.Tip_Roll_D
        Me.Tip_Roll_EXP_Level = My.Resources.Ko.Tip_Roll_EXP_Level

        Me.Tip_Ele_Cmd = My.Resources.Ko.Tip_Ele_Cmd
        Me.Tip_Ele_P = My.Resources.Ko.Tip_Ele_P
        Me.Tip_Ele_I = My.Resources.Ko.Tip_Ele_I
        Me.Tip_Ele_D = My.Resources.Ko.Tip_Ele_D
        Me.Tip_slide32 = My.Resources.Ko.Tip_slide32

        Me.Tip_Yaw_Cmd = My.Resources.Ko.Tip_Yaw_Cmd
        Me.Tip_Yaw_P = My.Resources.Ko.Tip_Yaw_P
        Me.Tip_Yaw_I = My.Resources.Ko.Tip_Yaw_I
        Me.Tip_Yaw_D = My.Resources.Ko.Tip_Yaw_D
        Me.Tip_Yaw_Comp = My.Resources.Ko.Tip_Yaw_Comp
        Me.Tip_Rud_Acc_2 = My.Resources.Ko.Tip_Rud_Acc_2
        Me.Tip_Hiller = My.Resources.Ko.Tip_Hiller
        Me.Tip_Bell = My.Resources.Ko.Tip_Bell
        Me.Tip_Pitch_Compensate = My.Resources.Ko.Tip_Pitch_Compensate
        Me.Tip_Back = My.Resources.Ko.Tip_Back
        Me.Tip_Roll_Ele_Comp = My.Resources.Ko.Tip_Roll_Ele_Comp
        Me.Tip_Piro_Opt = My.Resources.Ko.Tip_Piro_Opt
        Me.Tip_Bell_Delay = My.Resources.Ko.Tip_Bell_Delay
        Me.Tip_PB_3 = My.Resources.Ko.Tip_PB_3
        Me.Tip_PB_4 = My.Resources.Ko.Tip_PB_4

        ' The field Tip_net_update is filled from the resource key Tip_update. The names do not
        ' match, so a search by one name will miss the other.
        Me.Tip_connect = My.Resources.Ko.Tip_connect
        Me.Tip_pro = My.Resources.Ko.Tip_pro
        Me.Tip_Read = My.Resources.Ko.Tip_Read
        Me.Tip_open = My.Resources.Ko.Tip_open
        Me.Tip_save = My.Resources.Ko.Tip_save
        Me.Tip_setting = My.Resources.Ko.Tip_setting
        Me.Tip_net_update = My.Resources.Ko.Tip_update
        Me.Tip_Pit_Rate = My.Resources.Ko.Tip_Pit_Rate
        Me.Tip_Roll_Rate = My.Resources.Ko.Tip_Roll_Rate
        Me.Tip_Ele_Rate = My.Resources.Ko.Tip_Ele_Rate
        Me.Tip_Yaw_Rate = My.Resources.Ko.Tip_Yaw_Rate
        Me.Tip_RPM_Gain = My.Resources.Ko.Tip_RPM_Gain
        Me.Tip_Ail_Limit = My.Resources.Ko.Tip_Ail_Limit
        Me.Tip_Roll_Gain = My.Resources.Ko.Tip_Roll_Gain
        Me.Tip_Ele_Limit = My.Resources.Ko.Tip_Ele_Limit
        Me.Tip_Ele_Gain = My.Resources.Ko.Tip_Ele_Gain
        Me.Tip_Yaw_LLimit = My.Resources.Ko.Tip_Yaw_LLimit
        Me.Tip_Yaw_RLimit = My.Resources.Ko.Tip_Yaw_RLimit
        Me.Tip_Yaw_Dly = My.Resources.Ko.Tip_Yaw_Dly
        Me.Tip_Yaw_Gain = My.Resources.Ko.Tip_Yaw_Gain
        Me.Tip_Roll_Rev = My.Resources.Ko.Tip_Roll_Rev
        Me.Tip_Ele_Rev = My.Resources.Ko.Tip_Ele_Rev
        Me.Tip_CCPM_Normal = My.Resources.Ko.Tip_CCPM_Normal
        Me.Tip_Version = My.Resources.Ko.Tip_Version
        Me.Tip_Half_PWM = My.Resources.Ko.Tip_Half_PWM
        Me.Tip_Digital = My.Resources.Ko.Tip_Digital
        Me.Tip_Yaw_Rev = My.Resources.Ko.Tip_Yaw_Rev
        ' Tip_E250 is the last member set. Any member added after it must also be added at the end
        ' of Culture_Th to keep both languages complete.
        Me.Tip_E250 = My.Resources.Ko.Tip_E250


    End Sub

    ''' <summary>
    ''' Fills the same members as Culture_Ko, but from Th, and also sets the fonts of
    ''' connectBtn and Lab_Status. Culture_Ko does not set those two fonts, so they stay as set here
    ''' after switching back. Keep the two methods' member lists aligned when adding a text.
    ''' </summary>
    Private Sub Culture_Th()
        ' These tab assignments use the same positions and resource keys as Culture_Ko, only read
        ' from Th.
        Me.Main_Group.Tabs(0).Text = My.Resources.Th.Main_group_01
        Me.Main_Group.Tabs(1).Text = My.Resources.Th.Main_group_06
        Me.Main_Group.Tabs(2).Text = My.Resources.Th.Main_group_07
        Me.Main_Group.Tabs(3).Text = My.Resources.Th.Main_group_08
        Me.Main_Group.Tabs(4).Text = My.Resources.Th.Main_group_09
        Me.Main_Group.Tabs(5).Text = My.Resources.Th.Main_group_10
        Me.Main_Group.Tabs(6).Text = My.Resources.Th.Main_group_11

        Me.Main_1_L1.Text = My.Resources.Th.Main_1_L1
        Me.Main_1_L2.Text = My.Resources.Th.Main_1_L2
        Me.Main_7_1.Text = My.Resources.Th.Main_7_1
        Me.Main_7_2.Text = My.Resources.Th.Main_7_2
        Me.Main_7_3.Text = My.Resources.Th.Main_7_3
        Me.Main_7_4.Text = My.Resources.Th.Main_7_4
        Me.Main_7_5.Text = My.Resources.Th.Main_7_5
        Me.Main_8_1.Text = My.Resources.Th.Main_8_1
        Me.Main_8_2.Text = My.Resources.Th.Main_8_2
        Me.Main_8_3.Text = My.Resources.Th.Main_8_3
        Me.Main_8_4.Text = My.Resources.Th.Main_8_4
        Me.Main_8_5.Text = My.Resources.Th.Main_8_5
        Me.Main_9_1.Text = My.Resources.Th.Main_9_1
        Me.Main_9_2.Text = My.Resources.Th.Main_9_2
        Me.Main_9_3.Text = My.Resources.Th.Main_9_3
        Me.Main_9_4.Text = My.Resources.Th.Main_9_4
        Me.Main_9_5.Text = My.Resources.Th.Main_9_5

        Me.Main_10_1.Text = My.Resources.Th.Main_10_1
        Me.Main_10_2.Text = My.Resources.Th.Main_10_2
        Me.Main_10_2_1.Text = My.Resources.Th.Main_10_2_1
        Me.Main_10_3.Text = My.Resources.Th.Main_10_3
        Me.Main_10_4.Text = My.Resources.Th.Main_10_4
        Me.Main_10_5.Text = My.Resources.Th.Main_10_5
        Me.Main_10_6.Text = My.Resources.Th.Main_10_6

        Me.Main_11_1.Text = My.Resources.Th.Main_11_1
        Me.Main_11_2.Text = My.Resources.Th.Main_11_2
        Me.Main_11_3.Text = My.Resources.Th.Main_11_3
        Me.Main_11_4.Text = My.Resources.Th.Main_11_4
        ' This is the same fixed point that Culture_Ko uses, so switching languages never moves
        ' this control.
        Me.Main_11_4.Location = New System.Drawing.Point(563, 54)

        Me.Main_12_1.Text = My.Resources.Th.Main_12_1
        Me.Main_12_10.Text = My.Resources.Th.Main_12_10
        Me.Main_12_11.Text = My.Resources.Th.Main_12_11
        Me.Main_12_12.Text = My.Resources.Th.Main_12_12
        Me.Main_12_13.Text = My.Resources.Th.Main_12_13
        Me.Main_12_14.Text = My.Resources.Th.Main_12_14
        Me.Main_12_15.Text = My.Resources.Th.Main_12_15
        Me.Main_12_16.Text = My.Resources.Th.Main_12_16
        Me.Main_12_2.Text = My.Resources.Th.Main_12_2
        Me.Main_12_3.Text = My.Resources.Th.Main_12_3
        Me.Main_12_4.Text = My.Resources.Th.Main_12_4
        Me.Main_12_5.Text = My.Resources.Th.Main_12_5
        Me.Main_12_6.Text = My.Resources.Th.Main_12_6
        Me.Main_12_7.Text = My.Resources.Th.Main_12_7
        Me.Main_12_8.Text = My.Resources.Th.Main_12_8
        Me.Main_12_9.Text = My.Resources.Th.Main_12_9

        Me.Main_12_1_str_0 = My.Resources.Th.Main_12_1_str_0
        Me.Main_12_1_str_1 = My.Resources.Th.Main_12_1_str_1
        Me.Main_12_2_str_0 = My.Resources.Th.Main_12_2_str_0
        Me.Main_12_2_str_1 = My.Resources.Th.Main_12_2_str_1
        Me.Main_12_3_str_0 = My.Resources.Th.Main_12_3_str_0
        Me.Main_12_3_str_1 = My.Resources.Th.Main_12_3_str_1
        Me.Main_12_4_str_0 = My.Resources.Th.Main_12_4_str_0
        Me.Main_12_4_str_1 = My.Resources.Th.Main_12_4_str_1

        ' The caption is set before the font, and both are replaced on every call.
        Me.connectBtn.Text = My.Resources.Th.Btn_conn
        ' Only this method sets this font. After Ko, then Th, then Ko again, connectBtn stays in
        ' Consolas 14 bold rather than returning to its designer font.
        Me.connectBtn.Font = New System.Drawing.Font("Consolas", 14, FontStyle.Bold)
        Me.Pro_value.Text = My.Resources.Th.Btn_pro
        Me.rec_setting.Text = My.Resources.Th.Btn_rec
        Me.Open_setting.Text = My.Resources.Th.Btn_open
        Me.Save.Text = My.Resources.Th.Btn_save
        Me.net_update.Text = My.Resources.Th.Btn_update
        ' This line creates the same Consolas 12 bold font as Culture_Ko's line, so net_update
        ' looks the same in either language.
        Me.net_update.Font = New System.Drawing.Font("Consolas", 12, FontStyle.Bold)

        Me.Lab_Status_R_str = My.Resources.Th.Lab_Status_R
        Me.Lab_Status_Y_str = My.Resources.Th.Lab_Status_Y
        Me.Lab_Status_Y1_str = My.Resources.Th.Lab_Status_Y1
        Me.Lab_Status_G_str = My.Resources.Th.Lab_Status_G
        ' The font goes on the Lab_Status control, while the four strings above go into fields.
        ' Culture_Ko never resets this font, so it persists after switching back.
        Me.Lab_Status.Font = New System.Drawing.Font("Consolas", 12, FontStyle.Bold)


        ' These are message-box title and content pairs for boxes 02 to 05, matching Culture_Ko
        ' key for key.
        Me.MSBox_02_tile = My.Resources.Th.MSBox_02_t
        Me.MSBox_02_con = My.Resources.Th.MSBox_02_con

        Me.MSBox_03_tile = My.Resources.Th.MSBox_03_t
        Me.MSBox_03_con = My.Resources.Th.MSBox_03_con

        Me.MSBox_04_tile = My.Resources.Th.MSBox_04_t
        Me.MSBox_04_con = My.Resources.Th.MSBox_04_con

        Me.MSBox_05_tile = My.Resources.Th.MSBox_05_t
        Me.MSBox_05_con = My.Resources.Th.MSBox_05_con

        ' The tooltip fields are refilled in the same grouping and order as in Culture_Ko, which
        ' makes the two lists easy to compare line by line.
        Me.Tip_Roll_Cmd = My.Resources.Th.Tip_Roll_Cmd
        Me.Tip_Roll_P = My.Resources.Th.Tip_Roll_P
        Me.Tip_Roll_I = My.Resources.Th.Tip_Roll_I
        Me.Tip_Roll_D = My.Resources.Th.Tip_Roll_D
        Me.Tip_Roll_EXP_Level = My.Resources.Th.Tip_Roll_EXP_Level

        Me.Tip_Ele_Cmd = My.Resources.Th.Tip_Ele_Cmd
        Me.Tip_Ele_P = My.Resources.Th.Tip_Ele_P
        Me.Tip_Ele_I = My.Resources.Th.Tip_Ele_I
        Me.Tip_Ele_D = My.Resources.Th.Tip_Ele_D
        Me.Tip_slide32 = My.Resources.Th.Tip_slide32

        Me.Tip_Yaw_Cmd = My.Resources.Th.Tip_Yaw_Cmd
        Me.Tip_Yaw_P = My.Resources.Th.Tip_Yaw_P
        Me.Tip_Yaw_I = My.Resources.Th.Tip_Yaw_I
        Me.Tip_Yaw_D = My.Resources.Th.Tip_Yaw_D
        Me.Tip_Yaw_Comp = My.Resources.Th.Tip_Yaw_Comp
        Me.Tip_Rud_Acc_2 = My.Resources.Th.Tip_Rud_Acc_2
        Me.Tip_Hiller = My.Resources.Th.Tip_Hiller
        Me.Tip_Bell = My.Resources.Th.Tip_Bell
        Me.Tip_Pitch_Compensate = My.Resources.Th.Tip_Pitch_Compensate
        Me.Tip_Back = My.Resources.Th.Tip_Back
        Me.Tip_Roll_Ele_Comp = My.Resources.Th.Tip_Roll_Ele_Comp
        Me.Tip_Piro_Opt = My.Resources.Th.Tip_Piro_Opt
        Me.Tip_Bell_Delay = My.Resources.Th.Tip_Bell_Delay
        Me.Tip_PB_3 = My.Resources.Th.Tip_PB_3
        Me.Tip_PB_4 = My.Resources.Th.Tip_PB_4

        ' As in Culture_Ko, Tip_net_update reads the resource key Tip_update.
        Me.Tip_connect = My.Resources.Th.Tip_connect
        Me.Tip_pro = My.Resources.Th.Tip_pro
        Me.Tip_Read = My.Resources.Th.Tip_Read
        Me.Tip_open = My.Resources.Th.Tip_open
        Me.Tip_save = My.Resources.Th.Tip_save
        Me.Tip_setting = My.Resources.Th.Tip_setting
        Me.Tip_net_update = My.Resources.Th.Tip_update
        Me.Tip_Pit_Rate = My.Resources.Th.Tip_Pit_Rate
        Me.Tip_Roll_Rate = My.Resources.Th.Tip_Roll_Rate
        Me.Tip_Ele_Rate = My.Resources.Th.Tip_Ele_Rate
        Me.Tip_Yaw_Rate = My.Resources.Th.Tip_Yaw_Rate
        Me.Tip_RPM_Gain = My.Resources.Th.Tip_RPM_Gain
        Me.Tip_Ail_Limit = My.Resources.Th.Tip_Ail_Limit
        Me.Tip_Roll_Gain = My.Resources.Th.Tip_Roll_Gain
        Me.Tip_Ele_Limit = My.Resources.Th.Tip_Ele_Limit
        Me.Tip_Ele_Gain = My.Resources.Th.Tip_Ele_Gain
        Me.Tip_Yaw_LLimit = My.Resources.Th.Tip_Yaw_LLimit
        Me.Tip_Yaw_RLimit = My.Resources.Th.Tip_Yaw_RLimit
        Me.Tip_Yaw_Dly = My.Resources.Th.Tip_Yaw_Dly
        Me.Tip_Yaw_Gain = My.Resources.Th.Tip_Yaw_Gain
        Me.Tip_Roll_Rev = My.Resources.Th.Tip_Roll_Rev
        Me.Tip_Ele_Rev = My.Resources.Th.Tip_Ele_Rev
        Me.Tip_CCPM_Normal = My.Resources.Th.Tip_CCPM_Normal
        Me.Tip_Version = My.Resources.Th.Tip_Version
        Me.Tip_Half_PWM = My.Resources.Th.Tip_Half_PWM
        Me.Tip_Digital = My.Resources.Th.Tip_Digital
        Me.Tip_Yaw_Rev = My.Resources.Th.Tip_Yaw_Rev
        ' This is the end of the shared list. Any new text needs an entry here and in Culture_Ko,
        ' or it keeps the other language's value after a switch.
        Me.Tip_E250 = My.Resources.Th.Tip_E250
    End Sub
End Class
