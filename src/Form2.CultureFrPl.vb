' Switches the form between French and Polish by copying strings from the My.Resources.Fr or
' My.Resources.Pl resource class into controls and into String fields of Form2. Each procedure
' runs as one fixed sequence: tab captions first, then the labels of each tab group, then button
' captions, and finally the strings kept in fields for status text, message boxes and tooltips.
' Control text changes at once, while the field assignments only replace stored strings, so any
' text already built from them keeps the old language until it is built again. Both procedures
' also set fonts and positions on some controls, because the translated texts differ in length.
Imports System
Imports System.IO.Ports
Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "Language changed Procedures"

    ''' <summary>
    ''' Applies the French texts. Every assignment runs unconditionally and in a fixed order, and
    ''' nothing is read back or checked. Running it twice leaves the same result as running it once,
    ''' apart from creating new Font objects on each call.
    ''' </summary>
    Private Sub Culture_Fr()

        ' Tab indexes and resource keys do not run in step. Tabs(0) takes Main_group_01, but
        ' Tabs(1) takes Main_group_06 and Tabs(6) takes Main_group_11, so a key is the index plus
        ' five from index 1 on. Main_Group needs at least seven tabs for these seven assignments.
        Me.Main_Group.Tabs(0).Text = My.Resources.Fr.Main_group_01
        Me.Main_Group.Tabs(1).Text = My.Resources.Fr.Main_group_06
        Me.Main_Group.Tabs(2).Text = My.Resources.Fr.Main_group_07
        Me.Main_Group.Tabs(3).Text = My.Resources.Fr.Main_group_08
        Me.Main_Group.Tabs(4).Text = My.Resources.Fr.Main_group_09
        Me.Main_Group.Tabs(5).Text = My.Resources.Fr.Main_group_10
        Me.Main_Group.Tabs(6).Text = My.Resources.Fr.Main_group_11

        Main_1_L1.Text = My.Resources.Fr.Main_1_L1
        Main_1_L2.Text = My.Resources.Fr.Main_1_L2
        'fix sizing
        Main_1_L2.Font = New Font("Arial", 12, FontStyle.Regular)

        ' Each numbered group, Main_7_ through Main_11_, maps one-to-one onto a resource key of
        ' the same name. A renamed control or key must therefore be changed here, in Culture_Pl
        ' and in the resource class together.
        Main_7_1.Text = My.Resources.Fr.Main_7_1
        Main_7_2.Text = My.Resources.Fr.Main_7_2
        Main_7_3.Text = My.Resources.Fr.Main_7_3
        Main_7_4.Text = My.Resources.Fr.Main_7_4
        Main_7_5.Text = My.Resources.Fr.Main_7_5

        Main_8_1.Text = My.Resources.Fr.Main_8_1
        Main_8_2.Text = My.Resources.Fr.Main_8_2
        Main_8_3.Text = My.Resources.Fr.Main_8_3
        Main_8_4.Text = My.Resources.Fr.Main_8_4
        Main_8_5.Text = My.Resources.Fr.Main_8_5

        Main_9_1.Text = My.Resources.Fr.Main_9_1
        Main_9_2.Text = My.Resources.Fr.Main_9_2
        Main_9_3.Text = My.Resources.Fr.Main_9_3
        Main_9_4.Text = My.Resources.Fr.Main_9_4
        Main_9_5.Text = My.Resources.Fr.Main_9_5

        Main_10_1.Text = My.Resources.Fr.Main_10_1
        Main_10_2.Text = My.Resources.Fr.Main_10_2
        ' Main_10_2_1 is the one extra sub-item in these groups, set between Main_10_2 and
        ' Main_10_3.
        Main_10_2_1.Text = My.Resources.Fr.Main_10_2_1
        Main_10_3.Text = My.Resources.Fr.Main_10_3
        Main_10_4.Text = My.Resources.Fr.Main_10_4
        Main_10_5.Text = My.Resources.Fr.Main_10_5
        Main_10_6.Text = My.Resources.Fr.Main_10_6

        Main_11_1.Text = My.Resources.Fr.Main_11_1
        Main_11_2.Text = My.Resources.Fr.Main_11_2
        Main_11_3.Text = My.Resources.Fr.Main_11_3
        Main_11_4.Text = My.Resources.Fr.Main_11_4

        ' Main_12_ controls are set in string-sort order (1, 10 to 16, then 2 to 9), not
        ' numerically. Only Main_12_11, Main_12_2 and Main_12_3 get a position and font here.
        Main_12_1.Text = My.Resources.Fr.Main_12_1
        Main_12_10.Text = My.Resources.Fr.Main_12_10
        Main_12_11.Text = My.Resources.Fr.Main_12_11
        ' Main_12_11 is placed at y 180, the same row as Main_12_3 at x 65 further down. Polish
        ' uses identical values for these three controls, so the two languages share this part of
        ' the layout.
        Me.Main_12_11.Location = New System.Drawing.Point(412, 180)
        Me.Main_12_11.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_12.Text = My.Resources.Fr.Main_12_12
        Main_12_13.Text = My.Resources.Fr.Main_12_13
        Main_12_14.Text = My.Resources.Fr.Main_12_14
        Main_12_15.Text = My.Resources.Fr.Main_12_15
        Main_12_16.Text = My.Resources.Fr.Main_12_16

        Main_12_2.Text = My.Resources.Fr.Main_12_2
        ' Main_12_2 and Main_12_3 share x 65 and sit 80 pixels apart (100 to 180). All three
        ' repositioned labels use the same 8-point bold Arial.
        Me.Main_12_2.Location = New System.Drawing.Point(65, 100)
        Me.Main_12_2.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_3.Text = My.Resources.Fr.Main_12_3
        Me.Main_12_3.Location = New System.Drawing.Point(65, 180)
        Me.Main_12_3.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_4.Text = My.Resources.Fr.Main_12_4

        Main_12_5.Text = My.Resources.Fr.Main_12_5
        Main_12_6.Text = My.Resources.Fr.Main_12_6
        Main_12_7.Text = My.Resources.Fr.Main_12_7
        Main_12_8.Text = My.Resources.Fr.Main_12_8
        Main_12_9.Text = My.Resources.Fr.Main_12_9

        ' These _str_0 and _str_1 pairs go into fields rather than controls, so no visible text
        ' changes until those fields are next read.
        Main_12_1_str_0 = My.Resources.Fr.Main_12_1_str_0
        Main_12_1_str_1 = My.Resources.Fr.Main_12_1_str_1
        Main_12_2_str_0 = My.Resources.Fr.Main_12_2_str_0
        Main_12_2_str_1 = My.Resources.Fr.Main_12_2_str_1
        Main_12_3_str_0 = My.Resources.Fr.Main_12_3_str_0
        Main_12_3_str_1 = My.Resources.Fr.Main_12_3_str_1
        Main_12_4_str_0 = My.Resources.Fr.Main_12_4_str_0
        Main_12_4_str_1 = My.Resources.Fr.Main_12_4_str_1

        ' The sizes differ per language only where the texts differ in length.
        connectBtn.Text = My.Resources.Fr.Btn_conn
        ' Consolas 8 bold for connectBtn is the same in both languages, so this line keeps the
        ' font consistent rather than adjusting for length.
        connectBtn.Font = New Font("Consolas", 8, FontStyle.Bold)
        Pro_value.Text = My.Resources.Fr.Btn_pro
        rec_setting.Text = My.Resources.Fr.Btn_rec
        Open_setting.Text = My.Resources.Fr.Btn_open
        Save.Text = My.Resources.Fr.Btn_save
        net_update.Text = My.Resources.Fr.Btn_update
        ' French uses 7-point Consolas for net_update where Polish uses 12-point. This is the
        ' largest per-language font difference in these procedures.
        net_update.Font = New Font("Consolas", 7, FontStyle.Bold)

        ' Four status strings are stored for Lab_Status, but its Text is not set here. Only its
        ' font is set, so the label keeps its current wording until it is next assigned from one
        ' of these fields.
        Lab_Status_R_str = My.Resources.Fr.Lab_Status_R
        Lab_Status_Y_str = My.Resources.Fr.Lab_Status_Y
        Lab_Status_Y1_str = My.Resources.Fr.Lab_Status_Y1
        Lab_Status_G_str = My.Resources.Fr.Lab_Status_G
        Lab_Status.Font = New Font("Consolas", 11, FontStyle.Bold)
        ' Each message box has a title field (_tile) filled from a resource ending in _t and a
        ' content field (_con). The two must be kept in matching pairs from 02 to 05.
        MSBox_02_tile = My.Resources.Fr.MSBox_02_t
        MSBox_02_con = My.Resources.Fr.MSBox_02_con

        MSBox_03_tile = My.Resources.Fr.MSBox_03_t
        MSBox_03_con = My.Resources.Fr.MSBox_03_con

        MSBox_04_tile = My.Resources.Fr.MSBox_04_t
        MSBox_04_con = My.Resources.Fr.MSBox_04_con

        MSBox_05_tile = My.Resources.Fr.MSBox_05_t
        MSBox_05_con = My.Resources.Fr.MSBox_05_con

        ' Tooltip strings are only stored in fields. Controls whose tooltips were already assigned
        ' keep the earlier language until they are assigned again.
        Tip_Roll_Cmd = My.Resources.Fr.Tip_Roll_Cmd
        Tip_Roll_P = My.Resources.Fr.Tip_Roll_P
        Tip_Roll_I = My.Resources.Fr.Tip_Roll_I
        Tip_Roll_D = My.Resources.Fr.Tip_Roll_D
        Tip_Roll_EXP_Level = My.Resources.Fr.Tip_Roll_EXP_Level
        Tip_Ele_Cmd = My.Resources.Fr.Tip_Ele_Cmd
        Tip_Ele_P = My.Resources.Fr.Tip_Ele_P
        Tip_Ele_I = My.Resources.Fr.Tip_Ele_I
        Tip_Ele_D = My.Resources.Fr.Tip_Ele_D
        Tip_slide32 = My.Resources.Fr.Tip_slide32

        Tip_Yaw_Cmd = My.Resources.Fr.Tip_Yaw_Cmd
        Tip_Yaw_P = My.Resources.Fr.Tip_Yaw_P
        Tip_Yaw_I = My.Resources.Fr.Tip_Yaw_I
        Tip_Yaw_D = My.Resources.Fr.Tip_Yaw_D
        Tip_Yaw_Comp = My.Resources.Fr.Tip_Yaw_Comp
        Tip_Rud_Acc_2 = My.Resources.Fr.Tip_Rud_Acc_2
        Tip_Hiller = My.Resources.Fr.Tip_Hiller

        Tip_Bell = My.Resources.Fr.Tip_Bell
        Tip_Pitch_Compensate = My.Resources.Fr.Tip_Pitch_Compensate
        Tip_Back = My.Resources.Fr.Tip_Back
        Tip_Roll_Ele_Comp = My.Resources.Fr.Tip_Roll_Ele_Comp
        Tip_Piro_Opt = My.Resources.Fr.Tip_Piro_Opt
        Tip_Bell_Delay = My.Resources.Fr.Tip_Bell_Delay

        Tip_PB_3 = My.Resources.Fr.Tip_PB_3
        Tip_PB_4 = My.Resources.Fr.Tip_PB_4

        Tip_connect = My.Resources.Fr.Tip_connect
        Tip_pro = My.Resources.Fr.Tip_pro
        Tip_Read = My.Resources.Fr.Tip_Read
        Tip_open = My.Resources.Fr.Tip_open
        Tip_save = My.Resources.Fr.Tip_save
        Tip_setting = My.Resources.Fr.Tip_setting
        ' In this tooltip block, Tip_net_update is the only field whose name differs from its
        ' resource key, Tip_update.
        Tip_net_update = My.Resources.Fr.Tip_update
        Tip_Pit_Rate = My.Resources.Fr.Tip_Pit_Rate
        Tip_Roll_Rate = My.Resources.Fr.Tip_Roll_Rate
        Tip_Ele_Rate = My.Resources.Fr.Tip_Ele_Rate
        Tip_Yaw_Rate = My.Resources.Fr.Tip_Yaw_Rate
        Tip_RPM_Gain = My.Resources.Fr.Tip_RPM_Gain
        Tip_Ail_Limit = My.Resources.Fr.Tip_Ail_Limit
        Tip_Roll_Gain = My.Resources.Fr.Tip_Roll_Gain
        Tip_Ele_Limit = My.Resources.Fr.Tip_Ele_Limit
        Tip_Ele_Gain = My.Resources.Fr.Tip_Ele_Gain
        Tip_Yaw_LLimit = My.Resources.Fr.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = My.Resources.Fr.Tip_Yaw_RLimit
        Tip_Yaw_Dly = My.Resources.Fr.Tip_Yaw_Dly
        Tip_Yaw_Gain = My.Resources.Fr.Tip_Yaw_Gain
        Tip_Roll_Rev = My.Resources.Fr.Tip_Roll_Rev
        Tip_Ele_Rev = My.Resources.Fr.Tip_Ele_Rev
        Tip_CCPM_Normal = My.Resources.Fr.Tip_CCPM_Normal
        Tip_Version = My.Resources.Fr.Tip_Version
        Tip_Half_PWM = My.Resources.Fr.Tip_Half_PWM
        Tip_Digital = My.Resources.Fr.Tip_Digital
        Tip_Yaw_Rev = My.Resources.Fr.Tip_Yaw_Rev
        ' Tip_E250 is the last French assignment. Culture_Pl ends with the same field, so the two
        ' lists can be compared entry by entry.
        Tip_E250 = My.Resources.Fr.Tip_E250

    End Sub

    ''' <summary>
    ''' Polish counterpart of Culture_Fr. It reads from My.Resources.Pl and sets each
    ''' field in the same order. It also moves and resizes more controls than the French version,
    ''' and Culture_Fr does not reset those controls.
    ''' </summary>
    Private Sub Culture_Pl()

        ' Same tab-to-key mapping as the French version: index 0 takes 01, and indexes 1 to 6 take
        ' 06 to 11.
        Me.Main_Group.Tabs(0).Text = My.Resources.Pl.Main_group_01
        Me.Main_Group.Tabs(1).Text = My.Resources.Pl.Main_group_06
        Me.Main_Group.Tabs(2).Text = My.Resources.Pl.Main_group_07
        Me.Main_Group.Tabs(3).Text = My.Resources.Pl.Main_group_08
        Me.Main_Group.Tabs(4).Text = My.Resources.Pl.Main_group_09
        Me.Main_Group.Tabs(5).Text = My.Resources.Pl.Main_group_10
        Me.Main_Group.Tabs(6).Text = My.Resources.Pl.Main_group_11

        Main_1_L1.Text = My.Resources.Pl.Main_1_L1
        Main_1_L2.Text = My.Resources.Pl.Main_1_L2
        'fix sizing
        Main_1_L2.Font = New Font("Arial", 12, FontStyle.Regular)

        Main_7_1.Text = My.Resources.Pl.Main_7_1
        Main_7_2.Text = My.Resources.Pl.Main_7_2
        Main_7_3.Text = My.Resources.Pl.Main_7_3
        Main_7_4.Text = My.Resources.Pl.Main_7_4
        Main_7_5.Text = My.Resources.Pl.Main_7_5

        Main_8_1.Text = My.Resources.Pl.Main_8_1
        Main_8_2.Text = My.Resources.Pl.Main_8_2
        Main_8_3.Text = My.Resources.Pl.Main_8_3
        Main_8_4.Text = My.Resources.Pl.Main_8_4
        Main_8_5.Text = My.Resources.Pl.Main_8_5

        Main_9_1.Text = My.Resources.Pl.Main_9_1
        Main_9_2.Text = My.Resources.Pl.Main_9_2
        Main_9_3.Text = My.Resources.Pl.Main_9_3
        Main_9_4.Text = My.Resources.Pl.Main_9_4
        Main_9_5.Text = My.Resources.Pl.Main_9_5

        Main_10_1.Text = My.Resources.Pl.Main_10_1
        Main_10_2.Text = My.Resources.Pl.Main_10_2
        Main_10_2_1.Text = My.Resources.Pl.Main_10_2_1
        Main_10_3.Text = My.Resources.Pl.Main_10_3
        Main_10_4.Text = My.Resources.Pl.Main_10_4
        Main_10_5.Text = My.Resources.Pl.Main_10_5
        Main_10_6.Text = My.Resources.Pl.Main_10_6

        Main_11_1.Text = My.Resources.Pl.Main_11_1
        Main_11_2.Text = My.Resources.Pl.Main_11_2
        Main_11_3.Text = My.Resources.Pl.Main_11_3
        Main_11_4.Text = My.Resources.Pl.Main_11_4
        ' Only Polish repositions Main_11_4, to (563, 55). The other Main_11_ labels keep their
        ' designer positions.
        Me.Main_11_4.Location = New System.Drawing.Point(563, 55)

        Main_12_1.Text = My.Resources.Pl.Main_12_1
        ' Main_12_1 is placed at (65, 32), on the same x 65 column as Main_12_2, Main_12_3,
        ' Main_12_5 and Main_12_6 below it.
        Me.Main_12_1.Location = New System.Drawing.Point(65, 32)
        Me.Main_12_1.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_10.Text = My.Resources.Pl.Main_12_10
        Main_12_11.Text = My.Resources.Pl.Main_12_11
        Me.Main_12_11.Location = New System.Drawing.Point(412, 180)
        Me.Main_12_11.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_12.Text = My.Resources.Pl.Main_12_12
        Main_12_13.Text = My.Resources.Pl.Main_12_13
        Main_12_14.Text = My.Resources.Pl.Main_12_14
        Main_12_15.Text = My.Resources.Pl.Main_12_15
        ' Main_12_15 and Main_12_16 sit 31 pixels apart (386 to 417) at x 415. Main_12_5 and
        ' Main_12_6 use the same 31-pixel step (323 to 354) at x 65.
        Me.Main_12_15.Location = New System.Drawing.Point(415, 386)
        Me.Main_12_15.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_16.Text = My.Resources.Pl.Main_12_16
        Me.Main_12_16.Location = New System.Drawing.Point(415, 417)
        Me.Main_12_16.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_2.Text = My.Resources.Pl.Main_12_2
        Me.Main_12_2.Location = New System.Drawing.Point(65, 100)
        Me.Main_12_2.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_3.Text = My.Resources.Pl.Main_12_3
        Me.Main_12_3.Location = New System.Drawing.Point(65, 180)
        Me.Main_12_3.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_4.Text = My.Resources.Pl.Main_12_4
        Main_12_5.Text = My.Resources.Pl.Main_12_5
        ' Unlike the French version, Polish repositions seven Main_12_ labels: 1, 2, 3, 5, 6, 11,
        ' 15 and 16 all get 8-point bold Arial. Labels 4 and 7 to 14 (other than 11) keep their
        ' designer layout.
        Me.Main_12_5.Location = New System.Drawing.Point(65, 323)
        Me.Main_12_5.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_6.Text = My.Resources.Pl.Main_12_6
        Me.Main_12_6.Location = New System.Drawing.Point(65, 354)
        Me.Main_12_6.Font = New Font("Arial", 8, FontStyle.Bold)
        Main_12_7.Text = My.Resources.Pl.Main_12_7
        Main_12_8.Text = My.Resources.Pl.Main_12_8
        Main_12_9.Text = My.Resources.Pl.Main_12_9

        ' Same eight field pairs as in French, in the same order, so the two procedures leave
        ' identical sets of fields filled.
        Main_12_1_str_0 = My.Resources.Pl.Main_12_1_str_0
        Main_12_1_str_1 = My.Resources.Pl.Main_12_1_str_1
        Main_12_2_str_0 = My.Resources.Pl.Main_12_2_str_0
        Main_12_2_str_1 = My.Resources.Pl.Main_12_2_str_1
        Main_12_3_str_0 = My.Resources.Pl.Main_12_3_str_0
        Main_12_3_str_1 = My.Resources.Pl.Main_12_3_str_1
        Main_12_4_str_0 = My.Resources.Pl.Main_12_4_str_0
        Main_12_4_str_1 = My.Resources.Pl.Main_12_4_str_1

        connectBtn.Text = My.Resources.Pl.Btn_conn
        connectBtn.Font = New Font("Consolas", 8, FontStyle.Bold)
        Pro_value.Text = My.Resources.Pl.Btn_pro
        rec_setting.Text = My.Resources.Pl.Btn_rec
        Open_setting.Text = My.Resources.Pl.Btn_open
        Save.Text = My.Resources.Pl.Btn_save
        net_update.Text = My.Resources.Pl.Btn_update
        ' Polish gives net_update 12-point Consolas where French uses 7-point. Both keep
        ' connectBtn at 8-point.
        net_update.Font = New Font("Consolas", 12, FontStyle.Bold)

        Lab_Status_R_str = My.Resources.Pl.Lab_Status_R
        Lab_Status_Y_str = My.Resources.Pl.Lab_Status_Y
        Lab_Status_Y1_str = My.Resources.Pl.Lab_Status_Y1
        Lab_Status_G_str = My.Resources.Pl.Lab_Status_G
        Lab_Status.Font = New Font("Consolas", 11, FontStyle.Bold)

        'if the text is too big, it cannot be changed this way, only in the form it self, but it cannot be changed during runtime
        Form_CH_Msg_01.MSBox.Font = New Font("Consolas", 14, FontStyle.Regular)
        ' These fonts go to MSBox and MSBox_Title on Form_CH_Msg_01, not to Form2. Both are
        ' 14-point Consolas and only the title is bold. The French procedure does not touch them.
        Form_CH_Msg_01.MSBox_Title.Font = New Font("Consolas", 14, FontStyle.Bold)
        MSBox_02_tile = My.Resources.Pl.MSBox_02_t
        MSBox_02_con = My.Resources.Pl.MSBox_02_con

        MSBox_03_tile = My.Resources.Pl.MSBox_03_t
        MSBox_03_con = My.Resources.Pl.MSBox_03_con

        MSBox_04_tile = My.Resources.Pl.MSBox_04_t
        MSBox_04_con = My.Resources.Pl.MSBox_04_con

        MSBox_05_tile = My.Resources.Pl.MSBox_05_t
        MSBox_05_con = My.Resources.Pl.MSBox_05_con

        Tip_Roll_Cmd = My.Resources.Pl.Tip_Roll_Cmd
        Tip_Roll_P = My.Resources.Pl.Tip_Roll_P
        Tip_Roll_I = My.Resources.Pl.Tip_Roll_I
        Tip_Roll_D = My.Resources.Pl.Tip_Roll_D
        Tip_Roll_EXP_Level = My.Resources.Pl.Tip_Roll_EXP_Level
        Tip_Ele_Cmd = My.Resources.Pl.Tip_Ele_Cmd
        Tip_Ele_P = My.Resources.Pl.Tip_Ele_P
        Tip_Ele_I = My.Resources.Pl.Tip_Ele_I
        Tip_Ele_D = My.Resources.Pl.Tip_Ele_D
        Tip_slide32 = My.Resources.Pl.Tip_slide32

        Tip_Yaw_Cmd = My.Resources.Pl.Tip_Yaw_Cmd
        Tip_Yaw_P = My.Resources.Pl.Tip_Yaw_P
        Tip_Yaw_I = My.Resources.Pl.Tip_Yaw_I
        Tip_Yaw_D = My.Resources.Pl.Tip_Yaw_D
        Tip_Yaw_Comp = My.Resources.Pl.Tip_Yaw_Comp
        Tip_Rud_Acc_2 = My.Resources.Pl.Tip_Rud_Acc_2
        Tip_Hiller = My.Resources.Pl.Tip_Hiller

        Tip_Bell = My.Resources.Pl.Tip_Bell
        Tip_Pitch_Compensate = My.Resources.Pl.Tip_Pitch_Compensate
        Tip_Back = My.Resources.Pl.Tip_Back
        Tip_Roll_Ele_Comp = My.Resources.Pl.Tip_Roll_Ele_Comp
        Tip_Piro_Opt = My.Resources.Pl.Tip_Piro_Opt
        Tip_Bell_Delay = My.Resources.Pl.Tip_Bell_Delay

        Tip_PB_3 = My.Resources.Pl.Tip_PB_3
        Tip_PB_4 = My.Resources.Pl.Tip_PB_4

        Tip_connect = My.Resources.Pl.Tip_connect
        Tip_pro = My.Resources.Pl.Tip_pro
        Tip_Read = My.Resources.Pl.Tip_Read
        Tip_open = My.Resources.Pl.Tip_open
        Tip_save = My.Resources.Pl.Tip_save
        Tip_setting = My.Resources.Pl.Tip_setting
        ' As in French, Tip_net_update reads the resource key Tip_update rather than a key of its
        ' own name.
        Tip_net_update = My.Resources.Pl.Tip_update
        Tip_Pit_Rate = My.Resources.Pl.Tip_Pit_Rate
        Tip_Roll_Rate = My.Resources.Pl.Tip_Roll_Rate
        Tip_Ele_Rate = My.Resources.Pl.Tip_Ele_Rate
        Tip_Yaw_Rate = My.Resources.Pl.Tip_Yaw_Rate
        Tip_RPM_Gain = My.Resources.Pl.Tip_RPM_Gain
        Tip_Ail_Limit = My.Resources.Pl.Tip_Ail_Limit
        Tip_Roll_Gain = My.Resources.Pl.Tip_Roll_Gain
        Tip_Ele_Limit = My.Resources.Pl.Tip_Ele_Limit
        Tip_Ele_Gain = My.Resources.Pl.Tip_Ele_Gain
        Tip_Yaw_LLimit = My.Resources.Pl.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = My.Resources.Pl.Tip_Yaw_RLimit
        Tip_Yaw_Dly = My.Resources.Pl.Tip_Yaw_Dly
        Tip_Yaw_Gain = My.Resources.Pl.Tip_Yaw_Gain
        Tip_Roll_Rev = My.Resources.Pl.Tip_Roll_Rev
        Tip_Ele_Rev = My.Resources.Pl.Tip_Ele_Rev
        Tip_CCPM_Normal = My.Resources.Pl.Tip_CCPM_Normal
        Tip_Version = My.Resources.Pl.Tip_Version
        Tip_Half_PWM = My.Resources.Pl.Tip_Half_PWM
        Tip_Digital = My.Resources.Pl.Tip_Digital
        Tip_Yaw_Rev = My.Resources.Pl.Tip_Yaw_Rev
        ' Last Polish assignment. It ends on the same field as Culture_Fr, so both procedures fill
        ' the same tooltip fields.
        Tip_E250 = My.Resources.Pl.Tip_E250


    End Sub

#End Region


End Class
