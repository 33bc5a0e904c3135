Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging


Partial Public Class Form2
    Inherits Form


    ''==================================== Language ====================================
    Private Sub Culture_Cn()

        ' Applies the Chinese resource texts to every captioned control and to the string fields
        ' read elsewhere. Tabs are addressed by position, and the key numbers skip 02 to 05, so
        ' tab index 1 takes Main_group_06. Reordering or removing a tab puts captions on the wrong
        ' tab, and with fewer than seven tabs the indexer throws.
        Main_Group.Tabs(0).Text = My.Resources.Cn.Main_group_01
        Main_Group.Tabs(1).Text = My.Resources.Cn.Main_group_06
        Main_Group.Tabs(2).Text = My.Resources.Cn.Main_group_07
        Main_Group.Tabs(3).Text = My.Resources.Cn.Main_group_08
        Main_Group.Tabs(4).Text = My.Resources.Cn.Main_group_09
        Main_Group.Tabs(5).Text = My.Resources.Cn.Main_group_10
        Main_Group.Tabs(6).Text = My.Resources.Cn.Main_group_11

        ' Each source is a member access on My.Resources.Cn, so renaming or dropping a key in the
        ' Chinese resources stops the build here rather than leaving a blank caption at run time.
        Main_1_L1.Text = My.Resources.Cn.Main_1_L1
        Main_1_L2.Text = My.Resources.Cn.Main_1_L2

        ' Groups 7 to 11 pair each control with the resource of the same name, so Main_7_3 reads
        ' Main_7_3. That one-to-one naming is what lets the four language methods be compared line
        ' by line.
        Main_7_1.Text = My.Resources.Cn.Main_7_1
        Main_7_2.Text = My.Resources.Cn.Main_7_2
        Main_7_3.Text = My.Resources.Cn.Main_7_3
        Main_7_4.Text = My.Resources.Cn.Main_7_4
        Main_7_5.Text = My.Resources.Cn.Main_7_5

        Main_8_1.Text = My.Resources.Cn.Main_8_1
        Main_8_2.Text = My.Resources.Cn.Main_8_2
        Main_8_3.Text = My.Resources.Cn.Main_8_3
        Main_8_4.Text = My.Resources.Cn.Main_8_4
        Main_8_5.Text = My.Resources.Cn.Main_8_5

        Main_9_1.Text = My.Resources.Cn.Main_9_1
        Main_9_2.Text = My.Resources.Cn.Main_9_2
        Main_9_3.Text = My.Resources.Cn.Main_9_3
        Main_9_4.Text = My.Resources.Cn.Main_9_4
        Main_9_5.Text = My.Resources.Cn.Main_9_5

        ' Main_10_2_1 reads its own resource and does not depend on Main_10_2, even though the two
        ' names share a prefix.
        Main_10_1.Text = My.Resources.Cn.Main_10_1
        Main_10_2.Text = My.Resources.Cn.Main_10_2
        Main_10_2_1.Text = My.Resources.Cn.Main_10_2_1
        Main_10_3.Text = My.Resources.Cn.Main_10_3
        Main_10_4.Text = My.Resources.Cn.Main_10_4
        Main_10_5.Text = My.Resources.Cn.Main_10_5
        Main_10_6.Text = My.Resources.Cn.Main_10_6

        ' Culture_Ge also moves Main_11_1 to 350, 32, while this method sets only its text. After
        ' German and then Chinese, the label keeps that position with the Chinese caption.
        Main_11_1.Text = My.Resources.Cn.Main_11_1
        Main_11_2.Text = My.Resources.Cn.Main_11_2
        Main_11_3.Text = My.Resources.Cn.Main_11_3
        Main_11_4.Text = My.Resources.Cn.Main_11_4

        ' Keys run in text order (1, 10 to 16, then 2 to 9). Each assignment stands alone, so the
        ' order has no meaning.
        Main_12_1.Text = My.Resources.Cn.Main_12_1
        Main_12_10.Text = My.Resources.Cn.Main_12_10
        Main_12_11.Text = My.Resources.Cn.Main_12_11
        Main_12_12.Text = My.Resources.Cn.Main_12_12
        Main_12_13.Text = My.Resources.Cn.Main_12_13
        Main_12_14.Text = My.Resources.Cn.Main_12_14
        Main_12_15.Text = My.Resources.Cn.Main_12_15
        Main_12_16.Text = My.Resources.Cn.Main_12_16
        Main_12_2.Text = My.Resources.Cn.Main_12_2
        Main_12_3.Text = My.Resources.Cn.Main_12_3
        Main_12_4.Text = My.Resources.Cn.Main_12_4
        Main_12_5.Text = My.Resources.Cn.Main_12_5
        Main_12_6.Text = My.Resources.Cn.Main_12_6
        Main_12_7.Text = My.Resources.Cn.Main_12_7
        Main_12_8.Text = My.Resources.Cn.Main_12_8
        Main_12_9.Text = My.Resources.Cn.Main_12_9

        ' These are plain string fields, not controls, so nothing on screen changes here. Text
        ' built from them shows the new language only when the code that reads them runs again.
        ' Each setting has a _str_0 and _str_1 pair, and both halves must come from the same
        ' resource class.
        Main_12_1_str_0 = My.Resources.Cn.Main_12_1_str_0
        Main_12_1_str_1 = My.Resources.Cn.Main_12_1_str_1
        Main_12_2_str_0 = My.Resources.Cn.Main_12_2_str_0
        Main_12_2_str_1 = My.Resources.Cn.Main_12_2_str_1
        Main_12_3_str_0 = My.Resources.Cn.Main_12_3_str_0
        Main_12_3_str_1 = My.Resources.Cn.Main_12_3_str_1
        Main_12_4_str_0 = My.Resources.Cn.Main_12_4_str_0
        ' The stored pairs stop at Main_12_4. The labels Main_12_5 to Main_12_16 above have no
        ' stored variants.
        Main_12_4_str_1 = My.Resources.Cn.Main_12_4_str_1

        ' Only the caption changes here, not the font. Culture_Ge sets connectBtn to Consolas 8
        ' bold, so a switch to Chinese after German keeps that smaller font.
        connectBtn.Text = My.Resources.Cn.Btn_conn
        Pro_value.Text = My.Resources.Cn.Btn_pro
        rec_setting.Text = My.Resources.Cn.Btn_rec
        Open_setting.Text = My.Resources.Cn.Btn_open
        Save.Text = My.Resources.Cn.Btn_save
        net_update.Text = My.Resources.Cn.Btn_update
        ' A new Font object is built on each call. Culture_Ge sets this button to 6 pt, so without
        ' this assignment the Chinese caption would keep the German size after a switch.
        net_update.Font = New Font("Consolas", 12, FontStyle.Bold)

        ' The status texts are kept as fields. Lab_Status is relabelled only when code that picks
        ' among the R, Y, Y1 and G states assigns one of them.
        Lab_Status_R_str = My.Resources.Cn.Lab_Status_R
        ' Culture_Cn is the language method that leaves Lab_Status.Font alone. Culture_Ja,
        ' Culture_En and Culture_Ge all assign Consolas 11 bold, so under Chinese the label keeps
        ' whichever font was last applied.
        Lab_Status_Y_str = My.Resources.Cn.Lab_Status_Y
        Lab_Status_Y1_str = My.Resources.Cn.Lab_Status_Y1
        Lab_Status_G_str = My.Resources.Cn.Lab_Status_G

        ' Message-box titles (_tile) and bodies (_con) are stored in pairs. Set both from the same
        ' resource class so a dialog never mixes languages.
        MSBox_02_tile = My.Resources.Cn.MSBox_02_t
        ' The field names end in _tile while the resource keys end in _t. Use the names as they
        ' stand when adding a pair, since both sides must match exactly.
        MSBox_02_con = My.Resources.Cn.MSBox_02_con
        MSBox_03_tile = My.Resources.Cn.MSBox_03_t
        MSBox_03_con = My.Resources.Cn.MSBox_03_con
        MSBox_04_tile = My.Resources.Cn.MSBox_04_t
        MSBox_04_con = My.Resources.Cn.MSBox_04_con
        MSBox_05_tile = My.Resources.Cn.MSBox_05_t
        MSBox_05_con = My.Resources.Cn.MSBox_05_con

        ' Tip_net_update takes the key Tip_update.
        Tip_Roll_Cmd = My.Resources.Cn.Tip_Roll_Cmd
        ' Tip fields hold text only, and nothing here attaches them to a control. A tooltip
        ' therefore shows the new language only when its field is read again.
        Tip_Roll_P = My.Resources.Cn.Tip_Roll_P
        Tip_Roll_I = My.Resources.Cn.Tip_Roll_I
        Tip_Roll_D = My.Resources.Cn.Tip_Roll_D
        Tip_Roll_EXP_Level = My.Resources.Cn.Tip_Roll_EXP_Level
        Tip_Ele_Cmd = My.Resources.Cn.Tip_Ele_Cmd
        Tip_Ele_P = My.Resources.Cn.Tip_Ele_P
        Tip_Ele_I = My.Resources.Cn.Tip_Ele_I
        Tip_Ele_D = My.Resources.Cn.Tip_Ele_D
        Tip_slide32 = My.Resources.Cn.Tip_slide32

        ' The yaw, gyro and button tips form one unbroken run of independent assignments.
        ' Culture_Ja splits the same run with a blank line, which changes nothing.
        Tip_Yaw_Cmd = My.Resources.Cn.Tip_Yaw_Cmd
        Tip_Yaw_P = My.Resources.Cn.Tip_Yaw_P
        Tip_Yaw_I = My.Resources.Cn.Tip_Yaw_I
        Tip_Yaw_D = My.Resources.Cn.Tip_Yaw_D
        Tip_Yaw_Comp = My.Resources.Cn.Tip_Yaw_Comp
        Tip_Rud_Acc_2 = My.Resources.Cn.Tip_Rud_Acc_2
        Tip_Hiller = My.Resources.Cn.Tip_Hiller
        Tip_Bell = My.Resources.Cn.Tip_Bell
        Tip_Pitch_Compensate = My.Resources.Cn.Tip_Pitch_Compensate
        Tip_Back = My.Resources.Cn.Tip_Back
        Tip_Roll_Ele_Comp = My.Resources.Cn.Tip_Roll_Ele_Comp
        Tip_Piro_Opt = My.Resources.Cn.Tip_Piro_Opt
        Tip_Bell_Delay = My.Resources.Cn.Tip_Bell_Delay
        Tip_PB_3 = My.Resources.Cn.Tip_PB_3
        Tip_PB_4 = My.Resources.Cn.Tip_PB_4

        Tip_connect = My.Resources.Cn.Tip_connect
        Tip_pro = My.Resources.Cn.Tip_pro
        Tip_Read = My.Resources.Cn.Tip_Read
        Tip_open = My.Resources.Cn.Tip_open
        Tip_save = My.Resources.Cn.Tip_save
        Tip_setting = My.Resources.Cn.Tip_setting
        Tip_net_update = My.Resources.Cn.Tip_update


        Tip_Pit_Rate = My.Resources.Cn.Tip_Pit_Rate
        Tip_Roll_Rate = My.Resources.Cn.Tip_Roll_Rate
        Tip_Ele_Rate = My.Resources.Cn.Tip_Ele_Rate
        Tip_Yaw_Rate = My.Resources.Cn.Tip_Yaw_Rate
        Tip_RPM_Gain = My.Resources.Cn.Tip_RPM_Gain
        Tip_Ail_Limit = My.Resources.Cn.Tip_Ail_Limit
        Tip_Roll_Gain = My.Resources.Cn.Tip_Roll_Gain
        Tip_Ele_Limit = My.Resources.Cn.Tip_Ele_Limit
        Tip_Ele_Gain = My.Resources.Cn.Tip_Ele_Gain
        Tip_Yaw_LLimit = My.Resources.Cn.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = My.Resources.Cn.Tip_Yaw_RLimit
        Tip_Yaw_Dly = My.Resources.Cn.Tip_Yaw_Dly
        Tip_Yaw_Gain = My.Resources.Cn.Tip_Yaw_Gain
        Tip_Roll_Rev = My.Resources.Cn.Tip_Roll_Rev
        Tip_Ele_Rev = My.Resources.Cn.Tip_Ele_Rev

        Tip_CCPM_Normal = My.Resources.Cn.Tip_CCPM_Normal
        Tip_Version = My.Resources.Cn.Tip_Version
        Tip_Half_PWM = My.Resources.Cn.Tip_Half_PWM
        Tip_Digital = My.Resources.Cn.Tip_Digital
        Tip_Yaw_Rev = My.Resources.Cn.Tip_Yaw_Rev
        ' Tip_E250 is the last member set in all four language methods. Appending a new member at
        ' the end of each keeps the lists easy to compare.
        Tip_E250 = My.Resources.Cn.Tip_E250

    End Sub

    ''' <summary>
    ''' Japanese counterpart of Culture_Cn. It must set the same members as Culture_Cn, or the
    ''' members it misses keep the text of whichever language ran last. A new label, field or tip
    ''' therefore goes into both methods.
    ''' </summary>
    Private Sub Culture_Ja()

        ' The tabs use the same positional mapping as Culture_Cn, read from My.Resources.Ja: index
        ' i from 1 up shows Main_group_(i + 5), so Tabs(4) gets Main_group_09. With only six tabs,
        ' Tabs(6) throws after tabs 0 to 5 are already Japanese, and everything below keeps the
        ' previous language.
        Main_Group.Tabs(0).Text = My.Resources.Ja.Main_group_01
        Main_Group.Tabs(1).Text = My.Resources.Ja.Main_group_06
        Main_Group.Tabs(2).Text = My.Resources.Ja.Main_group_07
        Main_Group.Tabs(3).Text = My.Resources.Ja.Main_group_08
        Main_Group.Tabs(4).Text = My.Resources.Ja.Main_group_09
        Main_Group.Tabs(5).Text = My.Resources.Ja.Main_group_10
        Main_Group.Tabs(6).Text = My.Resources.Ja.Main_group_11

        ' From here through Main_12_9, each control reads the Ja key of its own name. A control
        ' added to Culture_Cn therefore needs the same key in the Japanese resources, or the build
        ' fails.
        Main_1_L1.Text = My.Resources.Ja.Main_1_L1
        Main_1_L2.Text = My.Resources.Ja.Main_1_L2

        Main_7_1.Text = My.Resources.Ja.Main_7_1
        Main_7_2.Text = My.Resources.Ja.Main_7_2
        Main_7_3.Text = My.Resources.Ja.Main_7_3
        Main_7_4.Text = My.Resources.Ja.Main_7_4
        Main_7_5.Text = My.Resources.Ja.Main_7_5

        Main_8_1.Text = My.Resources.Ja.Main_8_1
        Main_8_2.Text = My.Resources.Ja.Main_8_2
        Main_8_3.Text = My.Resources.Ja.Main_8_3
        Main_8_4.Text = My.Resources.Ja.Main_8_4
        Main_8_5.Text = My.Resources.Ja.Main_8_5

        Main_9_1.Text = My.Resources.Ja.Main_9_1
        Main_9_2.Text = My.Resources.Ja.Main_9_2
        Main_9_3.Text = My.Resources.Ja.Main_9_3
        Main_9_4.Text = My.Resources.Ja.Main_9_4
        Main_9_5.Text = My.Resources.Ja.Main_9_5

        Main_10_1.Text = My.Resources.Ja.Main_10_1
        Main_10_2.Text = My.Resources.Ja.Main_10_2
        Main_10_2_1.Text = My.Resources.Ja.Main_10_2_1
        Main_10_3.Text = My.Resources.Ja.Main_10_3
        Main_10_4.Text = My.Resources.Ja.Main_10_4
        Main_10_5.Text = My.Resources.Ja.Main_10_5
        Main_10_6.Text = My.Resources.Ja.Main_10_6

        ' Like Culture_Cn, this method sets no Location on Main_11_1, so the label keeps the 350,
        ' 32 that Culture_Ge gives it once German has run.
        Main_11_1.Text = My.Resources.Ja.Main_11_1
        Main_11_2.Text = My.Resources.Ja.Main_11_2
        Main_11_3.Text = My.Resources.Ja.Main_11_3
        Main_11_4.Text = My.Resources.Ja.Main_11_4

        ' The keys follow the same text order as in Culture_Cn. Keeping that order lets the two
        ' methods be diffed line by line.
        Main_12_1.Text = My.Resources.Ja.Main_12_1
        Main_12_10.Text = My.Resources.Ja.Main_12_10
        Main_12_11.Text = My.Resources.Ja.Main_12_11
        Main_12_12.Text = My.Resources.Ja.Main_12_12
        Main_12_13.Text = My.Resources.Ja.Main_12_13
        Main_12_14.Text = My.Resources.Ja.Main_12_14
        Main_12_15.Text = My.Resources.Ja.Main_12_15
        Main_12_16.Text = My.Resources.Ja.Main_12_16
        Main_12_2.Text = My.Resources.Ja.Main_12_2
        Main_12_3.Text = My.Resources.Ja.Main_12_3
        Main_12_4.Text = My.Resources.Ja.Main_12_4
        Main_12_5.Text = My.Resources.Ja.Main_12_5
        Main_12_6.Text = My.Resources.Ja.Main_12_6
        Main_12_7.Text = My.Resources.Ja.Main_12_7
        Main_12_8.Text = My.Resources.Ja.Main_12_8
        Main_12_9.Text = My.Resources.Ja.Main_12_9

        ' These values are stored for later readers and not shown here. The labels above take
        ' their own Main_12_n keys, and both the _str_0 and _str_1 halves must come from Ja.
        Main_12_1_str_0 = My.Resources.Ja.Main_12_1_str_0
        Main_12_1_str_1 = My.Resources.Ja.Main_12_1_str_1
        Main_12_2_str_0 = My.Resources.Ja.Main_12_2_str_0
        Main_12_2_str_1 = My.Resources.Ja.Main_12_2_str_1
        Main_12_3_str_0 = My.Resources.Ja.Main_12_3_str_0
        Main_12_3_str_1 = My.Resources.Ja.Main_12_3_str_1
        Main_12_4_str_0 = My.Resources.Ja.Main_12_4_str_0
        Main_12_4_str_1 = My.Resources.Ja.Main_12_4_str_1

        ' As in Culture_Cn and Culture_En, only the text is set. If Culture_Ge ran before,
        ' connectBtn keeps its 8 pt Consolas bold under the Japanese caption.
        connectBtn.Text = My.Resources.Ja.Btn_conn
        Pro_value.Text = My.Resources.Ja.Btn_pro
        rec_setting.Text = My.Resources.Ja.Btn_rec
        Open_setting.Text = My.Resources.Ja.Btn_open
        Save.Text = My.Resources.Ja.Btn_save
        net_update.Text = My.Resources.Ja.Btn_update
        ' This is the same 12 pt as in Culture_Cn and Culture_En. Only Culture_Ge uses 6 pt, so
        ' the button size always follows the last language applied.
        net_update.Font = New Font("Consolas", 12, FontStyle.Bold)

        ' The four status strings change no visible text here. Lab_Status shows Japanese only
        ' after it is next assigned one of these fields.
        Lab_Status_R_str = My.Resources.Ja.Lab_Status_R
        Lab_Status_Y_str = My.Resources.Ja.Lab_Status_Y
        Lab_Status_Y1_str = My.Resources.Ja.Lab_Status_Y1
        Lab_Status_G_str = My.Resources.Ja.Lab_Status_G
        ' Only this method sets Lab_Status.Font; Culture_Cn never touches it. After this runs, the
        ' label stays Consolas 11 bold even when Chinese is chosen next.
        Lab_Status.Font = New Font("Consolas", 11, FontStyle.Bold)

        ' Each title is read from Ja together with its body, so a dialog built from one pair never
        ' mixes languages. The numbering runs 02 to 05, as in Culture_Cn.
        MSBox_02_tile = My.Resources.Ja.MSBox_02_t
        MSBox_02_con = My.Resources.Ja.MSBox_02_con
        MSBox_03_tile = My.Resources.Ja.MSBox_03_t
        MSBox_03_con = My.Resources.Ja.MSBox_03_con
        MSBox_04_tile = My.Resources.Ja.MSBox_04_t
        MSBox_04_con = My.Resources.Ja.MSBox_04_con
        MSBox_05_tile = My.Resources.Ja.MSBox_05_t
        MSBox_05_con = My.Resources.Ja.MSBox_05_con

        ' These are plain string fields, and no tooltip control is touched. The Japanese text
        ' appears only where a field is read after this method returns.
        Tip_Roll_Cmd = My.Resources.Ja.Tip_Roll_Cmd
        Tip_Roll_P = My.Resources.Ja.Tip_Roll_P
        Tip_Roll_I = My.Resources.Ja.Tip_Roll_I
        Tip_Roll_D = My.Resources.Ja.Tip_Roll_D
        Tip_Roll_EXP_Level = My.Resources.Ja.Tip_Roll_EXP_Level
        Tip_Ele_Cmd = My.Resources.Ja.Tip_Ele_Cmd
        Tip_Ele_P = My.Resources.Ja.Tip_Ele_P
        Tip_Ele_I = My.Resources.Ja.Tip_Ele_I
        Tip_Ele_D = My.Resources.Ja.Tip_Ele_D
        Tip_slide32 = My.Resources.Ja.Tip_slide32

        Tip_Yaw_Cmd = My.Resources.Ja.Tip_Yaw_Cmd
        Tip_Yaw_P = My.Resources.Ja.Tip_Yaw_P
        Tip_Yaw_I = My.Resources.Ja.Tip_Yaw_I
        Tip_Yaw_D = My.Resources.Ja.Tip_Yaw_D
        Tip_Yaw_Comp = My.Resources.Ja.Tip_Yaw_Comp
        Tip_Rud_Acc_2 = My.Resources.Ja.Tip_Rud_Acc_2

        ' The blank line before Tip_Hiller has no effect. The same members follow in the same
        ' order as in Culture_Cn.
        Tip_Hiller = My.Resources.Ja.Tip_Hiller
        Tip_Bell = My.Resources.Ja.Tip_Bell
        Tip_Pitch_Compensate = My.Resources.Ja.Tip_Pitch_Compensate
        Tip_Back = My.Resources.Ja.Tip_Back
        Tip_Roll_Ele_Comp = My.Resources.Ja.Tip_Roll_Ele_Comp
        Tip_Piro_Opt = My.Resources.Ja.Tip_Piro_Opt
        Tip_Bell_Delay = My.Resources.Ja.Tip_Bell_Delay
        Tip_PB_3 = My.Resources.Ja.Tip_PB_3
        Tip_PB_4 = My.Resources.Ja.Tip_PB_4

        Tip_connect = My.Resources.Ja.Tip_connect
        Tip_pro = My.Resources.Ja.Tip_pro
        Tip_Read = My.Resources.Ja.Tip_Read
        Tip_open = My.Resources.Ja.Tip_open
        Tip_save = My.Resources.Ja.Tip_save
        Tip_setting = My.Resources.Ja.Tip_setting
        Tip_net_update = My.Resources.Ja.Tip_update

        ' Every tip from here to Tip_Ele_Rev must exist in the Ja resource class under the same
        ' key as in Cn, or the build fails on the missing member.
        Tip_Pit_Rate = My.Resources.Ja.Tip_Pit_Rate
        Tip_Roll_Rate = My.Resources.Ja.Tip_Roll_Rate
        Tip_Ele_Rate = My.Resources.Ja.Tip_Ele_Rate
        Tip_Yaw_Rate = My.Resources.Ja.Tip_Yaw_Rate
        Tip_RPM_Gain = My.Resources.Ja.Tip_RPM_Gain
        Tip_Ail_Limit = My.Resources.Ja.Tip_Ail_Limit
        Tip_Roll_Gain = My.Resources.Ja.Tip_Roll_Gain
        Tip_Ele_Limit = My.Resources.Ja.Tip_Ele_Limit
        Tip_Ele_Gain = My.Resources.Ja.Tip_Ele_Gain
        Tip_Yaw_LLimit = My.Resources.Ja.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = My.Resources.Ja.Tip_Yaw_RLimit
        Tip_Yaw_Dly = My.Resources.Ja.Tip_Yaw_Dly
        Tip_Yaw_Gain = My.Resources.Ja.Tip_Yaw_Gain
        Tip_Roll_Rev = My.Resources.Ja.Tip_Roll_Rev
        Tip_Ele_Rev = My.Resources.Ja.Tip_Ele_Rev

        ' A tip added to one of the four language methods must be added to the other three.
        ' Otherwise it keeps the text of the previous language after a switch, because no method
        ' clears what it does not set.
        Tip_CCPM_Normal = My.Resources.Ja.Tip_CCPM_Normal
        Tip_Version = My.Resources.Ja.Tip_Version
        Tip_Half_PWM = My.Resources.Ja.Tip_Half_PWM
        Tip_Digital = My.Resources.Ja.Tip_Digital
        Tip_Yaw_Rev = My.Resources.Ja.Tip_Yaw_Rev
        Tip_E250 = My.Resources.Ja.Tip_E250
    End Sub


End Class
