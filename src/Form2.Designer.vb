Partial Class Form2
    Inherits System.Windows.Forms.Form

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Main_Group = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl16 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl17 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl18 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl19 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl20 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl21 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Main_1_L1 = New System.Windows.Forms.Label
        Me.Main_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_7_1 = New System.Windows.Forms.Label
        Me.Roll_Cmd = New System.Windows.Forms.TextBox
        Me.slide_Roll_Cmd = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm01 = New System.Windows.Forms.Label
        Me.Main_7_2 = New System.Windows.Forms.Label
        Me.Roll_P = New System.Windows.Forms.TextBox
        Me.slide_Roll_P = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm02 = New System.Windows.Forms.Label
        Me.Main_7_3 = New System.Windows.Forms.Label
        Me.Roll_I = New System.Windows.Forms.TextBox
        Me.slide_Roll_I = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm03 = New System.Windows.Forms.Label
        Me.Main_7_4 = New System.Windows.Forms.Label
        Me.Roll_D = New System.Windows.Forms.TextBox
        Me.slide_Roll_D = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm04 = New System.Windows.Forms.Label
        Me.Main_7_5 = New System.Windows.Forms.Label
        Me.Roll_EXP_Level = New System.Windows.Forms.TextBox
        Me.slide_Roll_EXP_Level = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm05 = New System.Windows.Forms.Label
        Me.Main_8_1 = New System.Windows.Forms.Label
        Me.Ele_Cmd = New System.Windows.Forms.TextBox
        Me.slide_Ele_Cmd = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm06 = New System.Windows.Forms.Label
        Me.Main_8_2 = New System.Windows.Forms.Label
        Me.Ele_P = New System.Windows.Forms.TextBox
        Me.slide_Ele_P = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm07 = New System.Windows.Forms.Label
        Me.Main_8_3 = New System.Windows.Forms.Label
        Me.Ele_I = New System.Windows.Forms.TextBox
        Me.slide_Ele_I = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm08 = New System.Windows.Forms.Label
        Me.Main_8_4 = New System.Windows.Forms.Label
        Me.Ele_D = New System.Windows.Forms.TextBox
        Me.slide_Ele_D = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm09 = New System.Windows.Forms.Label
        Me.Main_8_5 = New System.Windows.Forms.Label
        Me.Ele_EXP_Level = New System.Windows.Forms.TextBox
        Me.slide32 = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm10 = New System.Windows.Forms.Label
        Me.Main_9_1 = New System.Windows.Forms.Label
        Me.Yaw_Cmd = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Cmd = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm11 = New System.Windows.Forms.Label
        Me.Main_9_2 = New System.Windows.Forms.Label
        Me.Yaw_P = New System.Windows.Forms.TextBox
        Me.slide_Yaw_P = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm12 = New System.Windows.Forms.Label
        Me.Main_9_3 = New System.Windows.Forms.Label
        Me.Yaw_I = New System.Windows.Forms.TextBox
        Me.slide_Yaw_I = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm13 = New System.Windows.Forms.Label
        Me.Main_9_4 = New System.Windows.Forms.Label
        Me.Yaw_D = New System.Windows.Forms.TextBox
        Me.slide_Yaw_D = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm14 = New System.Windows.Forms.Label
        Me.Main_9_5 = New System.Windows.Forms.Label
        Me.Yaw_Comp = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Comp = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm15 = New System.Windows.Forms.Label
        Me.Main_10_1 = New System.Windows.Forms.Label
        Me.Hiller = New System.Windows.Forms.TextBox
        Me.slide_Hiller = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm16 = New System.Windows.Forms.Label
        Me.Main_10_2 = New System.Windows.Forms.Label
        Me.Bell = New System.Windows.Forms.TextBox
        Me.slide_Bell = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm17 = New System.Windows.Forms.Label
        Me.Main_10_2_1 = New System.Windows.Forms.Label
        Me.P1_t24 = New System.Windows.Forms.TextBox
        Me.slide27 = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm18 = New System.Windows.Forms.Label
        Me.Main_10_3 = New System.Windows.Forms.Label
        Me.Back = New System.Windows.Forms.TextBox
        Me.slide_Back = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm19 = New System.Windows.Forms.Label
        Me.Main_10_4 = New System.Windows.Forms.Label
        Me.Roll_Ele_Comp = New System.Windows.Forms.TextBox
        Me.slide_Roll_Ele_Comp = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm20 = New System.Windows.Forms.Label
        Me.Main_10_5 = New System.Windows.Forms.Label
        Me.Piro_Opt = New System.Windows.Forms.TextBox
        Me.slide_Piro_Opt = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm21 = New System.Windows.Forms.Label
        Me.Main_10_6 = New System.Windows.Forms.Label
        Me.Bell_Delay = New System.Windows.Forms.TextBox
        Me.slide_Bell_Delay = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm22 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.P1_t03 = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.P1_t13 = New System.Windows.Forms.TextBox
        Me.Main_11_1 = New System.Windows.Forms.Label
        Me.move2 = New System.Windows.Forms.TextBox
        Me.slide_Roll_Rate = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Main_11_2 = New System.Windows.Forms.Label
        Me.move3 = New System.Windows.Forms.TextBox
        Me.slide_Ele_Rate = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Main_11_3 = New System.Windows.Forms.Label
        Me.move1 = New System.Windows.Forms.TextBox
        Me.slide_Pit_Rate = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Main_11_4 = New System.Windows.Forms.Label
        Me.move4 = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Rate = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Main_12_1 = New System.Windows.Forms.Label
        Me.Ail_Limit = New System.Windows.Forms.TextBox
        Me.slide_Ail_Limit = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_2 = New System.Windows.Forms.Label
        Me.Ele_Limit = New System.Windows.Forms.TextBox
        Me.slide_Ele_Limit = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_3 = New System.Windows.Forms.Label
        Me.Yaw_LLimit = New System.Windows.Forms.TextBox
        Me.slide_Yaw_LLimit = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_4 = New System.Windows.Forms.Label
        Me.Yaw_Dly = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Dly = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_9 = New System.Windows.Forms.Label
        Me.Roll_Gain = New System.Windows.Forms.TextBox
        Me.slide_Roll_Gain = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_10 = New System.Windows.Forms.Label
        Me.Ele_Gain = New System.Windows.Forms.TextBox
        Me.slide_Ele_Gain = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_11 = New System.Windows.Forms.Label
        Me.Yaw_Rlimit = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Rlimit = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_12 = New System.Windows.Forms.Label
        Me.Yaw_Gain = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Gain = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_5 = New System.Windows.Forms.Label
        Me.Roll_Rev = New System.Windows.Forms.TextBox
        Me.Main_12_6 = New System.Windows.Forms.Label
        Me.Ele_Rev = New System.Windows.Forms.TextBox
        Me.Main_12_15 = New System.Windows.Forms.Label
        Me.Yaw_Rev = New System.Windows.Forms.TextBox
        Me.Main_12_16 = New System.Windows.Forms.Label
        Me.E250 = New System.Windows.Forms.TextBox
        Me.Main_12_14 = New System.Windows.Forms.Label
        Me.Digital = New System.Windows.Forms.TextBox
        Me.Main_12_13 = New System.Windows.Forms.Label
        Me.Half_PWM = New System.Windows.Forms.TextBox
        Me.Main_12_7 = New System.Windows.Forms.Label
        Me.CCPM_Normal = New System.Windows.Forms.TextBox
        Me.Main_12_8 = New System.Windows.Forms.Label
        Me.Version = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.connectBtn = New System.Windows.Forms.Button
        Me.rec_setting = New System.Windows.Forms.Button
        Me.Pro_value = New System.Windows.Forms.Button
        Me.Open_setting = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.net_update = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Lab_Status = New System.Windows.Forms.Label
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.P1_t04 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Check_Sum = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.P2_start = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.P2_20 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.P1_read_re = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.P1_send_re = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.stop_conti = New System.Windows.Forms.Button
        Me.recall = New System.Windows.Forms.Button
        Me.ComPortComboBox = New System.Windows.Forms.ComboBox
        Me.Pic_led01 = New System.Windows.Forms.PictureBox
        Me.Pic_led02 = New System.Windows.Forms.PictureBox
        Me.Pic_led03 = New System.Windows.Forms.PictureBox
        Me.Pic_led04 = New System.Windows.Forms.PictureBox
        Me.Pic_led05 = New System.Windows.Forms.PictureBox
        Me.Pic_led06 = New System.Windows.Forms.PictureBox
        Me.Pic_led07 = New System.Windows.Forms.PictureBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        CType(Me.slide_Roll_Cmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Roll_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Roll_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Roll_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Roll_EXP_Level, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Ele_Cmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Ele_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Ele_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Ele_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_Cmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_Comp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Hiller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Bell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Back, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Roll_Ele_Comp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Piro_Opt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Bell_Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Roll_Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Ele_Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Pit_Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Ail_Limit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Ele_Limit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_LLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_Dly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Roll_Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Ele_Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_Rlimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slide_Yaw_Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_led01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_led02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_led03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_led04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_led05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_led06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_led07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Main_Group.SuspendLayout()
        Me.UltraTabPageControl12.SuspendLayout()
        Me.UltraTabPageControl16.SuspendLayout()
        Me.UltraTabPageControl17.SuspendLayout()
        Me.UltraTabPageControl18.SuspendLayout()
        Me.UltraTabPageControl19.SuspendLayout()
        Me.UltraTabPageControl20.SuspendLayout()
        Me.UltraTabPageControl21.SuspendLayout()
        Me.SuspendLayout()
        '
        'Main_Group
        '
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl12)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl16)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl17)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl18)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl19)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl20)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl21)
        Me.Main_Group.Location = New System.Drawing.Point(8, 8)
        Me.Main_Group.Size = New System.Drawing.Size(660, 520)
        Me.Main_Group.Name = "Main_Group"
        Me.Main_Group.TabIndex = 0
        '
        'UltraTabPageControl12
        '
        Me.UltraTabPageControl12.Controls.Add(Me.Main_1_L1)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_1_L2)
        Me.UltraTabPageControl12.Text = "Main_group_01"
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.TabIndex = 1
        '
        'UltraTabPageControl16
        '
        Me.UltraTabPageControl16.Controls.Add(Me.Main_7_1)
        Me.UltraTabPageControl16.Controls.Add(Me.Roll_Cmd)
        Me.UltraTabPageControl16.Controls.Add(Me.slide_Roll_Cmd)
        Me.UltraTabPageControl16.Controls.Add(Me.alarm01)
        Me.UltraTabPageControl16.Controls.Add(Me.Main_7_2)
        Me.UltraTabPageControl16.Controls.Add(Me.Roll_P)
        Me.UltraTabPageControl16.Controls.Add(Me.slide_Roll_P)
        Me.UltraTabPageControl16.Controls.Add(Me.alarm02)
        Me.UltraTabPageControl16.Controls.Add(Me.Main_7_3)
        Me.UltraTabPageControl16.Controls.Add(Me.Roll_I)
        Me.UltraTabPageControl16.Controls.Add(Me.slide_Roll_I)
        Me.UltraTabPageControl16.Controls.Add(Me.alarm03)
        Me.UltraTabPageControl16.Controls.Add(Me.Main_7_4)
        Me.UltraTabPageControl16.Controls.Add(Me.Roll_D)
        Me.UltraTabPageControl16.Controls.Add(Me.slide_Roll_D)
        Me.UltraTabPageControl16.Controls.Add(Me.alarm04)
        Me.UltraTabPageControl16.Controls.Add(Me.Main_7_5)
        Me.UltraTabPageControl16.Controls.Add(Me.Roll_EXP_Level)
        Me.UltraTabPageControl16.Controls.Add(Me.slide_Roll_EXP_Level)
        Me.UltraTabPageControl16.Controls.Add(Me.alarm05)
        Me.UltraTabPageControl16.Text = "Main_group_06"
        Me.UltraTabPageControl16.Name = "UltraTabPageControl16"
        Me.UltraTabPageControl16.TabIndex = 2
        '
        'UltraTabPageControl17
        '
        Me.UltraTabPageControl17.Controls.Add(Me.Main_8_1)
        Me.UltraTabPageControl17.Controls.Add(Me.Ele_Cmd)
        Me.UltraTabPageControl17.Controls.Add(Me.slide_Ele_Cmd)
        Me.UltraTabPageControl17.Controls.Add(Me.alarm06)
        Me.UltraTabPageControl17.Controls.Add(Me.Main_8_2)
        Me.UltraTabPageControl17.Controls.Add(Me.Ele_P)
        Me.UltraTabPageControl17.Controls.Add(Me.slide_Ele_P)
        Me.UltraTabPageControl17.Controls.Add(Me.alarm07)
        Me.UltraTabPageControl17.Controls.Add(Me.Main_8_3)
        Me.UltraTabPageControl17.Controls.Add(Me.Ele_I)
        Me.UltraTabPageControl17.Controls.Add(Me.slide_Ele_I)
        Me.UltraTabPageControl17.Controls.Add(Me.alarm08)
        Me.UltraTabPageControl17.Controls.Add(Me.Main_8_4)
        Me.UltraTabPageControl17.Controls.Add(Me.Ele_D)
        Me.UltraTabPageControl17.Controls.Add(Me.slide_Ele_D)
        Me.UltraTabPageControl17.Controls.Add(Me.alarm09)
        Me.UltraTabPageControl17.Controls.Add(Me.Main_8_5)
        Me.UltraTabPageControl17.Controls.Add(Me.Ele_EXP_Level)
        Me.UltraTabPageControl17.Controls.Add(Me.slide32)
        Me.UltraTabPageControl17.Controls.Add(Me.alarm10)
        Me.UltraTabPageControl17.Text = "Main_group_07"
        Me.UltraTabPageControl17.Name = "UltraTabPageControl17"
        Me.UltraTabPageControl17.TabIndex = 3
        '
        'UltraTabPageControl18
        '
        Me.UltraTabPageControl18.Controls.Add(Me.Main_9_1)
        Me.UltraTabPageControl18.Controls.Add(Me.Yaw_Cmd)
        Me.UltraTabPageControl18.Controls.Add(Me.slide_Yaw_Cmd)
        Me.UltraTabPageControl18.Controls.Add(Me.alarm11)
        Me.UltraTabPageControl18.Controls.Add(Me.Main_9_2)
        Me.UltraTabPageControl18.Controls.Add(Me.Yaw_P)
        Me.UltraTabPageControl18.Controls.Add(Me.slide_Yaw_P)
        Me.UltraTabPageControl18.Controls.Add(Me.alarm12)
        Me.UltraTabPageControl18.Controls.Add(Me.Main_9_3)
        Me.UltraTabPageControl18.Controls.Add(Me.Yaw_I)
        Me.UltraTabPageControl18.Controls.Add(Me.slide_Yaw_I)
        Me.UltraTabPageControl18.Controls.Add(Me.alarm13)
        Me.UltraTabPageControl18.Controls.Add(Me.Main_9_4)
        Me.UltraTabPageControl18.Controls.Add(Me.Yaw_D)
        Me.UltraTabPageControl18.Controls.Add(Me.slide_Yaw_D)
        Me.UltraTabPageControl18.Controls.Add(Me.alarm14)
        Me.UltraTabPageControl18.Controls.Add(Me.Main_9_5)
        Me.UltraTabPageControl18.Controls.Add(Me.Yaw_Comp)
        Me.UltraTabPageControl18.Controls.Add(Me.slide_Yaw_Comp)
        Me.UltraTabPageControl18.Controls.Add(Me.alarm15)
        Me.UltraTabPageControl18.Text = "Main_group_08"
        Me.UltraTabPageControl18.Name = "UltraTabPageControl18"
        Me.UltraTabPageControl18.TabIndex = 4
        '
        'UltraTabPageControl19
        '
        Me.UltraTabPageControl19.Controls.Add(Me.Main_10_1)
        Me.UltraTabPageControl19.Controls.Add(Me.Hiller)
        Me.UltraTabPageControl19.Controls.Add(Me.slide_Hiller)
        Me.UltraTabPageControl19.Controls.Add(Me.alarm16)
        Me.UltraTabPageControl19.Controls.Add(Me.Main_10_2)
        Me.UltraTabPageControl19.Controls.Add(Me.Bell)
        Me.UltraTabPageControl19.Controls.Add(Me.slide_Bell)
        Me.UltraTabPageControl19.Controls.Add(Me.alarm17)
        Me.UltraTabPageControl19.Controls.Add(Me.Main_10_2_1)
        Me.UltraTabPageControl19.Controls.Add(Me.P1_t24)
        Me.UltraTabPageControl19.Controls.Add(Me.slide27)
        Me.UltraTabPageControl19.Controls.Add(Me.alarm18)
        Me.UltraTabPageControl19.Controls.Add(Me.Main_10_3)
        Me.UltraTabPageControl19.Controls.Add(Me.Back)
        Me.UltraTabPageControl19.Controls.Add(Me.slide_Back)
        Me.UltraTabPageControl19.Controls.Add(Me.alarm19)
        Me.UltraTabPageControl19.Controls.Add(Me.Main_10_4)
        Me.UltraTabPageControl19.Controls.Add(Me.Roll_Ele_Comp)
        Me.UltraTabPageControl19.Controls.Add(Me.slide_Roll_Ele_Comp)
        Me.UltraTabPageControl19.Controls.Add(Me.alarm20)
        Me.UltraTabPageControl19.Controls.Add(Me.Main_10_5)
        Me.UltraTabPageControl19.Controls.Add(Me.Piro_Opt)
        Me.UltraTabPageControl19.Controls.Add(Me.slide_Piro_Opt)
        Me.UltraTabPageControl19.Controls.Add(Me.alarm21)
        Me.UltraTabPageControl19.Controls.Add(Me.Main_10_6)
        Me.UltraTabPageControl19.Controls.Add(Me.Bell_Delay)
        Me.UltraTabPageControl19.Controls.Add(Me.slide_Bell_Delay)
        Me.UltraTabPageControl19.Controls.Add(Me.alarm22)
        Me.UltraTabPageControl19.Controls.Add(Me.PictureBox3)
        Me.UltraTabPageControl19.Controls.Add(Me.P1_t03)
        Me.UltraTabPageControl19.Controls.Add(Me.PictureBox4)
        Me.UltraTabPageControl19.Controls.Add(Me.P1_t13)
        Me.UltraTabPageControl19.Text = "Main_group_09"
        Me.UltraTabPageControl19.Name = "UltraTabPageControl19"
        Me.UltraTabPageControl19.TabIndex = 5
        '
        'UltraTabPageControl20
        '
        Me.UltraTabPageControl20.Controls.Add(Me.Main_11_1)
        Me.UltraTabPageControl20.Controls.Add(Me.move2)
        Me.UltraTabPageControl20.Controls.Add(Me.slide_Roll_Rate)
        Me.UltraTabPageControl20.Controls.Add(Me.CheckBox1)
        Me.UltraTabPageControl20.Controls.Add(Me.Main_11_2)
        Me.UltraTabPageControl20.Controls.Add(Me.move3)
        Me.UltraTabPageControl20.Controls.Add(Me.slide_Ele_Rate)
        Me.UltraTabPageControl20.Controls.Add(Me.CheckBox3)
        Me.UltraTabPageControl20.Controls.Add(Me.Main_11_3)
        Me.UltraTabPageControl20.Controls.Add(Me.move1)
        Me.UltraTabPageControl20.Controls.Add(Me.slide_Pit_Rate)
        Me.UltraTabPageControl20.Controls.Add(Me.CheckBox4)
        Me.UltraTabPageControl20.Controls.Add(Me.Main_11_4)
        Me.UltraTabPageControl20.Controls.Add(Me.move4)
        Me.UltraTabPageControl20.Controls.Add(Me.slide_Yaw_Rate)
        Me.UltraTabPageControl20.Controls.Add(Me.CheckBox2)
        Me.UltraTabPageControl20.Text = "Main_group_10"
        Me.UltraTabPageControl20.Name = "UltraTabPageControl20"
        Me.UltraTabPageControl20.TabIndex = 6
        '
        'UltraTabPageControl21
        '
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_1)
        Me.UltraTabPageControl21.Controls.Add(Me.Ail_Limit)
        Me.UltraTabPageControl21.Controls.Add(Me.slide_Ail_Limit)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_2)
        Me.UltraTabPageControl21.Controls.Add(Me.Ele_Limit)
        Me.UltraTabPageControl21.Controls.Add(Me.slide_Ele_Limit)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_3)
        Me.UltraTabPageControl21.Controls.Add(Me.Yaw_LLimit)
        Me.UltraTabPageControl21.Controls.Add(Me.slide_Yaw_LLimit)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_4)
        Me.UltraTabPageControl21.Controls.Add(Me.Yaw_Dly)
        Me.UltraTabPageControl21.Controls.Add(Me.slide_Yaw_Dly)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_9)
        Me.UltraTabPageControl21.Controls.Add(Me.Roll_Gain)
        Me.UltraTabPageControl21.Controls.Add(Me.slide_Roll_Gain)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_10)
        Me.UltraTabPageControl21.Controls.Add(Me.Ele_Gain)
        Me.UltraTabPageControl21.Controls.Add(Me.slide_Ele_Gain)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_11)
        Me.UltraTabPageControl21.Controls.Add(Me.Yaw_Rlimit)
        Me.UltraTabPageControl21.Controls.Add(Me.slide_Yaw_Rlimit)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_12)
        Me.UltraTabPageControl21.Controls.Add(Me.Yaw_Gain)
        Me.UltraTabPageControl21.Controls.Add(Me.slide_Yaw_Gain)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_5)
        Me.UltraTabPageControl21.Controls.Add(Me.Roll_Rev)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_6)
        Me.UltraTabPageControl21.Controls.Add(Me.Ele_Rev)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_15)
        Me.UltraTabPageControl21.Controls.Add(Me.Yaw_Rev)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_16)
        Me.UltraTabPageControl21.Controls.Add(Me.E250)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_14)
        Me.UltraTabPageControl21.Controls.Add(Me.Digital)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_13)
        Me.UltraTabPageControl21.Controls.Add(Me.Half_PWM)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_7)
        Me.UltraTabPageControl21.Controls.Add(Me.CCPM_Normal)
        Me.UltraTabPageControl21.Controls.Add(Me.Main_12_8)
        Me.UltraTabPageControl21.Controls.Add(Me.Version)
        Me.UltraTabPageControl21.Controls.Add(Me.PictureBox2)
        Me.UltraTabPageControl21.Text = "Main_group_11"
        Me.UltraTabPageControl21.Name = "UltraTabPageControl21"
        Me.UltraTabPageControl21.TabIndex = 7
        '
        'Main_1_L1
        '
        Me.Main_1_L1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Main_1_L1.Location = New System.Drawing.Point(16, 16)
        Me.Main_1_L1.Size = New System.Drawing.Size(620, 40)
        Me.Main_1_L1.Text = "Main_1_L1"
        Me.Main_1_L1.Name = "Main_1_L1"
        Me.Main_1_L1.TabIndex = 8
        '
        'Main_1_L2
        '
        Me.Main_1_L2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Main_1_L2.Location = New System.Drawing.Point(16, 60)
        Me.Main_1_L2.ReadOnly = True
        Me.Main_1_L2.Size = New System.Drawing.Size(620, 410)
        Me.Main_1_L2.Text = ""
        Me.Main_1_L2.Name = "Main_1_L2"
        Me.Main_1_L2.TabIndex = 9
        '
        'Main_7_1
        '
        Me.Main_7_1.Location = New System.Drawing.Point(10, 24)
        Me.Main_7_1.Size = New System.Drawing.Size(210, 20)
        Me.Main_7_1.Text = "Main_7_1"
        Me.Main_7_1.Name = "Main_7_1"
        Me.Main_7_1.TabIndex = 10
        '
        'Roll_Cmd
        '
        Me.Roll_Cmd.Location = New System.Drawing.Point(225, 22)
        Me.Roll_Cmd.Size = New System.Drawing.Size(50, 22)
        Me.Roll_Cmd.Name = "Roll_Cmd"
        Me.Roll_Cmd.TabIndex = 11
        '
        'slide_Roll_Cmd
        '
        Me.slide_Roll_Cmd.AutoSize = False
        Me.slide_Roll_Cmd.LargeChange = 7
        Me.slide_Roll_Cmd.Location = New System.Drawing.Point(285, 20)
        Me.slide_Roll_Cmd.Maximum = 100
        Me.slide_Roll_Cmd.Minimum = 30
        Me.slide_Roll_Cmd.Size = New System.Drawing.Size(300, 30)
        Me.slide_Roll_Cmd.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Roll_Cmd.Name = "slide_Roll_Cmd"
        Me.slide_Roll_Cmd.TabIndex = 12
        '
        'alarm01
        '
        Me.alarm01.AutoSize = True
        Me.alarm01.ForeColor = System.Drawing.Color.Red
        Me.alarm01.Location = New System.Drawing.Point(590, 25)
        Me.alarm01.Text = "超出範圍"
        Me.alarm01.Visible = False
        Me.alarm01.Name = "alarm01"
        Me.alarm01.TabIndex = 13
        '
        'Main_7_2
        '
        Me.Main_7_2.Location = New System.Drawing.Point(10, 80)
        Me.Main_7_2.Size = New System.Drawing.Size(210, 20)
        Me.Main_7_2.Text = "Main_7_2"
        Me.Main_7_2.Name = "Main_7_2"
        Me.Main_7_2.TabIndex = 14
        '
        'Roll_P
        '
        Me.Roll_P.Location = New System.Drawing.Point(225, 78)
        Me.Roll_P.Size = New System.Drawing.Size(50, 22)
        Me.Roll_P.Name = "Roll_P"
        Me.Roll_P.TabIndex = 15
        '
        'slide_Roll_P
        '
        Me.slide_Roll_P.AutoSize = False
        Me.slide_Roll_P.LargeChange = 7
        Me.slide_Roll_P.Location = New System.Drawing.Point(285, 76)
        Me.slide_Roll_P.Maximum = 100
        Me.slide_Roll_P.Minimum = 30
        Me.slide_Roll_P.Size = New System.Drawing.Size(300, 30)
        Me.slide_Roll_P.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Roll_P.Name = "slide_Roll_P"
        Me.slide_Roll_P.TabIndex = 16
        '
        'alarm02
        '
        Me.alarm02.AutoSize = True
        Me.alarm02.ForeColor = System.Drawing.Color.Red
        Me.alarm02.Location = New System.Drawing.Point(590, 81)
        Me.alarm02.Text = "超出範圍"
        Me.alarm02.Visible = False
        Me.alarm02.Name = "alarm02"
        Me.alarm02.TabIndex = 17
        '
        'Main_7_3
        '
        Me.Main_7_3.Location = New System.Drawing.Point(10, 136)
        Me.Main_7_3.Size = New System.Drawing.Size(210, 20)
        Me.Main_7_3.Text = "Main_7_3"
        Me.Main_7_3.Name = "Main_7_3"
        Me.Main_7_3.TabIndex = 18
        '
        'Roll_I
        '
        Me.Roll_I.Location = New System.Drawing.Point(225, 134)
        Me.Roll_I.Size = New System.Drawing.Size(50, 22)
        Me.Roll_I.Name = "Roll_I"
        Me.Roll_I.TabIndex = 19
        '
        'slide_Roll_I
        '
        Me.slide_Roll_I.AutoSize = False
        Me.slide_Roll_I.LargeChange = 7
        Me.slide_Roll_I.Location = New System.Drawing.Point(285, 132)
        Me.slide_Roll_I.Maximum = 100
        Me.slide_Roll_I.Minimum = 30
        Me.slide_Roll_I.Size = New System.Drawing.Size(300, 30)
        Me.slide_Roll_I.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Roll_I.Name = "slide_Roll_I"
        Me.slide_Roll_I.TabIndex = 20
        '
        'alarm03
        '
        Me.alarm03.AutoSize = True
        Me.alarm03.ForeColor = System.Drawing.Color.Red
        Me.alarm03.Location = New System.Drawing.Point(590, 137)
        Me.alarm03.Text = "超出範圍"
        Me.alarm03.Visible = False
        Me.alarm03.Name = "alarm03"
        Me.alarm03.TabIndex = 21
        '
        'Main_7_4
        '
        Me.Main_7_4.Location = New System.Drawing.Point(10, 192)
        Me.Main_7_4.Size = New System.Drawing.Size(210, 20)
        Me.Main_7_4.Text = "Main_7_4"
        Me.Main_7_4.Name = "Main_7_4"
        Me.Main_7_4.TabIndex = 22
        '
        'Roll_D
        '
        Me.Roll_D.Location = New System.Drawing.Point(225, 190)
        Me.Roll_D.Size = New System.Drawing.Size(50, 22)
        Me.Roll_D.Name = "Roll_D"
        Me.Roll_D.TabIndex = 23
        '
        'slide_Roll_D
        '
        Me.slide_Roll_D.AutoSize = False
        Me.slide_Roll_D.LargeChange = 10
        Me.slide_Roll_D.Location = New System.Drawing.Point(285, 188)
        Me.slide_Roll_D.Maximum = 100
        Me.slide_Roll_D.Minimum = 0
        Me.slide_Roll_D.Size = New System.Drawing.Size(300, 30)
        Me.slide_Roll_D.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Roll_D.Name = "slide_Roll_D"
        Me.slide_Roll_D.TabIndex = 24
        '
        'alarm04
        '
        Me.alarm04.AutoSize = True
        Me.alarm04.ForeColor = System.Drawing.Color.Red
        Me.alarm04.Location = New System.Drawing.Point(590, 193)
        Me.alarm04.Text = "超出範圍"
        Me.alarm04.Visible = False
        Me.alarm04.Name = "alarm04"
        Me.alarm04.TabIndex = 25
        '
        'Main_7_5
        '
        Me.Main_7_5.Location = New System.Drawing.Point(10, 248)
        Me.Main_7_5.Size = New System.Drawing.Size(210, 20)
        Me.Main_7_5.Text = "Main_7_5"
        Me.Main_7_5.Name = "Main_7_5"
        Me.Main_7_5.TabIndex = 26
        '
        'Roll_EXP_Level
        '
        Me.Roll_EXP_Level.Location = New System.Drawing.Point(225, 246)
        Me.Roll_EXP_Level.Size = New System.Drawing.Size(50, 22)
        Me.Roll_EXP_Level.Name = "Roll_EXP_Level"
        Me.Roll_EXP_Level.TabIndex = 27
        '
        'slide_Roll_EXP_Level
        '
        Me.slide_Roll_EXP_Level.AutoSize = False
        Me.slide_Roll_EXP_Level.LargeChange = 1
        Me.slide_Roll_EXP_Level.Location = New System.Drawing.Point(285, 244)
        Me.slide_Roll_EXP_Level.Maximum = 5
        Me.slide_Roll_EXP_Level.Minimum = 0
        Me.slide_Roll_EXP_Level.Size = New System.Drawing.Size(300, 30)
        Me.slide_Roll_EXP_Level.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Roll_EXP_Level.Name = "slide_Roll_EXP_Level"
        Me.slide_Roll_EXP_Level.TabIndex = 28
        '
        'alarm05
        '
        Me.alarm05.AutoSize = True
        Me.alarm05.ForeColor = System.Drawing.Color.Red
        Me.alarm05.Location = New System.Drawing.Point(590, 249)
        Me.alarm05.Text = "超出範圍"
        Me.alarm05.Visible = False
        Me.alarm05.Name = "alarm05"
        Me.alarm05.TabIndex = 29
        '
        'Main_8_1
        '
        Me.Main_8_1.Location = New System.Drawing.Point(10, 24)
        Me.Main_8_1.Size = New System.Drawing.Size(210, 20)
        Me.Main_8_1.Text = "Main_8_1"
        Me.Main_8_1.Name = "Main_8_1"
        Me.Main_8_1.TabIndex = 30
        '
        'Ele_Cmd
        '
        Me.Ele_Cmd.Location = New System.Drawing.Point(225, 22)
        Me.Ele_Cmd.Size = New System.Drawing.Size(50, 22)
        Me.Ele_Cmd.Name = "Ele_Cmd"
        Me.Ele_Cmd.TabIndex = 31
        '
        'slide_Ele_Cmd
        '
        Me.slide_Ele_Cmd.AutoSize = False
        Me.slide_Ele_Cmd.LargeChange = 7
        Me.slide_Ele_Cmd.Location = New System.Drawing.Point(285, 20)
        Me.slide_Ele_Cmd.Maximum = 100
        Me.slide_Ele_Cmd.Minimum = 30
        Me.slide_Ele_Cmd.Size = New System.Drawing.Size(300, 30)
        Me.slide_Ele_Cmd.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Ele_Cmd.Name = "slide_Ele_Cmd"
        Me.slide_Ele_Cmd.TabIndex = 32
        '
        'alarm06
        '
        Me.alarm06.AutoSize = True
        Me.alarm06.ForeColor = System.Drawing.Color.Red
        Me.alarm06.Location = New System.Drawing.Point(590, 25)
        Me.alarm06.Text = "超出範圍"
        Me.alarm06.Visible = False
        Me.alarm06.Name = "alarm06"
        Me.alarm06.TabIndex = 33
        '
        'Main_8_2
        '
        Me.Main_8_2.Location = New System.Drawing.Point(10, 80)
        Me.Main_8_2.Size = New System.Drawing.Size(210, 20)
        Me.Main_8_2.Text = "Main_8_2"
        Me.Main_8_2.Name = "Main_8_2"
        Me.Main_8_2.TabIndex = 34
        '
        'Ele_P
        '
        Me.Ele_P.Location = New System.Drawing.Point(225, 78)
        Me.Ele_P.Size = New System.Drawing.Size(50, 22)
        Me.Ele_P.Name = "Ele_P"
        Me.Ele_P.TabIndex = 35
        '
        'slide_Ele_P
        '
        Me.slide_Ele_P.AutoSize = False
        Me.slide_Ele_P.LargeChange = 7
        Me.slide_Ele_P.Location = New System.Drawing.Point(285, 76)
        Me.slide_Ele_P.Maximum = 100
        Me.slide_Ele_P.Minimum = 30
        Me.slide_Ele_P.Size = New System.Drawing.Size(300, 30)
        Me.slide_Ele_P.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Ele_P.Name = "slide_Ele_P"
        Me.slide_Ele_P.TabIndex = 36
        '
        'alarm07
        '
        Me.alarm07.AutoSize = True
        Me.alarm07.ForeColor = System.Drawing.Color.Red
        Me.alarm07.Location = New System.Drawing.Point(590, 81)
        Me.alarm07.Text = "超出範圍"
        Me.alarm07.Visible = False
        Me.alarm07.Name = "alarm07"
        Me.alarm07.TabIndex = 37
        '
        'Main_8_3
        '
        Me.Main_8_3.Location = New System.Drawing.Point(10, 136)
        Me.Main_8_3.Size = New System.Drawing.Size(210, 20)
        Me.Main_8_3.Text = "Main_8_3"
        Me.Main_8_3.Name = "Main_8_3"
        Me.Main_8_3.TabIndex = 38
        '
        'Ele_I
        '
        Me.Ele_I.Location = New System.Drawing.Point(225, 134)
        Me.Ele_I.Size = New System.Drawing.Size(50, 22)
        Me.Ele_I.Name = "Ele_I"
        Me.Ele_I.TabIndex = 39
        '
        'slide_Ele_I
        '
        Me.slide_Ele_I.AutoSize = False
        Me.slide_Ele_I.LargeChange = 7
        Me.slide_Ele_I.Location = New System.Drawing.Point(285, 132)
        Me.slide_Ele_I.Maximum = 100
        Me.slide_Ele_I.Minimum = 30
        Me.slide_Ele_I.Size = New System.Drawing.Size(300, 30)
        Me.slide_Ele_I.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Ele_I.Name = "slide_Ele_I"
        Me.slide_Ele_I.TabIndex = 40
        '
        'alarm08
        '
        Me.alarm08.AutoSize = True
        Me.alarm08.ForeColor = System.Drawing.Color.Red
        Me.alarm08.Location = New System.Drawing.Point(590, 137)
        Me.alarm08.Text = "超出範圍"
        Me.alarm08.Visible = False
        Me.alarm08.Name = "alarm08"
        Me.alarm08.TabIndex = 41
        '
        'Main_8_4
        '
        Me.Main_8_4.Location = New System.Drawing.Point(10, 192)
        Me.Main_8_4.Size = New System.Drawing.Size(210, 20)
        Me.Main_8_4.Text = "Main_8_4"
        Me.Main_8_4.Name = "Main_8_4"
        Me.Main_8_4.TabIndex = 42
        '
        'Ele_D
        '
        Me.Ele_D.Location = New System.Drawing.Point(225, 190)
        Me.Ele_D.Size = New System.Drawing.Size(50, 22)
        Me.Ele_D.Name = "Ele_D"
        Me.Ele_D.TabIndex = 43
        '
        'slide_Ele_D
        '
        Me.slide_Ele_D.AutoSize = False
        Me.slide_Ele_D.LargeChange = 10
        Me.slide_Ele_D.Location = New System.Drawing.Point(285, 188)
        Me.slide_Ele_D.Maximum = 100
        Me.slide_Ele_D.Minimum = 0
        Me.slide_Ele_D.Size = New System.Drawing.Size(300, 30)
        Me.slide_Ele_D.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Ele_D.Name = "slide_Ele_D"
        Me.slide_Ele_D.TabIndex = 44
        '
        'alarm09
        '
        Me.alarm09.AutoSize = True
        Me.alarm09.ForeColor = System.Drawing.Color.Red
        Me.alarm09.Location = New System.Drawing.Point(590, 193)
        Me.alarm09.Text = "超出範圍"
        Me.alarm09.Visible = False
        Me.alarm09.Name = "alarm09"
        Me.alarm09.TabIndex = 45
        '
        'Main_8_5
        '
        Me.Main_8_5.Location = New System.Drawing.Point(10, 248)
        Me.Main_8_5.Size = New System.Drawing.Size(210, 20)
        Me.Main_8_5.Text = "Main_8_5"
        Me.Main_8_5.Name = "Main_8_5"
        Me.Main_8_5.TabIndex = 46
        '
        'Ele_EXP_Level
        '
        Me.Ele_EXP_Level.Location = New System.Drawing.Point(225, 246)
        Me.Ele_EXP_Level.Size = New System.Drawing.Size(50, 22)
        Me.Ele_EXP_Level.Name = "Ele_EXP_Level"
        Me.Ele_EXP_Level.TabIndex = 47
        '
        'slide32
        '
        Me.slide32.AutoSize = False
        Me.slide32.LargeChange = 1
        Me.slide32.Location = New System.Drawing.Point(285, 244)
        Me.slide32.Maximum = 5
        Me.slide32.Minimum = 0
        Me.slide32.Size = New System.Drawing.Size(300, 30)
        Me.slide32.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide32.Name = "slide32"
        Me.slide32.TabIndex = 48
        '
        'alarm10
        '
        Me.alarm10.AutoSize = True
        Me.alarm10.ForeColor = System.Drawing.Color.Red
        Me.alarm10.Location = New System.Drawing.Point(590, 249)
        Me.alarm10.Text = "超出範圍"
        Me.alarm10.Visible = False
        Me.alarm10.Name = "alarm10"
        Me.alarm10.TabIndex = 49
        '
        'Main_9_1
        '
        Me.Main_9_1.Location = New System.Drawing.Point(10, 24)
        Me.Main_9_1.Size = New System.Drawing.Size(210, 20)
        Me.Main_9_1.Text = "Main_9_1"
        Me.Main_9_1.Name = "Main_9_1"
        Me.Main_9_1.TabIndex = 50
        '
        'Yaw_Cmd
        '
        Me.Yaw_Cmd.Location = New System.Drawing.Point(225, 22)
        Me.Yaw_Cmd.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_Cmd.Name = "Yaw_Cmd"
        Me.Yaw_Cmd.TabIndex = 51
        '
        'slide_Yaw_Cmd
        '
        Me.slide_Yaw_Cmd.AutoSize = False
        Me.slide_Yaw_Cmd.LargeChange = 7
        Me.slide_Yaw_Cmd.Location = New System.Drawing.Point(285, 20)
        Me.slide_Yaw_Cmd.Maximum = 100
        Me.slide_Yaw_Cmd.Minimum = 30
        Me.slide_Yaw_Cmd.Size = New System.Drawing.Size(300, 30)
        Me.slide_Yaw_Cmd.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_Cmd.Name = "slide_Yaw_Cmd"
        Me.slide_Yaw_Cmd.TabIndex = 52
        '
        'alarm11
        '
        Me.alarm11.AutoSize = True
        Me.alarm11.ForeColor = System.Drawing.Color.Red
        Me.alarm11.Location = New System.Drawing.Point(590, 25)
        Me.alarm11.Text = "超出範圍"
        Me.alarm11.Visible = False
        Me.alarm11.Name = "alarm11"
        Me.alarm11.TabIndex = 53
        '
        'Main_9_2
        '
        Me.Main_9_2.Location = New System.Drawing.Point(10, 80)
        Me.Main_9_2.Size = New System.Drawing.Size(210, 20)
        Me.Main_9_2.Text = "Main_9_2"
        Me.Main_9_2.Name = "Main_9_2"
        Me.Main_9_2.TabIndex = 54
        '
        'Yaw_P
        '
        Me.Yaw_P.Location = New System.Drawing.Point(225, 78)
        Me.Yaw_P.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_P.Name = "Yaw_P"
        Me.Yaw_P.TabIndex = 55
        '
        'slide_Yaw_P
        '
        Me.slide_Yaw_P.AutoSize = False
        Me.slide_Yaw_P.LargeChange = 7
        Me.slide_Yaw_P.Location = New System.Drawing.Point(285, 76)
        Me.slide_Yaw_P.Maximum = 100
        Me.slide_Yaw_P.Minimum = 30
        Me.slide_Yaw_P.Size = New System.Drawing.Size(300, 30)
        Me.slide_Yaw_P.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_P.Name = "slide_Yaw_P"
        Me.slide_Yaw_P.TabIndex = 56
        '
        'alarm12
        '
        Me.alarm12.AutoSize = True
        Me.alarm12.ForeColor = System.Drawing.Color.Red
        Me.alarm12.Location = New System.Drawing.Point(590, 81)
        Me.alarm12.Text = "超出範圍"
        Me.alarm12.Visible = False
        Me.alarm12.Name = "alarm12"
        Me.alarm12.TabIndex = 57
        '
        'Main_9_3
        '
        Me.Main_9_3.Location = New System.Drawing.Point(10, 136)
        Me.Main_9_3.Size = New System.Drawing.Size(210, 20)
        Me.Main_9_3.Text = "Main_9_3"
        Me.Main_9_3.Name = "Main_9_3"
        Me.Main_9_3.TabIndex = 58
        '
        'Yaw_I
        '
        Me.Yaw_I.Location = New System.Drawing.Point(225, 134)
        Me.Yaw_I.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_I.Name = "Yaw_I"
        Me.Yaw_I.TabIndex = 59
        '
        'slide_Yaw_I
        '
        Me.slide_Yaw_I.AutoSize = False
        Me.slide_Yaw_I.LargeChange = 7
        Me.slide_Yaw_I.Location = New System.Drawing.Point(285, 132)
        Me.slide_Yaw_I.Maximum = 100
        Me.slide_Yaw_I.Minimum = 30
        Me.slide_Yaw_I.Size = New System.Drawing.Size(300, 30)
        Me.slide_Yaw_I.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_I.Name = "slide_Yaw_I"
        Me.slide_Yaw_I.TabIndex = 60
        '
        'alarm13
        '
        Me.alarm13.AutoSize = True
        Me.alarm13.ForeColor = System.Drawing.Color.Red
        Me.alarm13.Location = New System.Drawing.Point(590, 137)
        Me.alarm13.Text = "超出範圍"
        Me.alarm13.Visible = False
        Me.alarm13.Name = "alarm13"
        Me.alarm13.TabIndex = 61
        '
        'Main_9_4
        '
        Me.Main_9_4.Location = New System.Drawing.Point(10, 192)
        Me.Main_9_4.Size = New System.Drawing.Size(210, 20)
        Me.Main_9_4.Text = "Main_9_4"
        Me.Main_9_4.Name = "Main_9_4"
        Me.Main_9_4.TabIndex = 62
        '
        'Yaw_D
        '
        Me.Yaw_D.Location = New System.Drawing.Point(225, 190)
        Me.Yaw_D.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_D.Name = "Yaw_D"
        Me.Yaw_D.TabIndex = 63
        '
        'slide_Yaw_D
        '
        Me.slide_Yaw_D.AutoSize = False
        Me.slide_Yaw_D.LargeChange = 10
        Me.slide_Yaw_D.Location = New System.Drawing.Point(285, 188)
        Me.slide_Yaw_D.Maximum = 100
        Me.slide_Yaw_D.Minimum = 0
        Me.slide_Yaw_D.Size = New System.Drawing.Size(300, 30)
        Me.slide_Yaw_D.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_D.Name = "slide_Yaw_D"
        Me.slide_Yaw_D.TabIndex = 64
        '
        'alarm14
        '
        Me.alarm14.AutoSize = True
        Me.alarm14.ForeColor = System.Drawing.Color.Red
        Me.alarm14.Location = New System.Drawing.Point(590, 193)
        Me.alarm14.Text = "超出範圍"
        Me.alarm14.Visible = False
        Me.alarm14.Name = "alarm14"
        Me.alarm14.TabIndex = 65
        '
        'Main_9_5
        '
        Me.Main_9_5.Location = New System.Drawing.Point(10, 248)
        Me.Main_9_5.Size = New System.Drawing.Size(210, 20)
        Me.Main_9_5.Text = "Main_9_5"
        Me.Main_9_5.Name = "Main_9_5"
        Me.Main_9_5.TabIndex = 66
        '
        'Yaw_Comp
        '
        Me.Yaw_Comp.Location = New System.Drawing.Point(225, 246)
        Me.Yaw_Comp.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_Comp.Name = "Yaw_Comp"
        Me.Yaw_Comp.TabIndex = 67
        '
        'slide_Yaw_Comp
        '
        Me.slide_Yaw_Comp.AutoSize = False
        Me.slide_Yaw_Comp.LargeChange = 10
        Me.slide_Yaw_Comp.Location = New System.Drawing.Point(285, 244)
        Me.slide_Yaw_Comp.Maximum = 100
        Me.slide_Yaw_Comp.Minimum = 0
        Me.slide_Yaw_Comp.Size = New System.Drawing.Size(300, 30)
        Me.slide_Yaw_Comp.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_Comp.Name = "slide_Yaw_Comp"
        Me.slide_Yaw_Comp.TabIndex = 68
        '
        'alarm15
        '
        Me.alarm15.AutoSize = True
        Me.alarm15.ForeColor = System.Drawing.Color.Red
        Me.alarm15.Location = New System.Drawing.Point(590, 249)
        Me.alarm15.Text = "超出範圍"
        Me.alarm15.Visible = False
        Me.alarm15.Name = "alarm15"
        Me.alarm15.TabIndex = 69
        '
        'Main_10_1
        '
        Me.Main_10_1.Location = New System.Drawing.Point(10, 24)
        Me.Main_10_1.Size = New System.Drawing.Size(210, 20)
        Me.Main_10_1.Text = "Main_10_1"
        Me.Main_10_1.Name = "Main_10_1"
        Me.Main_10_1.TabIndex = 70
        '
        'Hiller
        '
        Me.Hiller.Location = New System.Drawing.Point(225, 22)
        Me.Hiller.Size = New System.Drawing.Size(50, 22)
        Me.Hiller.Name = "Hiller"
        Me.Hiller.TabIndex = 71
        '
        'slide_Hiller
        '
        Me.slide_Hiller.AutoSize = False
        Me.slide_Hiller.LargeChange = 5
        Me.slide_Hiller.Location = New System.Drawing.Point(285, 20)
        Me.slide_Hiller.Maximum = 80
        Me.slide_Hiller.Minimum = 30
        Me.slide_Hiller.Size = New System.Drawing.Size(300, 30)
        Me.slide_Hiller.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Hiller.Name = "slide_Hiller"
        Me.slide_Hiller.TabIndex = 72
        '
        'alarm16
        '
        Me.alarm16.AutoSize = True
        Me.alarm16.ForeColor = System.Drawing.Color.Red
        Me.alarm16.Location = New System.Drawing.Point(490, 52)
        Me.alarm16.Text = "超出範圍"
        Me.alarm16.Visible = False
        Me.alarm16.Name = "alarm16"
        Me.alarm16.TabIndex = 73
        '
        'Main_10_2
        '
        Me.Main_10_2.Location = New System.Drawing.Point(10, 80)
        Me.Main_10_2.Size = New System.Drawing.Size(210, 20)
        Me.Main_10_2.Text = "Main_10_2"
        Me.Main_10_2.Name = "Main_10_2"
        Me.Main_10_2.TabIndex = 74
        '
        'Bell
        '
        Me.Bell.Location = New System.Drawing.Point(225, 78)
        Me.Bell.Size = New System.Drawing.Size(50, 22)
        Me.Bell.Name = "Bell"
        Me.Bell.TabIndex = 75
        '
        'slide_Bell
        '
        Me.slide_Bell.AutoSize = False
        Me.slide_Bell.LargeChange = 5
        Me.slide_Bell.Location = New System.Drawing.Point(285, 76)
        Me.slide_Bell.Maximum = 80
        Me.slide_Bell.Minimum = 30
        Me.slide_Bell.Size = New System.Drawing.Size(300, 30)
        Me.slide_Bell.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Bell.Name = "slide_Bell"
        Me.slide_Bell.TabIndex = 76
        '
        'alarm17
        '
        Me.alarm17.AutoSize = True
        Me.alarm17.ForeColor = System.Drawing.Color.Red
        Me.alarm17.Location = New System.Drawing.Point(490, 108)
        Me.alarm17.Text = "超出範圍"
        Me.alarm17.Visible = False
        Me.alarm17.Name = "alarm17"
        Me.alarm17.TabIndex = 77
        '
        'Main_10_2_1
        '
        Me.Main_10_2_1.Location = New System.Drawing.Point(10, 136)
        Me.Main_10_2_1.Size = New System.Drawing.Size(210, 20)
        Me.Main_10_2_1.Text = "Main_10_2_1"
        Me.Main_10_2_1.Name = "Main_10_2_1"
        Me.Main_10_2_1.TabIndex = 78
        '
        'P1_t24
        '
        Me.P1_t24.Location = New System.Drawing.Point(225, 134)
        Me.P1_t24.Size = New System.Drawing.Size(50, 22)
        Me.P1_t24.Name = "P1_t24"
        Me.P1_t24.TabIndex = 79
        '
        'slide27
        '
        Me.slide27.AutoSize = False
        Me.slide27.LargeChange = 10
        Me.slide27.Location = New System.Drawing.Point(285, 132)
        Me.slide27.Maximum = 100
        Me.slide27.Minimum = 0
        Me.slide27.Size = New System.Drawing.Size(300, 30)
        Me.slide27.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide27.Name = "slide27"
        Me.slide27.TabIndex = 80
        '
        'alarm18
        '
        Me.alarm18.AutoSize = True
        Me.alarm18.ForeColor = System.Drawing.Color.Red
        Me.alarm18.Location = New System.Drawing.Point(590, 137)
        Me.alarm18.Text = "超出範圍"
        Me.alarm18.Visible = False
        Me.alarm18.Name = "alarm18"
        Me.alarm18.TabIndex = 81
        '
        'Main_10_3
        '
        Me.Main_10_3.Location = New System.Drawing.Point(10, 192)
        Me.Main_10_3.Size = New System.Drawing.Size(210, 20)
        Me.Main_10_3.Text = "Main_10_3"
        Me.Main_10_3.Name = "Main_10_3"
        Me.Main_10_3.TabIndex = 82
        '
        'Back
        '
        Me.Back.Location = New System.Drawing.Point(225, 190)
        Me.Back.Size = New System.Drawing.Size(50, 22)
        Me.Back.Name = "Back"
        Me.Back.TabIndex = 83
        '
        'slide_Back
        '
        Me.slide_Back.AutoSize = False
        Me.slide_Back.LargeChange = 9
        Me.slide_Back.Location = New System.Drawing.Point(285, 188)
        Me.slide_Back.Maximum = 100
        Me.slide_Back.Minimum = 10
        Me.slide_Back.Size = New System.Drawing.Size(300, 30)
        Me.slide_Back.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Back.Name = "slide_Back"
        Me.slide_Back.TabIndex = 84
        '
        'alarm19
        '
        Me.alarm19.AutoSize = True
        Me.alarm19.ForeColor = System.Drawing.Color.Red
        Me.alarm19.Location = New System.Drawing.Point(590, 193)
        Me.alarm19.Text = "超出範圍"
        Me.alarm19.Visible = False
        Me.alarm19.Name = "alarm19"
        Me.alarm19.TabIndex = 85
        '
        'Main_10_4
        '
        Me.Main_10_4.Location = New System.Drawing.Point(10, 248)
        Me.Main_10_4.Size = New System.Drawing.Size(210, 20)
        Me.Main_10_4.Text = "Main_10_4"
        Me.Main_10_4.Name = "Main_10_4"
        Me.Main_10_4.TabIndex = 86
        '
        'Roll_Ele_Comp
        '
        Me.Roll_Ele_Comp.Location = New System.Drawing.Point(225, 246)
        Me.Roll_Ele_Comp.Size = New System.Drawing.Size(50, 22)
        Me.Roll_Ele_Comp.Name = "Roll_Ele_Comp"
        Me.Roll_Ele_Comp.TabIndex = 87
        '
        'slide_Roll_Ele_Comp
        '
        Me.slide_Roll_Ele_Comp.AutoSize = False
        Me.slide_Roll_Ele_Comp.LargeChange = 8
        Me.slide_Roll_Ele_Comp.Location = New System.Drawing.Point(285, 244)
        Me.slide_Roll_Ele_Comp.Maximum = 100
        Me.slide_Roll_Ele_Comp.Minimum = 20
        Me.slide_Roll_Ele_Comp.Size = New System.Drawing.Size(300, 30)
        Me.slide_Roll_Ele_Comp.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Roll_Ele_Comp.Name = "slide_Roll_Ele_Comp"
        Me.slide_Roll_Ele_Comp.TabIndex = 88
        '
        'alarm20
        '
        Me.alarm20.AutoSize = True
        Me.alarm20.ForeColor = System.Drawing.Color.Red
        Me.alarm20.Location = New System.Drawing.Point(590, 249)
        Me.alarm20.Text = "超出範圍"
        Me.alarm20.Visible = False
        Me.alarm20.Name = "alarm20"
        Me.alarm20.TabIndex = 89
        '
        'Main_10_5
        '
        Me.Main_10_5.Location = New System.Drawing.Point(10, 304)
        Me.Main_10_5.Size = New System.Drawing.Size(210, 20)
        Me.Main_10_5.Text = "Main_10_5"
        Me.Main_10_5.Name = "Main_10_5"
        Me.Main_10_5.TabIndex = 90
        '
        'Piro_Opt
        '
        Me.Piro_Opt.Location = New System.Drawing.Point(225, 302)
        Me.Piro_Opt.Size = New System.Drawing.Size(50, 22)
        Me.Piro_Opt.Name = "Piro_Opt"
        Me.Piro_Opt.TabIndex = 91
        '
        'slide_Piro_Opt
        '
        Me.slide_Piro_Opt.AutoSize = False
        Me.slide_Piro_Opt.LargeChange = 8
        Me.slide_Piro_Opt.Location = New System.Drawing.Point(285, 300)
        Me.slide_Piro_Opt.Maximum = 100
        Me.slide_Piro_Opt.Minimum = 20
        Me.slide_Piro_Opt.Size = New System.Drawing.Size(300, 30)
        Me.slide_Piro_Opt.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Piro_Opt.Name = "slide_Piro_Opt"
        Me.slide_Piro_Opt.TabIndex = 92
        '
        'alarm21
        '
        Me.alarm21.AutoSize = True
        Me.alarm21.ForeColor = System.Drawing.Color.Red
        Me.alarm21.Location = New System.Drawing.Point(590, 305)
        Me.alarm21.Text = "超出範圍"
        Me.alarm21.Visible = False
        Me.alarm21.Name = "alarm21"
        Me.alarm21.TabIndex = 93
        '
        'Main_10_6
        '
        Me.Main_10_6.Location = New System.Drawing.Point(10, 360)
        Me.Main_10_6.Size = New System.Drawing.Size(210, 20)
        Me.Main_10_6.Text = "Main_10_6"
        Me.Main_10_6.Name = "Main_10_6"
        Me.Main_10_6.TabIndex = 94
        '
        'Bell_Delay
        '
        Me.Bell_Delay.Location = New System.Drawing.Point(225, 358)
        Me.Bell_Delay.Size = New System.Drawing.Size(50, 22)
        Me.Bell_Delay.Name = "Bell_Delay"
        Me.Bell_Delay.TabIndex = 95
        '
        'slide_Bell_Delay
        '
        Me.slide_Bell_Delay.AutoSize = False
        Me.slide_Bell_Delay.LargeChange = 7
        Me.slide_Bell_Delay.Location = New System.Drawing.Point(285, 356)
        Me.slide_Bell_Delay.Maximum = 95
        Me.slide_Bell_Delay.Minimum = 20
        Me.slide_Bell_Delay.Size = New System.Drawing.Size(300, 30)
        Me.slide_Bell_Delay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Bell_Delay.Name = "slide_Bell_Delay"
        Me.slide_Bell_Delay.TabIndex = 96
        '
        'alarm22
        '
        Me.alarm22.AutoSize = True
        Me.alarm22.ForeColor = System.Drawing.Color.Red
        Me.alarm22.Location = New System.Drawing.Point(590, 361)
        Me.alarm22.Text = "超出範圍"
        Me.alarm22.Visible = False
        Me.alarm22.Name = "alarm22"
        Me.alarm22.TabIndex = 97
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(10, 328)
        Me.PictureBox3.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabIndex = 98
        '
        'P1_t03
        '
        Me.P1_t03.Location = New System.Drawing.Point(56, 328)
        Me.P1_t03.Size = New System.Drawing.Size(30, 22)
        Me.P1_t03.Name = "P1_t03"
        Me.P1_t03.TabIndex = 99
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(10, 384)
        Me.PictureBox4.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabIndex = 100
        '
        'P1_t13
        '
        Me.P1_t13.Location = New System.Drawing.Point(56, 384)
        Me.P1_t13.Size = New System.Drawing.Size(30, 22)
        Me.P1_t13.Name = "P1_t13"
        Me.P1_t13.TabIndex = 101
        '
        'Main_11_1
        '
        Me.Main_11_1.Location = New System.Drawing.Point(10, 24)
        Me.Main_11_1.Size = New System.Drawing.Size(150, 20)
        Me.Main_11_1.Text = "Main_11_1"
        Me.Main_11_1.Name = "Main_11_1"
        Me.Main_11_1.TabIndex = 102
        '
        'move2
        '
        Me.move2.Location = New System.Drawing.Point(165, 22)
        Me.move2.ReadOnly = True
        Me.move2.Size = New System.Drawing.Size(50, 22)
        Me.move2.Name = "move2"
        Me.move2.TabIndex = 103
        '
        'slide_Roll_Rate
        '
        Me.slide_Roll_Rate.AutoSize = False
        Me.slide_Roll_Rate.LargeChange = 60
        Me.slide_Roll_Rate.Location = New System.Drawing.Point(225, 20)
        Me.slide_Roll_Rate.Maximum = 300
        Me.slide_Roll_Rate.Minimum = -300
        Me.slide_Roll_Rate.Size = New System.Drawing.Size(320, 30)
        Me.slide_Roll_Rate.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Roll_Rate.Name = "slide_Roll_Rate"
        Me.slide_Roll_Rate.TabIndex = 104
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(555, 24)
        Me.CheckBox1.Size = New System.Drawing.Size(90, 22)
        Me.CheckBox1.Text = "Reverse"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 105
        '
        'Main_11_2
        '
        Me.Main_11_2.Location = New System.Drawing.Point(10, 94)
        Me.Main_11_2.Size = New System.Drawing.Size(150, 20)
        Me.Main_11_2.Text = "Main_11_2"
        Me.Main_11_2.Name = "Main_11_2"
        Me.Main_11_2.TabIndex = 106
        '
        'move3
        '
        Me.move3.Location = New System.Drawing.Point(165, 92)
        Me.move3.ReadOnly = True
        Me.move3.Size = New System.Drawing.Size(50, 22)
        Me.move3.Name = "move3"
        Me.move3.TabIndex = 107
        '
        'slide_Ele_Rate
        '
        Me.slide_Ele_Rate.AutoSize = False
        Me.slide_Ele_Rate.LargeChange = 60
        Me.slide_Ele_Rate.Location = New System.Drawing.Point(225, 90)
        Me.slide_Ele_Rate.Maximum = 300
        Me.slide_Ele_Rate.Minimum = -300
        Me.slide_Ele_Rate.Size = New System.Drawing.Size(320, 30)
        Me.slide_Ele_Rate.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Ele_Rate.Name = "slide_Ele_Rate"
        Me.slide_Ele_Rate.TabIndex = 108
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(555, 94)
        Me.CheckBox3.Size = New System.Drawing.Size(90, 22)
        Me.CheckBox3.Text = "Reverse"
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 109
        '
        'Main_11_3
        '
        Me.Main_11_3.Location = New System.Drawing.Point(10, 164)
        Me.Main_11_3.Size = New System.Drawing.Size(150, 20)
        Me.Main_11_3.Text = "Main_11_3"
        Me.Main_11_3.Name = "Main_11_3"
        Me.Main_11_3.TabIndex = 110
        '
        'move1
        '
        Me.move1.Location = New System.Drawing.Point(165, 162)
        Me.move1.ReadOnly = True
        Me.move1.Size = New System.Drawing.Size(50, 22)
        Me.move1.Name = "move1"
        Me.move1.TabIndex = 111
        '
        'slide_Pit_Rate
        '
        Me.slide_Pit_Rate.AutoSize = False
        Me.slide_Pit_Rate.LargeChange = 24
        Me.slide_Pit_Rate.Location = New System.Drawing.Point(225, 160)
        Me.slide_Pit_Rate.Maximum = 120
        Me.slide_Pit_Rate.Minimum = -120
        Me.slide_Pit_Rate.Size = New System.Drawing.Size(320, 30)
        Me.slide_Pit_Rate.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Pit_Rate.Name = "slide_Pit_Rate"
        Me.slide_Pit_Rate.TabIndex = 112
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(555, 164)
        Me.CheckBox4.Size = New System.Drawing.Size(90, 22)
        Me.CheckBox4.Text = "Reverse"
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 113
        '
        'Main_11_4
        '
        Me.Main_11_4.Location = New System.Drawing.Point(10, 234)
        Me.Main_11_4.Size = New System.Drawing.Size(150, 20)
        Me.Main_11_4.Text = "Main_11_4"
        Me.Main_11_4.Name = "Main_11_4"
        Me.Main_11_4.TabIndex = 114
        '
        'move4
        '
        Me.move4.Location = New System.Drawing.Point(165, 232)
        Me.move4.ReadOnly = True
        Me.move4.Size = New System.Drawing.Size(50, 22)
        Me.move4.Name = "move4"
        Me.move4.TabIndex = 115
        '
        'slide_Yaw_Rate
        '
        Me.slide_Yaw_Rate.AutoSize = False
        Me.slide_Yaw_Rate.LargeChange = 120
        Me.slide_Yaw_Rate.Location = New System.Drawing.Point(225, 230)
        Me.slide_Yaw_Rate.Maximum = 600
        Me.slide_Yaw_Rate.Minimum = -600
        Me.slide_Yaw_Rate.Size = New System.Drawing.Size(320, 30)
        Me.slide_Yaw_Rate.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_Rate.Name = "slide_Yaw_Rate"
        Me.slide_Yaw_Rate.TabIndex = 116
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(555, 234)
        Me.CheckBox2.Size = New System.Drawing.Size(90, 22)
        Me.CheckBox2.Text = "Reverse"
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 117
        '
        'Main_12_1
        '
        Me.Main_12_1.Location = New System.Drawing.Point(10, 16)
        Me.Main_12_1.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_1.Text = "Main_12_1"
        Me.Main_12_1.Name = "Main_12_1"
        Me.Main_12_1.TabIndex = 118
        '
        'Ail_Limit
        '
        Me.Ail_Limit.Location = New System.Drawing.Point(165, 14)
        Me.Ail_Limit.ReadOnly = True
        Me.Ail_Limit.Size = New System.Drawing.Size(50, 22)
        Me.Ail_Limit.Name = "Ail_Limit"
        Me.Ail_Limit.TabIndex = 119
        '
        'slide_Ail_Limit
        '
        Me.slide_Ail_Limit.AutoSize = False
        Me.slide_Ail_Limit.LargeChange = 12
        Me.slide_Ail_Limit.Location = New System.Drawing.Point(220, 12)
        Me.slide_Ail_Limit.Maximum = 120
        Me.slide_Ail_Limit.Minimum = 0
        Me.slide_Ail_Limit.Size = New System.Drawing.Size(200, 30)
        Me.slide_Ail_Limit.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Ail_Limit.Name = "slide_Ail_Limit"
        Me.slide_Ail_Limit.TabIndex = 120
        '
        'Main_12_2
        '
        Me.Main_12_2.Location = New System.Drawing.Point(10, 52)
        Me.Main_12_2.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_2.Text = "Main_12_2"
        Me.Main_12_2.Name = "Main_12_2"
        Me.Main_12_2.TabIndex = 121
        '
        'Ele_Limit
        '
        Me.Ele_Limit.Location = New System.Drawing.Point(165, 50)
        Me.Ele_Limit.ReadOnly = True
        Me.Ele_Limit.Size = New System.Drawing.Size(50, 22)
        Me.Ele_Limit.Name = "Ele_Limit"
        Me.Ele_Limit.TabIndex = 122
        '
        'slide_Ele_Limit
        '
        Me.slide_Ele_Limit.AutoSize = False
        Me.slide_Ele_Limit.LargeChange = 12
        Me.slide_Ele_Limit.Location = New System.Drawing.Point(220, 48)
        Me.slide_Ele_Limit.Maximum = 120
        Me.slide_Ele_Limit.Minimum = 0
        Me.slide_Ele_Limit.Size = New System.Drawing.Size(200, 30)
        Me.slide_Ele_Limit.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Ele_Limit.Name = "slide_Ele_Limit"
        Me.slide_Ele_Limit.TabIndex = 123
        '
        'Main_12_3
        '
        Me.Main_12_3.Location = New System.Drawing.Point(10, 88)
        Me.Main_12_3.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_3.Text = "Main_12_3"
        Me.Main_12_3.Name = "Main_12_3"
        Me.Main_12_3.TabIndex = 124
        '
        'Yaw_LLimit
        '
        Me.Yaw_LLimit.Location = New System.Drawing.Point(165, 86)
        Me.Yaw_LLimit.ReadOnly = True
        Me.Yaw_LLimit.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_LLimit.Name = "Yaw_LLimit"
        Me.Yaw_LLimit.TabIndex = 125
        '
        'slide_Yaw_LLimit
        '
        Me.slide_Yaw_LLimit.AutoSize = False
        Me.slide_Yaw_LLimit.LargeChange = 12
        Me.slide_Yaw_LLimit.Location = New System.Drawing.Point(220, 84)
        Me.slide_Yaw_LLimit.Maximum = 0
        Me.slide_Yaw_LLimit.Minimum = -120
        Me.slide_Yaw_LLimit.Size = New System.Drawing.Size(200, 30)
        Me.slide_Yaw_LLimit.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_LLimit.Name = "slide_Yaw_LLimit"
        Me.slide_Yaw_LLimit.TabIndex = 126
        '
        'Main_12_4
        '
        Me.Main_12_4.Location = New System.Drawing.Point(10, 124)
        Me.Main_12_4.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_4.Text = "Main_12_4"
        Me.Main_12_4.Name = "Main_12_4"
        Me.Main_12_4.TabIndex = 127
        '
        'Yaw_Dly
        '
        Me.Yaw_Dly.Location = New System.Drawing.Point(165, 122)
        Me.Yaw_Dly.ReadOnly = True
        Me.Yaw_Dly.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_Dly.Name = "Yaw_Dly"
        Me.Yaw_Dly.TabIndex = 128
        '
        'slide_Yaw_Dly
        '
        Me.slide_Yaw_Dly.AutoSize = False
        Me.slide_Yaw_Dly.LargeChange = 12
        Me.slide_Yaw_Dly.Location = New System.Drawing.Point(220, 120)
        Me.slide_Yaw_Dly.Maximum = 120
        Me.slide_Yaw_Dly.Minimum = 0
        Me.slide_Yaw_Dly.Size = New System.Drawing.Size(200, 30)
        Me.slide_Yaw_Dly.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_Dly.Name = "slide_Yaw_Dly"
        Me.slide_Yaw_Dly.TabIndex = 129
        '
        'Main_12_9
        '
        Me.Main_12_9.Location = New System.Drawing.Point(10, 160)
        Me.Main_12_9.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_9.Text = "Main_12_9"
        Me.Main_12_9.Name = "Main_12_9"
        Me.Main_12_9.TabIndex = 130
        '
        'Roll_Gain
        '
        Me.Roll_Gain.Location = New System.Drawing.Point(165, 158)
        Me.Roll_Gain.ReadOnly = True
        Me.Roll_Gain.Size = New System.Drawing.Size(50, 22)
        Me.Roll_Gain.Name = "Roll_Gain"
        Me.Roll_Gain.TabIndex = 131
        '
        'slide_Roll_Gain
        '
        Me.slide_Roll_Gain.AutoSize = False
        Me.slide_Roll_Gain.LargeChange = 20
        Me.slide_Roll_Gain.Location = New System.Drawing.Point(220, 156)
        Me.slide_Roll_Gain.Maximum = 200
        Me.slide_Roll_Gain.Minimum = 0
        Me.slide_Roll_Gain.Size = New System.Drawing.Size(200, 30)
        Me.slide_Roll_Gain.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Roll_Gain.Name = "slide_Roll_Gain"
        Me.slide_Roll_Gain.TabIndex = 132
        '
        'Main_12_10
        '
        Me.Main_12_10.Location = New System.Drawing.Point(10, 196)
        Me.Main_12_10.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_10.Text = "Main_12_10"
        Me.Main_12_10.Name = "Main_12_10"
        Me.Main_12_10.TabIndex = 133
        '
        'Ele_Gain
        '
        Me.Ele_Gain.Location = New System.Drawing.Point(165, 194)
        Me.Ele_Gain.ReadOnly = True
        Me.Ele_Gain.Size = New System.Drawing.Size(50, 22)
        Me.Ele_Gain.Name = "Ele_Gain"
        Me.Ele_Gain.TabIndex = 134
        '
        'slide_Ele_Gain
        '
        Me.slide_Ele_Gain.AutoSize = False
        Me.slide_Ele_Gain.LargeChange = 20
        Me.slide_Ele_Gain.Location = New System.Drawing.Point(220, 192)
        Me.slide_Ele_Gain.Maximum = 200
        Me.slide_Ele_Gain.Minimum = 0
        Me.slide_Ele_Gain.Size = New System.Drawing.Size(200, 30)
        Me.slide_Ele_Gain.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Ele_Gain.Name = "slide_Ele_Gain"
        Me.slide_Ele_Gain.TabIndex = 135
        '
        'Main_12_11
        '
        Me.Main_12_11.Location = New System.Drawing.Point(10, 232)
        Me.Main_12_11.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_11.Text = "Main_12_11"
        Me.Main_12_11.Name = "Main_12_11"
        Me.Main_12_11.TabIndex = 136
        '
        'Yaw_Rlimit
        '
        Me.Yaw_Rlimit.Location = New System.Drawing.Point(165, 230)
        Me.Yaw_Rlimit.ReadOnly = True
        Me.Yaw_Rlimit.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_Rlimit.Name = "Yaw_Rlimit"
        Me.Yaw_Rlimit.TabIndex = 137
        '
        'slide_Yaw_Rlimit
        '
        Me.slide_Yaw_Rlimit.AutoSize = False
        Me.slide_Yaw_Rlimit.LargeChange = 12
        Me.slide_Yaw_Rlimit.Location = New System.Drawing.Point(220, 228)
        Me.slide_Yaw_Rlimit.Maximum = 120
        Me.slide_Yaw_Rlimit.Minimum = 0
        Me.slide_Yaw_Rlimit.Size = New System.Drawing.Size(200, 30)
        Me.slide_Yaw_Rlimit.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_Rlimit.Name = "slide_Yaw_Rlimit"
        Me.slide_Yaw_Rlimit.TabIndex = 138
        '
        'Main_12_12
        '
        Me.Main_12_12.Location = New System.Drawing.Point(10, 268)
        Me.Main_12_12.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_12.Text = "Main_12_12"
        Me.Main_12_12.Name = "Main_12_12"
        Me.Main_12_12.TabIndex = 139
        '
        'Yaw_Gain
        '
        Me.Yaw_Gain.Location = New System.Drawing.Point(165, 266)
        Me.Yaw_Gain.ReadOnly = True
        Me.Yaw_Gain.Size = New System.Drawing.Size(50, 22)
        Me.Yaw_Gain.Name = "Yaw_Gain"
        Me.Yaw_Gain.TabIndex = 140
        '
        'slide_Yaw_Gain
        '
        Me.slide_Yaw_Gain.AutoSize = False
        Me.slide_Yaw_Gain.LargeChange = 12
        Me.slide_Yaw_Gain.Location = New System.Drawing.Point(220, 264)
        Me.slide_Yaw_Gain.Maximum = 120
        Me.slide_Yaw_Gain.Minimum = 0
        Me.slide_Yaw_Gain.Size = New System.Drawing.Size(200, 30)
        Me.slide_Yaw_Gain.TickStyle = System.Windows.Forms.TickStyle.None
        Me.slide_Yaw_Gain.Name = "slide_Yaw_Gain"
        Me.slide_Yaw_Gain.TabIndex = 141
        '
        'Main_12_5
        '
        Me.Main_12_5.Location = New System.Drawing.Point(10, 311)
        Me.Main_12_5.Size = New System.Drawing.Size(140, 20)
        Me.Main_12_5.Text = "Main_12_5"
        Me.Main_12_5.Name = "Main_12_5"
        Me.Main_12_5.TabIndex = 142
        '
        'Roll_Rev
        '
        Me.Roll_Rev.Location = New System.Drawing.Point(155, 308)
        Me.Roll_Rev.ReadOnly = True
        Me.Roll_Rev.Size = New System.Drawing.Size(60, 22)
        Me.Roll_Rev.Name = "Roll_Rev"
        Me.Roll_Rev.TabIndex = 143
        '
        'Main_12_6
        '
        Me.Main_12_6.Location = New System.Drawing.Point(225, 311)
        Me.Main_12_6.Size = New System.Drawing.Size(140, 20)
        Me.Main_12_6.Text = "Main_12_6"
        Me.Main_12_6.Name = "Main_12_6"
        Me.Main_12_6.TabIndex = 144
        '
        'Ele_Rev
        '
        Me.Ele_Rev.Location = New System.Drawing.Point(370, 308)
        Me.Ele_Rev.ReadOnly = True
        Me.Ele_Rev.Size = New System.Drawing.Size(60, 22)
        Me.Ele_Rev.Name = "Ele_Rev"
        Me.Ele_Rev.TabIndex = 145
        '
        'Main_12_15
        '
        Me.Main_12_15.Location = New System.Drawing.Point(10, 341)
        Me.Main_12_15.Size = New System.Drawing.Size(140, 20)
        Me.Main_12_15.Text = "Main_12_15"
        Me.Main_12_15.Name = "Main_12_15"
        Me.Main_12_15.TabIndex = 146
        '
        'Yaw_Rev
        '
        Me.Yaw_Rev.Location = New System.Drawing.Point(155, 338)
        Me.Yaw_Rev.ReadOnly = True
        Me.Yaw_Rev.Size = New System.Drawing.Size(60, 22)
        Me.Yaw_Rev.Name = "Yaw_Rev"
        Me.Yaw_Rev.TabIndex = 147
        '
        'Main_12_16
        '
        Me.Main_12_16.Location = New System.Drawing.Point(225, 341)
        Me.Main_12_16.Size = New System.Drawing.Size(140, 20)
        Me.Main_12_16.Text = "Main_12_16"
        Me.Main_12_16.Name = "Main_12_16"
        Me.Main_12_16.TabIndex = 148
        '
        'E250
        '
        Me.E250.Location = New System.Drawing.Point(370, 338)
        Me.E250.ReadOnly = True
        Me.E250.Size = New System.Drawing.Size(60, 22)
        Me.E250.Name = "E250"
        Me.E250.TabIndex = 149
        '
        'Main_12_14
        '
        Me.Main_12_14.Location = New System.Drawing.Point(10, 371)
        Me.Main_12_14.Size = New System.Drawing.Size(140, 20)
        Me.Main_12_14.Text = "Main_12_14"
        Me.Main_12_14.Name = "Main_12_14"
        Me.Main_12_14.TabIndex = 150
        '
        'Digital
        '
        Me.Digital.Location = New System.Drawing.Point(155, 368)
        Me.Digital.ReadOnly = True
        Me.Digital.Size = New System.Drawing.Size(60, 22)
        Me.Digital.Name = "Digital"
        Me.Digital.TabIndex = 151
        '
        'Main_12_13
        '
        Me.Main_12_13.Location = New System.Drawing.Point(225, 371)
        Me.Main_12_13.Size = New System.Drawing.Size(140, 20)
        Me.Main_12_13.Text = "Main_12_13"
        Me.Main_12_13.Name = "Main_12_13"
        Me.Main_12_13.TabIndex = 152
        '
        'Half_PWM
        '
        Me.Half_PWM.Location = New System.Drawing.Point(370, 368)
        Me.Half_PWM.ReadOnly = True
        Me.Half_PWM.Size = New System.Drawing.Size(60, 22)
        Me.Half_PWM.Name = "Half_PWM"
        Me.Half_PWM.TabIndex = 153
        '
        'Main_12_7
        '
        Me.Main_12_7.Location = New System.Drawing.Point(10, 401)
        Me.Main_12_7.Size = New System.Drawing.Size(140, 20)
        Me.Main_12_7.Text = "Main_12_7"
        Me.Main_12_7.Name = "Main_12_7"
        Me.Main_12_7.TabIndex = 154
        '
        'CCPM_Normal
        '
        Me.CCPM_Normal.Location = New System.Drawing.Point(155, 398)
        Me.CCPM_Normal.ReadOnly = True
        Me.CCPM_Normal.Size = New System.Drawing.Size(60, 22)
        Me.CCPM_Normal.Name = "CCPM_Normal"
        Me.CCPM_Normal.TabIndex = 155
        '
        'Main_12_8
        '
        Me.Main_12_8.Location = New System.Drawing.Point(225, 401)
        Me.Main_12_8.Size = New System.Drawing.Size(140, 20)
        Me.Main_12_8.Text = "Main_12_8"
        Me.Main_12_8.Name = "Main_12_8"
        Me.Main_12_8.TabIndex = 156
        '
        'Version
        '
        Me.Version.Location = New System.Drawing.Point(370, 398)
        Me.Version.ReadOnly = True
        Me.Version.Size = New System.Drawing.Size(60, 22)
        Me.Version.Name = "Version"
        Me.Version.TabIndex = 157
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._3g_00
        Me.PictureBox2.Location = New System.Drawing.Point(440, 12)
        Me.PictureBox2.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabIndex = 158
        '
        'connectBtn
        '
        Me.connectBtn.Location = New System.Drawing.Point(680, 24)
        Me.connectBtn.Size = New System.Drawing.Size(200, 40)
        Me.connectBtn.Text = "connectBtn"
        Me.connectBtn.Name = "connectBtn"
        Me.connectBtn.TabIndex = 159
        '
        'rec_setting
        '
        Me.rec_setting.Location = New System.Drawing.Point(680, 70)
        Me.rec_setting.Size = New System.Drawing.Size(200, 34)
        Me.rec_setting.Text = "rec_setting"
        Me.rec_setting.Name = "rec_setting"
        Me.rec_setting.TabIndex = 160
        '
        'Pro_value
        '
        Me.Pro_value.Location = New System.Drawing.Point(680, 110)
        Me.Pro_value.Size = New System.Drawing.Size(200, 34)
        Me.Pro_value.Text = "Pro_value"
        Me.Pro_value.Name = "Pro_value"
        Me.Pro_value.TabIndex = 161
        '
        'Open_setting
        '
        Me.Open_setting.Location = New System.Drawing.Point(680, 150)
        Me.Open_setting.Size = New System.Drawing.Size(200, 34)
        Me.Open_setting.Text = "Open_setting"
        Me.Open_setting.Name = "Open_setting"
        Me.Open_setting.TabIndex = 162
        '
        'Save
        '
        Me.Save.Location = New System.Drawing.Point(680, 190)
        Me.Save.Size = New System.Drawing.Size(200, 34)
        Me.Save.Text = "Save"
        Me.Save.Name = "Save"
        Me.Save.TabIndex = 163
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"default", "default_2"})
        Me.ComboBox2.Location = New System.Drawing.Point(680, 232)
        Me.ComboBox2.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.TabIndex = 164
        '
        'net_update
        '
        Me.net_update.Location = New System.Drawing.Point(680, 264)
        Me.net_update.Size = New System.Drawing.Size(200, 34)
        Me.net_update.Text = "net_update"
        Me.net_update.Name = "net_update"
        Me.net_update.TabIndex = 165
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Image = My.Resources.Resources.v3_light_r
        Me.PictureBox6.Location = New System.Drawing.Point(680, 308)
        Me.PictureBox6.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabIndex = 166
        '
        'Lab_Status
        '
        Me.Lab_Status.Location = New System.Drawing.Point(716, 308)
        Me.Lab_Status.Size = New System.Drawing.Size(164, 32)
        Me.Lab_Status.Text = "Lab_Status"
        Me.Lab_Status.Name = "Lab_Status"
        Me.Lab_Status.TabIndex = 167
        '
        'PictureBox29
        '
        Me.PictureBox29.Location = New System.Drawing.Point(680, 344)
        Me.PictureBox29.Size = New System.Drawing.Size(200, 180)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.TabIndex = 168
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(680, 530)
        Me.Label9.Size = New System.Drawing.Size(40, 20)
        Me.Label9.Text = "Label9"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 169
        '
        'P1_t04
        '
        Me.P1_t04.Location = New System.Drawing.Point(680, 530)
        Me.P1_t04.Size = New System.Drawing.Size(40, 20)
        Me.P1_t04.Text = ""
        Me.P1_t04.Name = "P1_t04"
        Me.P1_t04.TabIndex = 170
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(680, 530)
        Me.Label33.Size = New System.Drawing.Size(40, 20)
        Me.Label33.Text = "Label33"
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 171
        '
        'Check_Sum
        '
        Me.Check_Sum.Location = New System.Drawing.Point(680, 530)
        Me.Check_Sum.Size = New System.Drawing.Size(40, 20)
        Me.Check_Sum.Text = ""
        Me.Check_Sum.Name = "Check_Sum"
        Me.Check_Sum.TabIndex = 172
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(680, 530)
        Me.Label26.Size = New System.Drawing.Size(40, 20)
        Me.Label26.Text = "Label26"
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 173
        '
        'P2_start
        '
        Me.P2_start.Location = New System.Drawing.Point(680, 530)
        Me.P2_start.Size = New System.Drawing.Size(40, 20)
        Me.P2_start.Text = "P2_start"
        Me.P2_start.Name = "P2_start"
        Me.P2_start.TabIndex = 174
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(680, 530)
        Me.Label53.Size = New System.Drawing.Size(40, 20)
        Me.Label53.Text = "Label53"
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 175
        '
        'P2_20
        '
        Me.P2_20.Location = New System.Drawing.Point(680, 530)
        Me.P2_20.Size = New System.Drawing.Size(40, 20)
        Me.P2_20.Text = "P2_20"
        Me.P2_20.Name = "P2_20"
        Me.P2_20.TabIndex = 176
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(680, 530)
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.Text = "Label2"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 177
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(680, 530)
        Me.Label27.Size = New System.Drawing.Size(40, 20)
        Me.Label27.Text = "Label27"
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 178
        '
        'P1_read_re
        '
        Me.P1_read_re.Location = New System.Drawing.Point(680, 530)
        Me.P1_read_re.Size = New System.Drawing.Size(40, 20)
        Me.P1_read_re.Text = ""
        Me.P1_read_re.Name = "P1_read_re"
        Me.P1_read_re.TabIndex = 179
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(680, 530)
        Me.Label28.Size = New System.Drawing.Size(40, 20)
        Me.Label28.Text = "Label28"
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 180
        '
        'P1_send_re
        '
        Me.P1_send_re.Location = New System.Drawing.Point(680, 530)
        Me.P1_send_re.Size = New System.Drawing.Size(40, 20)
        Me.P1_send_re.Text = ""
        Me.P1_send_re.Name = "P1_send_re"
        Me.P1_send_re.TabIndex = 181
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(680, 530)
        Me.TextBox2.Size = New System.Drawing.Size(40, 20)
        Me.TextBox2.Text = ""
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 182
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 530)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(660, 60)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 183
        '
        'stop_conti
        '
        Me.stop_conti.Location = New System.Drawing.Point(680, 530)
        Me.stop_conti.Size = New System.Drawing.Size(90, 24)
        Me.stop_conti.Text = "暫停讀取"
        Me.stop_conti.Name = "stop_conti"
        Me.stop_conti.TabIndex = 184
        '
        'recall
        '
        Me.recall.Location = New System.Drawing.Point(680, 530)
        Me.recall.Size = New System.Drawing.Size(90, 24)
        Me.recall.Text = "recall"
        Me.recall.Name = "recall"
        Me.recall.TabIndex = 185
        '
        'ComPortComboBox
        '
        Me.ComPortComboBox.Location = New System.Drawing.Point(680, 530)
        Me.ComPortComboBox.Size = New System.Drawing.Size(90, 24)
        Me.ComPortComboBox.Name = "ComPortComboBox"
        Me.ComPortComboBox.TabIndex = 186
        '
        'Pic_led01
        '
        Me.Pic_led01.Location = New System.Drawing.Point(700, 530)
        Me.Pic_led01.Size = New System.Drawing.Size(16, 16)
        Me.Pic_led01.TabStop = False
        Me.Pic_led01.Name = "Pic_led01"
        Me.Pic_led01.TabIndex = 187
        '
        'Pic_led02
        '
        Me.Pic_led02.Location = New System.Drawing.Point(720, 530)
        Me.Pic_led02.Size = New System.Drawing.Size(16, 16)
        Me.Pic_led02.TabStop = False
        Me.Pic_led02.Name = "Pic_led02"
        Me.Pic_led02.TabIndex = 188
        '
        'Pic_led03
        '
        Me.Pic_led03.Location = New System.Drawing.Point(740, 530)
        Me.Pic_led03.Size = New System.Drawing.Size(16, 16)
        Me.Pic_led03.TabStop = False
        Me.Pic_led03.Name = "Pic_led03"
        Me.Pic_led03.TabIndex = 189
        '
        'Pic_led04
        '
        Me.Pic_led04.Location = New System.Drawing.Point(760, 530)
        Me.Pic_led04.Size = New System.Drawing.Size(16, 16)
        Me.Pic_led04.TabStop = False
        Me.Pic_led04.Name = "Pic_led04"
        Me.Pic_led04.TabIndex = 190
        '
        'Pic_led05
        '
        Me.Pic_led05.Location = New System.Drawing.Point(780, 530)
        Me.Pic_led05.Size = New System.Drawing.Size(16, 16)
        Me.Pic_led05.TabStop = False
        Me.Pic_led05.Name = "Pic_led05"
        Me.Pic_led05.TabIndex = 191
        '
        'Pic_led06
        '
        Me.Pic_led06.Location = New System.Drawing.Point(800, 530)
        Me.Pic_led06.Size = New System.Drawing.Size(16, 16)
        Me.Pic_led06.TabStop = False
        Me.Pic_led06.Name = "Pic_led06"
        Me.Pic_led06.TabIndex = 192
        '
        'Pic_led07
        '
        Me.Pic_led07.Location = New System.Drawing.Point(820, 530)
        Me.Pic_led07.Size = New System.Drawing.Size(16, 16)
        Me.Pic_led07.TabStop = False
        Me.Pic_led07.Name = "Pic_led07"
        Me.Pic_led07.TabIndex = 193
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 540)
        Me.Controls.Add(Me.Main_Group)
        Me.Controls.Add(Me.connectBtn)
        Me.Controls.Add(Me.rec_setting)
        Me.Controls.Add(Me.Pro_value)
        Me.Controls.Add(Me.Open_setting)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.net_update)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Lab_Status)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.P1_t04)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Check_Sum)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.P2_start)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.P2_20)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.P1_read_re)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.P1_send_re)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.stop_conti)
        Me.Controls.Add(Me.recall)
        Me.Controls.Add(Me.ComPortComboBox)
        Me.Controls.Add(Me.Pic_led01)
        Me.Controls.Add(Me.Pic_led02)
        Me.Controls.Add(Me.Pic_led03)
        Me.Controls.Add(Me.Pic_led04)
        Me.Controls.Add(Me.Pic_led05)
        Me.Controls.Add(Me.Pic_led06)
        Me.Controls.Add(Me.Pic_led07)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3G V3.0"
        Me.Main_Group.ResumeLayout(False)
        Me.UltraTabPageControl12.ResumeLayout(False)
        Me.UltraTabPageControl16.ResumeLayout(False)
        Me.UltraTabPageControl17.ResumeLayout(False)
        Me.UltraTabPageControl18.ResumeLayout(False)
        Me.UltraTabPageControl19.ResumeLayout(False)
        Me.UltraTabPageControl20.ResumeLayout(False)
        Me.UltraTabPageControl21.ResumeLayout(False)
        Me.UltraTabPageControl12.PerformLayout()
        Me.UltraTabPageControl16.PerformLayout()
        Me.UltraTabPageControl17.PerformLayout()
        Me.UltraTabPageControl18.PerformLayout()
        Me.UltraTabPageControl19.PerformLayout()
        Me.UltraTabPageControl20.PerformLayout()
        Me.UltraTabPageControl21.PerformLayout()
        CType(Me.slide_Roll_Cmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Roll_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Roll_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Roll_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Roll_EXP_Level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Ele_Cmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Ele_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Ele_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Ele_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_Cmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_Comp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Hiller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Bell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Back, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Roll_Ele_Comp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Piro_Opt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Bell_Delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Roll_Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Ele_Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Pit_Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Ail_Limit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Ele_Limit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_LLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_Dly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Roll_Gain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Ele_Gain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_Rlimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide_Yaw_Gain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_led01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_led02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_led03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_led04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_led05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_led06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_led07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents connectBtn As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Open_setting As System.Windows.Forms.Button
    Friend WithEvents ComPortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents P1_read_re As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents P1_send_re As System.Windows.Forms.TextBox
    Friend WithEvents Main_8_5 As System.Windows.Forms.Label
    Friend WithEvents Ele_D As System.Windows.Forms.TextBox
    Friend WithEvents Ele_I As System.Windows.Forms.TextBox
    Friend WithEvents Ele_P As System.Windows.Forms.TextBox
    Friend WithEvents Ele_Cmd As System.Windows.Forms.TextBox
    Friend WithEvents Ele_EXP_Level As System.Windows.Forms.TextBox
    Friend WithEvents Main_8_4 As System.Windows.Forms.Label
    Friend WithEvents Main_8_3 As System.Windows.Forms.Label
    Friend WithEvents Main_8_2 As System.Windows.Forms.Label
    Friend WithEvents Main_8_1 As System.Windows.Forms.Label
    Friend WithEvents Roll_D As System.Windows.Forms.TextBox
    Friend WithEvents Roll_I As System.Windows.Forms.TextBox
    Friend WithEvents Roll_P As System.Windows.Forms.TextBox
    Friend WithEvents Roll_Cmd As System.Windows.Forms.TextBox
    Friend WithEvents Roll_EXP_Level As System.Windows.Forms.TextBox
    Friend WithEvents Main_7_4 As System.Windows.Forms.Label
    Friend WithEvents Main_7_3 As System.Windows.Forms.Label
    Friend WithEvents Main_7_2 As System.Windows.Forms.Label
    Friend WithEvents Main_7_1 As System.Windows.Forms.Label
    Friend WithEvents Main_7_5 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents slide_Roll_Cmd As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Roll_I As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Roll_P As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide32 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Ele_D As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Ele_I As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Ele_P As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Ele_Cmd As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents slide_Ele_Rate As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Pit_Rate As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Yaw_Rate As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Roll_Rate As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents P2_start As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents P2_20 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Main_11_3 As System.Windows.Forms.Label
    Friend WithEvents Main_11_2 As System.Windows.Forms.Label
    Friend WithEvents Main_11_4 As System.Windows.Forms.Label
    Friend WithEvents Main_11_1 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents slide_Yaw_Rlimit As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Yaw_LLimit As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Main_12_12 As System.Windows.Forms.Label
    Friend WithEvents Main_12_3 As System.Windows.Forms.Label
    Friend WithEvents Main_12_11 As System.Windows.Forms.Label
    Friend WithEvents Main_12_4 As System.Windows.Forms.Label
    Friend WithEvents Main_12_7 As System.Windows.Forms.Label
    Friend WithEvents Main_12_13 As System.Windows.Forms.Label
    Friend WithEvents Main_12_14 As System.Windows.Forms.Label
    Friend WithEvents Main_12_16 As System.Windows.Forms.Label
    Friend WithEvents slide_Yaw_Gain As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Yaw_Dly As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents slide_Roll_D As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Pro_value As System.Windows.Forms.Button
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents stop_conti As System.Windows.Forms.Button
    Friend WithEvents rec_setting As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Check_Sum As System.Windows.Forms.TextBox
    Friend WithEvents P1_t04 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Main_12_10 As System.Windows.Forms.Label
    Friend WithEvents Main_12_9 As System.Windows.Forms.Label
    Friend WithEvents Main_12_1 As System.Windows.Forms.Label
    Friend WithEvents Main_12_2 As System.Windows.Forms.Label
    Friend WithEvents slide_Ele_Gain As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Roll_Gain As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Ele_Limit As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Ail_Limit As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Main_12_8 As System.Windows.Forms.Label
    Friend WithEvents Main_12_15 As System.Windows.Forms.Label
    Friend WithEvents Main_12_6 As System.Windows.Forms.Label
    Friend WithEvents Main_12_5 As System.Windows.Forms.Label
    Friend WithEvents CCPM_Normal As System.Windows.Forms.TextBox
    Friend WithEvents Half_PWM As System.Windows.Forms.TextBox
    Friend WithEvents E250 As System.Windows.Forms.TextBox
    Friend WithEvents Digital As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Version As System.Windows.Forms.TextBox
    Friend WithEvents Ele_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Roll_Rev As System.Windows.Forms.TextBox
    Friend WithEvents slide_Roll_EXP_Level As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents move1 As System.Windows.Forms.TextBox
    Friend WithEvents move3 As System.Windows.Forms.TextBox
    Friend WithEvents move4 As System.Windows.Forms.TextBox
    Friend WithEvents move2 As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_Gain As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_Rlimit As System.Windows.Forms.TextBox
    Friend WithEvents Ele_Gain As System.Windows.Forms.TextBox
    Friend WithEvents Roll_Gain As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_Dly As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_LLimit As System.Windows.Forms.TextBox
    Friend WithEvents Ele_Limit As System.Windows.Forms.TextBox
    Friend WithEvents Ail_Limit As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents alarm01 As System.Windows.Forms.Label
    Friend WithEvents alarm05 As System.Windows.Forms.Label
    Friend WithEvents alarm04 As System.Windows.Forms.Label
    Friend WithEvents alarm03 As System.Windows.Forms.Label
    Friend WithEvents alarm02 As System.Windows.Forms.Label
    Friend WithEvents alarm10 As System.Windows.Forms.Label
End Class
