' Switches the visible language of Form2 between English and German by copying strings from two
' resource sets into the form. Culture_En reads My.Resources.En and Culture_Ge reads
' My.Resources.Ge, and each walks the same items: tab captions, label and button texts, then
' string fields holding status texts, message box titles and bodies, and tooltip texts. Control
' texts change on screen at once, while the fields only hold text until something reads them.
' Neither method checks which language is active, so each call overwrites whatever the other last
' set. Of the layout changes Culture_Ge makes, Culture_En restores only the net_update font.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Applies the English set. The tab captions read Main_group_01 and then Main_group_06 through
    ''' _11, so tab index 1 gets resource 06 and index 6 gets resource 11. Inserting a tab at index
    ''' 1 would mean shifting this mapping in both methods.
    ''' </summary>
    Private Sub Culture_En()
        ' Tabs are addressed by position, so the form needs at least seven tabs in this order.
        ' Reordering tabs in the designer swaps their captions without any error, and with fewer
        ' than seven the Item(6) lookup is out of range.
        Me.Main_Group.Tabs.Item(0).Text = My.Resources.En.Main_group_01
        Me.Main_Group.Tabs.Item(1).Text = My.Resources.En.Main_group_06
        Me.Main_Group.Tabs.Item(2).Text = My.Resources.En.Main_group_07
        Me.Main_Group.Tabs.Item(3).Text = My.Resources.En.Main_group_08
        Me.Main_Group.Tabs.Item(4).Text = My.Resources.En.Main_group_09
        Me.Main_Group.Tabs.Item(5).Text = My.Resources.En.Main_group_10
        Me.Main_Group.Tabs.Item(6).Text = My.Resources.En.Main_group_11
        ' Each label's Text comes from the resource of the same name. Translating a new control
        ' therefore needs a string of that name in both En and Ge, and a line in both methods.
        Me.Main_1_L1.Text = My.Resources.En.Main_1_L1
        Me.Main_1_L2.Text = My.Resources.En.Main_1_L2
        Me.Main_7_1.Text = My.Resources.En.Main_7_1
        Me.Main_7_2.Text = My.Resources.En.Main_7_2
        Me.Main_7_3.Text = My.Resources.En.Main_7_3
        Me.Main_7_4.Text = My.Resources.En.Main_7_4
        Me.Main_7_5.Text = My.Resources.En.Main_7_5
        Me.Main_8_1.Text = My.Resources.En.Main_8_1
        Me.Main_8_2.Text = My.Resources.En.Main_8_2
        Me.Main_8_3.Text = My.Resources.En.Main_8_3
        Me.Main_8_4.Text = My.Resources.En.Main_8_4
        Me.Main_8_5.Text = My.Resources.En.Main_8_5
        Me.Main_9_1.Text = My.Resources.En.Main_9_1
        Me.Main_9_2.Text = My.Resources.En.Main_9_2
        Me.Main_9_3.Text = My.Resources.En.Main_9_3
        Me.Main_9_4.Text = My.Resources.En.Main_9_4
        Me.Main_9_5.Text = My.Resources.En.Main_9_5
        Me.Main_10_1.Text = My.Resources.En.Main_10_1
        Me.Main_10_2.Text = My.Resources.En.Main_10_2
        ' Main_10_2_1 is the only three-part name in the group. It is set like the rest and needs
        ' its own resource entry in both sets.
        Me.Main_10_2_1.Text = My.Resources.En.Main_10_2_1
        Me.Main_10_3.Text = My.Resources.En.Main_10_3
        Me.Main_10_4.Text = My.Resources.En.Main_10_4
        Me.Main_10_5.Text = My.Resources.En.Main_10_5
        Me.Main_10_6.Text = My.Resources.En.Main_10_6
        Me.Main_11_1.Text = My.Resources.En.Main_11_1
        Me.Main_11_2.Text = My.Resources.En.Main_11_2
        Me.Main_11_3.Text = My.Resources.En.Main_11_3
        Me.Main_11_4.Text = My.Resources.En.Main_11_4
        ' The Main_12 entries run 1, then 10 to 16, then 2 to 9, which is text-sorted order. Each
        ' assignment is independent, so the order means nothing, and all sixteen (1 to 16) are
        ' covered.
        Me.Main_12_1.Text = My.Resources.En.Main_12_1
        Me.Main_12_10.Text = My.Resources.En.Main_12_10
        Me.Main_12_11.Text = My.Resources.En.Main_12_11
        Me.Main_12_12.Text = My.Resources.En.Main_12_12
        Me.Main_12_13.Text = My.Resources.En.Main_12_13
        Me.Main_12_14.Text = My.Resources.En.Main_12_14
        Me.Main_12_15.Text = My.Resources.En.Main_12_15
        Me.Main_12_16.Text = My.Resources.En.Main_12_16
        Me.Main_12_2.Text = My.Resources.En.Main_12_2
        Me.Main_12_3.Text = My.Resources.En.Main_12_3
        Me.Main_12_4.Text = My.Resources.En.Main_12_4
        Me.Main_12_5.Text = My.Resources.En.Main_12_5
        Me.Main_12_6.Text = My.Resources.En.Main_12_6
        Me.Main_12_7.Text = My.Resources.En.Main_12_7
        Me.Main_12_8.Text = My.Resources.En.Main_12_8
        Me.Main_12_9.Text = My.Resources.En.Main_12_9
        ' These eight are fields, not controls: each _str_0/_str_1 pair holds two texts for one of
        ' Main_12_1 to Main_12_4. Assigning them updates nothing on screen. The text appears only
        ' when something copies a field into a control.
        Me.Main_12_1_str_0 = My.Resources.En.Main_12_1_str_0
        Me.Main_12_1_str_1 = My.Resources.En.Main_12_1_str_1
        Me.Main_12_2_str_0 = My.Resources.En.Main_12_2_str_0
        Me.Main_12_2_str_1 = My.Resources.En.Main_12_2_str_1
        Me.Main_12_3_str_0 = My.Resources.En.Main_12_3_str_0
        Me.Main_12_3_str_1 = My.Resources.En.Main_12_3_str_1
        Me.Main_12_4_str_0 = My.Resources.En.Main_12_4_str_0
        Me.Main_12_4_str_1 = My.Resources.En.Main_12_4_str_1
        ' Button captions come from Btn_* resources whose names differ from the control names, for
        ' example connectBtn from Btn_conn and Pro_value from Btn_pro. This differs from the
        ' labels above, which share names with their resources.
        Me.connectBtn.Text = My.Resources.En.Btn_conn
        Me.Pro_value.Text = My.Resources.En.Btn_pro
        Me.rec_setting.Text = My.Resources.En.Btn_rec
        Me.Open_setting.Text = My.Resources.En.Btn_open
        Me.Save.Text = My.Resources.En.Btn_save
        Me.net_update.Text = My.Resources.En.Btn_update
        ' The 12 pt size here and the 6 pt size in Culture_Ge must both fit the same button.
        Me.net_update.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        ' The four status texts are only stored. Lab_Status.Text is not touched here, so a status
        ' already showing stays in the old language until its Text is set again.
        Me.Lab_Status_R_str = My.Resources.En.Lab_Status_R
        Me.Lab_Status_Y_str = My.Resources.En.Lab_Status_Y
        Me.Lab_Status_Y1_str = My.Resources.En.Lab_Status_Y1
        Me.Lab_Status_G_str = My.Resources.En.Lab_Status_G
        ' Same 11 pt bold Consolas as in Culture_Ge, so the status label's font does not change
        ' with the language. Each call still creates a new Font object.
        Me.Lab_Status.Font = New System.Drawing.Font("Consolas", 11.0!, System.Drawing.FontStyle.Bold)
        ' Message box titles and bodies come in pairs numbered 02 to 05, with no 01 pair in either
        ' method. The title fields end in _tile while their resources end in _t, so the names do
        ' not match one to one.
        Me.MSBox_02_tile = My.Resources.En.MSBox_02_t
        Me.MSBox_02_con = My.Resources.En.MSBox_02_con
        Me.MSBox_03_tile = My.Resources.En.MSBox_03_t
        Me.MSBox_03_con = My.Resources.En.MSBox_03_con
        Me.MSBox_04_tile = My.Resources.En.MSBox_04_t
        Me.MSBox_04_con = My.Resources.En.MSBox_04_con
        Me.MSBox_05_tile = My.Resources.En.MSBox_05_t
        Me.MSBox_05_con = My.Resources.En.MSBox_05_con
        ' Tooltip texts are likewise only stored. A tooltip already built from one of these fields
        ' keeps its old text until it is set again.
        Me.Tip_Roll_Cmd = My.Resources.En.Tip_Roll_Cmd
        Me.Tip_Roll_P = My.Resources.En.Tip_Roll_P
        Me.Tip_Roll_I = My.Resources.En.Tip_Roll_I
        Me.Tip_Roll_D = My.Resources.En.Tip_Roll_D
        Me.Tip_Roll_EXP_Level = My.Resources.En.Tip_Roll_EXP_Level
        Me.Tip_Ele_Cmd = My.Resources.En.Tip_Ele_Cmd
        Me.Tip_Ele_P = My.Resources.En.Tip_Ele_P
        Me.Tip_Ele_I = My.Resources.En.Tip_Ele_I
        Me.Tip_Ele_D = My.Resources.En.Tip_Ele_D
        Me.Tip_slide32 = My.Resources.En.Tip_slide32
        Me.Tip_Yaw_Cmd = My.Resources.En.Tip_Yaw_Cmd
        Me.Tip_Yaw_P = My.Resources.En.Tip_Yaw_P
        Me.Tip_Yaw_I = My.Resources.En.Tip_Yaw_I
        Me.Tip_Yaw_D = My.Resources.En.Tip_Yaw_D
        Me.Tip_Yaw_Comp = My.Resources.En.Tip_Yaw_Comp
        Me.Tip_Rud_Acc_2 = My.Resources.En.Tip_Rud_Acc_2
        Me.Tip_Hiller = My.Resources.En.Tip_Hiller
        Me.Tip_Bell = My.Resources.En.Tip_Bell
        Me.Tip_Pitch_Compensate = My.Resources.En.Tip_Pitch_Compensate

        Me.Tip_Back = My.Resources.En.Tip_Back
        Me.Tip_Roll_Ele_Comp = My.Resources.En.Tip_Roll_Ele_Comp
        Me.Tip_Piro_Opt = My.Resources.En.Tip_Piro_Opt
        Me.Tip_Bell_Delay = My.Resources.En.Tip_Bell_Delay
        Me.Tip_PB_3 = My.Resources.En.Tip_PB_3
        Me.Tip_PB_4 = My.Resources.En.Tip_PB_4
        ' Tooltips for the six buttons above. Tip_net_update reads the resource Tip_update, which
        ' makes it the one tooltip whose field and resource names differ.
        Me.Tip_connect = My.Resources.En.Tip_connect
        Me.Tip_pro = My.Resources.En.Tip_pro
        Me.Tip_Read = My.Resources.En.Tip_Read
        Me.Tip_open = My.Resources.En.Tip_open
        Me.Tip_save = My.Resources.En.Tip_save
        Me.Tip_setting = My.Resources.En.Tip_setting
        Me.Tip_net_update = My.Resources.En.Tip_update

        ' Rate, gain, limit and reverse tooltips. The blank lines in this method only separate
        ' groups and have no effect.
        Me.Tip_Pit_Rate = My.Resources.En.Tip_Pit_Rate
        Me.Tip_Roll_Rate = My.Resources.En.Tip_Roll_Rate
        Me.Tip_Ele_Rate = My.Resources.En.Tip_Ele_Rate
        Me.Tip_Yaw_Rate = My.Resources.En.Tip_Yaw_Rate
        Me.Tip_RPM_Gain = My.Resources.En.Tip_RPM_Gain
        Me.Tip_Ail_Limit = My.Resources.En.Tip_Ail_Limit
        Me.Tip_Roll_Gain = My.Resources.En.Tip_Roll_Gain
        Me.Tip_Ele_Limit = My.Resources.En.Tip_Ele_Limit
        Me.Tip_Ele_Gain = My.Resources.En.Tip_Ele_Gain
        Me.Tip_Yaw_LLimit = My.Resources.En.Tip_Yaw_LLimit
        Me.Tip_Yaw_RLimit = My.Resources.En.Tip_Yaw_RLimit
        Me.Tip_Yaw_Dly = My.Resources.En.Tip_Yaw_Dly
        Me.Tip_Yaw_Gain = My.Resources.En.Tip_Yaw_Gain
        Me.Tip_Roll_Rev = My.Resources.En.Tip_Roll_Rev
        Me.Tip_Ele_Rev = My.Resources.En.Tip_Ele_Rev
        Me.Tip_CCPM_Normal = My.Resources.En.Tip_CCPM_Normal
        Me.Tip_Version = My.Resources.En.Tip_Version
        Me.Tip_Half_PWM = My.Resources.En.Tip_Half_PWM

        Me.Tip_Digital = My.Resources.En.Tip_Digital

        Me.Tip_Yaw_Rev = My.Resources.En.Tip_Yaw_Rev
        ' Last English assignment. Both methods set the same control texts and string fields in
        ' matching order, so comparing them line by line is the quickest check when adding an
        ' entry.
        Me.Tip_E250 = My.Resources.En.Tip_E250
    End Sub

    ''' <summary>
    ''' German counterpart of Culture_En, reading My.Resources.Ge. The assignments do
    ''' not depend on each other, so their order has no effect. Every item set here must also be set
    ''' in Culture_En, or switching languages leaves that item in the previous one.
    ''' </summary>
    Private Sub Culture_Ge()
        ' Tab captions use the same resource names as the English path, so the index-to-resource
        ' mapping must stay identical in both methods.
        Me.Main_Group.Tabs.Item(0).Text = My.Resources.Ge.Main_group_01
        Me.Main_Group.Tabs.Item(1).Text = My.Resources.Ge.Main_group_06
        Me.Main_Group.Tabs.Item(2).Text = My.Resources.Ge.Main_group_07
        Me.Main_Group.Tabs.Item(3).Text = My.Resources.Ge.Main_group_08
        Me.Main_Group.Tabs.Item(4).Text = My.Resources.Ge.Main_group_09
        Me.Main_Group.Tabs.Item(5).Text = My.Resources.Ge.Main_group_10
        Me.Main_Group.Tabs.Item(6).Text = My.Resources.Ge.Main_group_11
        Me.Main_1_L1.Text = My.Resources.Ge.Main_1_L1
        Me.Main_1_L2.Text = My.Resources.Ge.Main_1_L2
        Me.Main_7_1.Text = My.Resources.Ge.Main_7_1
        Me.Main_7_2.Text = My.Resources.Ge.Main_7_2
        Me.Main_7_3.Text = My.Resources.Ge.Main_7_3
        Me.Main_7_4.Text = My.Resources.Ge.Main_7_4
        Me.Main_7_5.Text = My.Resources.Ge.Main_7_5
        Me.Main_8_1.Text = My.Resources.Ge.Main_8_1
        Me.Main_8_2.Text = My.Resources.Ge.Main_8_2
        Me.Main_8_3.Text = My.Resources.Ge.Main_8_3
        Me.Main_8_4.Text = My.Resources.Ge.Main_8_4
        Me.Main_8_5.Text = My.Resources.Ge.Main_8_5
        Me.Main_9_1.Text = My.Resources.Ge.Main_9_1
        Me.Main_9_2.Text = My.Resources.Ge.Main_9_2
        Me.Main_9_3.Text = My.Resources.Ge.Main_9_3
        Me.Main_9_4.Text = My.Resources.Ge.Main_9_4
        Me.Main_9_5.Text = My.Resources.Ge.Main_9_5
        Me.Main_10_1.Text = My.Resources.Ge.Main_10_1
        Me.Main_10_2.Text = My.Resources.Ge.Main_10_2
        Me.Main_10_2_1.Text = My.Resources.Ge.Main_10_2_1
        Me.Main_10_3.Text = My.Resources.Ge.Main_10_3
        Me.Main_10_4.Text = My.Resources.Ge.Main_10_4
        Me.Main_10_5.Text = My.Resources.Ge.Main_10_5
        Me.Main_10_6.Text = My.Resources.Ge.Main_10_6
        Me.Main_11_1.Text = My.Resources.Ge.Main_11_1
        ' Only the German path moves this label, to (350, 32) in its parent's client coordinates.
        ' Culture_En never sets Location, so after switching back the label stays here instead of
        ' returning to its designer position.
        Me.Main_11_1.Location = New System.Drawing.Point(350, 32)
        Me.Main_11_2.Text = My.Resources.Ge.Main_11_2
        Me.Main_11_3.Text = My.Resources.Ge.Main_11_3
        Me.Main_11_4.Text = My.Resources.Ge.Main_11_4
        Me.Main_12_1.Text = My.Resources.Ge.Main_12_1
        Me.Main_12_10.Text = My.Resources.Ge.Main_12_10
        Me.Main_12_11.Text = My.Resources.Ge.Main_12_11
        Me.Main_12_12.Text = My.Resources.Ge.Main_12_12
        Me.Main_12_13.Text = My.Resources.Ge.Main_12_13
        Me.Main_12_14.Text = My.Resources.Ge.Main_12_14
        Me.Main_12_15.Text = My.Resources.Ge.Main_12_15
        Me.Main_12_16.Text = My.Resources.Ge.Main_12_16
        Me.Main_12_2.Text = My.Resources.Ge.Main_12_2
        Me.Main_12_3.Text = My.Resources.Ge.Main_12_3
        Me.Main_12_4.Text = My.Resources.Ge.Main_12_4
        Me.Main_12_5.Text = My.Resources.Ge.Main_12_5
        Me.Main_12_6.Text = My.Resources.Ge.Main_12_6
        Me.Main_12_7.Text = My.Resources.Ge.Main_12_7
        Me.Main_12_8.Text = My.Resources.Ge.Main_12_8
        Me.Main_12_9.Text = My.Resources.Ge.Main_12_9
        ' Same stored variants as the English path, read from Ge, so code picking a
        ' variant gets German text after this runs.
        Me.Main_12_1_str_0 = My.Resources.Ge.Main_12_1_str_0
        Me.Main_12_1_str_1 = My.Resources.Ge.Main_12_1_str_1
        Me.Main_12_2_str_0 = My.Resources.Ge.Main_12_2_str_0
        Me.Main_12_2_str_1 = My.Resources.Ge.Main_12_2_str_1
        Me.Main_12_3_str_0 = My.Resources.Ge.Main_12_3_str_0
        Me.Main_12_3_str_1 = My.Resources.Ge.Main_12_3_str_1
        Me.Main_12_4_str_0 = My.Resources.Ge.Main_12_4_str_0
        Me.Main_12_4_str_1 = My.Resources.Ge.Main_12_4_str_1
        Me.connectBtn.Text = My.Resources.Ge.Btn_conn
        ' The 8 pt bold font for the connect button is set only on the German path. Culture_En
        ' sets no font on connectBtn, so the button keeps 8 pt after switching back.
        Me.connectBtn.Font = New System.Drawing.Font("Consolas", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Pro_value.Text = My.Resources.Ge.Btn_pro
        Me.rec_setting.Text = My.Resources.Ge.Btn_rec
        Me.Open_setting.Text = My.Resources.Ge.Btn_open
        Me.Save.Text = My.Resources.Ge.Btn_save
        Me.net_update.Text = My.Resources.Ge.Btn_update
        Me.net_update.Font = New System.Drawing.Font("Consolas", 6.0!, System.Drawing.FontStyle.Bold)
        ' As in the English path, these replace only the stored status strings, not the label's
        ' current text.
        Me.Lab_Status_R_str = My.Resources.Ge.Lab_Status_R
        Me.Lab_Status_Y_str = My.Resources.Ge.Lab_Status_Y
        Me.Lab_Status_Y1_str = My.Resources.Ge.Lab_Status_Y1
        Me.Lab_Status_G_str = My.Resources.Ge.Lab_Status_G
        ' Reapplied with the same size and style as in Culture_En, so the status label looks the
        ' same in both languages.
        Me.Lab_Status.Font = New System.Drawing.Font("Consolas", 11.0!, System.Drawing.FontStyle.Bold)
        ' Only the resource class differs from the English lines; field names, order and count of
        ' the four pairs match.
        Me.MSBox_02_tile = My.Resources.Ge.MSBox_02_t
        Me.MSBox_02_con = My.Resources.Ge.MSBox_02_con
        Me.MSBox_03_tile = My.Resources.Ge.MSBox_03_t
        Me.MSBox_03_con = My.Resources.Ge.MSBox_03_con
        Me.MSBox_04_tile = My.Resources.Ge.MSBox_04_t
        Me.MSBox_04_con = My.Resources.Ge.MSBox_04_con
        Me.MSBox_05_tile = My.Resources.Ge.MSBox_05_t
        Me.MSBox_05_con = My.Resources.Ge.MSBox_05_con
        ' Roll, elevator and yaw tuning tooltips, read from Ge under the same names Culture_En
        ' uses with En.
        Me.Tip_Roll_Cmd = My.Resources.Ge.Tip_Roll_Cmd
        Me.Tip_Roll_P = My.Resources.Ge.Tip_Roll_P
        Me.Tip_Roll_I = My.Resources.Ge.Tip_Roll_I
        Me.Tip_Roll_D = My.Resources.Ge.Tip_Roll_D
        Me.Tip_Roll_EXP_Level = My.Resources.Ge.Tip_Roll_EXP_Level
        Me.Tip_Ele_Cmd = My.Resources.Ge.Tip_Ele_Cmd
        Me.Tip_Ele_P = My.Resources.Ge.Tip_Ele_P
        Me.Tip_Ele_I = My.Resources.Ge.Tip_Ele_I
        Me.Tip_Ele_D = My.Resources.Ge.Tip_Ele_D
        Me.Tip_slide32 = My.Resources.Ge.Tip_slide32
        Me.Tip_Yaw_Cmd = My.Resources.Ge.Tip_Yaw_Cmd
        Me.Tip_Yaw_P = My.Resources.Ge.Tip_Yaw_P
        Me.Tip_Yaw_I = My.Resources.Ge.Tip_Yaw_I
        Me.Tip_Yaw_D = My.Resources.Ge.Tip_Yaw_D
        Me.Tip_Yaw_Comp = My.Resources.Ge.Tip_Yaw_Comp
        Me.Tip_Rud_Acc_2 = My.Resources.Ge.Tip_Rud_Acc_2
        Me.Tip_Hiller = My.Resources.Ge.Tip_Hiller
        Me.Tip_Bell = My.Resources.Ge.Tip_Bell
        Me.Tip_Pitch_Compensate = My.Resources.Ge.Tip_Pitch_Compensate
        Me.Tip_Back = My.Resources.Ge.Tip_Back
        Me.Tip_Roll_Ele_Comp = My.Resources.Ge.Tip_Roll_Ele_Comp
        Me.Tip_Piro_Opt = My.Resources.Ge.Tip_Piro_Opt
        Me.Tip_Bell_Delay = My.Resources.Ge.Tip_Bell_Delay
        Me.Tip_PB_3 = My.Resources.Ge.Tip_PB_3
        Me.Tip_PB_4 = My.Resources.Ge.Tip_PB_4
        ' Button tooltips, including Tip_net_update read from Tip_update, as in Culture_En.
        Me.Tip_connect = My.Resources.Ge.Tip_connect
        Me.Tip_pro = My.Resources.Ge.Tip_pro
        Me.Tip_Read = My.Resources.Ge.Tip_Read
        Me.Tip_open = My.Resources.Ge.Tip_open
        Me.Tip_save = My.Resources.Ge.Tip_save
        Me.Tip_setting = My.Resources.Ge.Tip_setting
        Me.Tip_net_update = My.Resources.Ge.Tip_update

        ' Same rate, gain, limit and reverse group as the English path, now German.
        Me.Tip_Pit_Rate = My.Resources.Ge.Tip_Pit_Rate
        Me.Tip_Roll_Rate = My.Resources.Ge.Tip_Roll_Rate
        Me.Tip_Ele_Rate = My.Resources.Ge.Tip_Ele_Rate
        Me.Tip_Yaw_Rate = My.Resources.Ge.Tip_Yaw_Rate
        Me.Tip_RPM_Gain = My.Resources.Ge.Tip_RPM_Gain
        Me.Tip_Ail_Limit = My.Resources.Ge.Tip_Ail_Limit
        Me.Tip_Roll_Gain = My.Resources.Ge.Tip_Roll_Gain
        Me.Tip_Ele_Limit = My.Resources.Ge.Tip_Ele_Limit
        Me.Tip_Ele_Gain = My.Resources.Ge.Tip_Ele_Gain
        Me.Tip_Yaw_LLimit = My.Resources.Ge.Tip_Yaw_LLimit
        Me.Tip_Yaw_RLimit = My.Resources.Ge.Tip_Yaw_RLimit
        Me.Tip_Yaw_Dly = My.Resources.Ge.Tip_Yaw_Dly
        Me.Tip_Yaw_Gain = My.Resources.Ge.Tip_Yaw_Gain
        Me.Tip_Roll_Rev = My.Resources.Ge.Tip_Roll_Rev
        Me.Tip_Ele_Rev = My.Resources.Ge.Tip_Ele_Rev
        Me.Tip_CCPM_Normal = My.Resources.Ge.Tip_CCPM_Normal
        Me.Tip_Version = My.Resources.Ge.Tip_Version
        Me.Tip_Half_PWM = My.Resources.Ge.Tip_Half_PWM
        Me.Tip_Digital = My.Resources.Ge.Tip_Digital
        Me.Tip_Yaw_Rev = My.Resources.Ge.Tip_Yaw_Rev
        ' Ends the German set. Unlike Culture_En, no blank lines separate the last tooltip groups,
        ' which changes nothing.
        Me.Tip_E250 = My.Resources.Ge.Tip_E250
    End Sub


End Class
