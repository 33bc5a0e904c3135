<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The alarm labels are declared WithEvents, so handlers can bind to them with Handles clauses.
    ''' Friend lets any code in the same assembly reach them. Their declaration order decides
    ''' neither on-screen position nor tab order, since Location and TabIndex set those.
    ''' </summary>
    Friend WithEvents alarm09 As System.Windows.Forms.Label
    Friend WithEvents alarm08 As System.Windows.Forms.Label
    Friend WithEvents alarm07 As System.Windows.Forms.Label
    Friend WithEvents alarm06 As System.Windows.Forms.Label
    ''' <summary>
    ''' The dialog's FileName only holds the user's choice after ShowDialog returns DialogResult.OK.
    ''' On Cancel, the previous or default name stays in place.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents net_update As System.Windows.Forms.Button
    ''' <summary>
    ''' Main_Group is the Infragistics tab control. The shared-controls page and the numbered tab
    ''' page controls below are the containers it switches between when the selected tab changes.
    ''' </summary>
    Friend WithEvents Main_Group As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' An UltraTabSharedControlsPage holds controls shown on every tab. Each UltraTabPageControl
    ''' holds the controls of one tab only.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl12 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl16 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl17 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl18 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl19 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl20 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl21 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl22 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents alarm22 As System.Windows.Forms.Label
    Friend WithEvents alarm21 As System.Windows.Forms.Label
    Friend WithEvents alarm20 As System.Windows.Forms.Label
    Friend WithEvents alarm19 As System.Windows.Forms.Label
    Friend WithEvents alarm18 As System.Windows.Forms.Label
    Friend WithEvents alarm17 As System.Windows.Forms.Label
    Friend WithEvents alarm16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents P1_t03 As System.Windows.Forms.TextBox
    Friend WithEvents P1_t13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These track bars sit next to text boxes with matching names, such as slide_Bell and Bell.
    ''' Nothing in these declarations links the two, so any syncing between a slider and its box has
    ''' to be done by event handlers.
    ''' </summary>
    Friend WithEvents slide_Bell_Delay As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Piro_Opt As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Roll_Ele_Comp As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Back As Infragistics.Win.UltraWinEditors.UltraTrackBar
    ''' <summary>
    ''' slide27 follows no naming pattern of the other sliders. Its text box can't be inferred from
    ''' its name.
    ''' </summary>
    Friend WithEvents slide27 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Bell As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Hiller As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents P1_t24 As System.Windows.Forms.TextBox
    Friend WithEvents Roll_Ele_Comp As System.Windows.Forms.TextBox
    Friend WithEvents Main_10_2_1 As System.Windows.Forms.Label
    Friend WithEvents Main_10_4 As System.Windows.Forms.Label
    Friend WithEvents Bell_Delay As System.Windows.Forms.TextBox
    Friend WithEvents Piro_Opt As System.Windows.Forms.TextBox
    Friend WithEvents Bell As System.Windows.Forms.TextBox
    Friend WithEvents Hiller As System.Windows.Forms.TextBox
    Friend WithEvents Back As System.Windows.Forms.TextBox
    Friend WithEvents Main_10_6 As System.Windows.Forms.Label
    Friend WithEvents Main_10_3 As System.Windows.Forms.Label
    Friend WithEvents Main_10_5 As System.Windows.Forms.Label
    Friend WithEvents Main_10_2 As System.Windows.Forms.Label
    Friend WithEvents Main_10_1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents alarm15 As System.Windows.Forms.Label
    Friend WithEvents alarm14 As System.Windows.Forms.Label
    Friend WithEvents alarm13 As System.Windows.Forms.Label
    Friend WithEvents alarm12 As System.Windows.Forms.Label
    Friend WithEvents alarm11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The yaw sliders and yaw text boxes follow the same name-matching convention as the group
    ''' above. Renaming one side breaks any code that relies on the pairing.
    ''' </summary>
    Friend WithEvents slide_Yaw_Comp As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Yaw_D As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Yaw_I As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Yaw_P As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Yaw_Cmd As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Yaw_Comp As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_D As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_I As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_P As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_Cmd As System.Windows.Forms.TextBox
    Friend WithEvents Main_9_5 As System.Windows.Forms.Label
    Friend WithEvents Main_9_4 As System.Windows.Forms.Label
    Friend WithEvents Main_9_3 As System.Windows.Forms.Label
    Friend WithEvents Main_9_2 As System.Windows.Forms.Label
    Friend WithEvents Main_9_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' An UltraToolTipManager attaches tooltip text to controls per control. Declaring it alone
    ''' shows no tooltip until text is assigned for a control.
    ''' </summary>
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    ''' <summary>
    ''' The numbered LED picture boxes are declared out of numeric order. Code that addresses them
    ''' must use the names, not declaration position.
    ''' </summary>
    Friend WithEvents Pic_led01 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_led03 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_led02 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_led04 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_led06 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_led05 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_led07 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents recall As System.Windows.Forms.Button
    Friend WithEvents Lab_Status As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Main_1_L2 is a RichTextBox, so it can hold formatted text, unlike the plain Label beside it.
    ''' </summary>
    Friend WithEvents Main_1_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_1_L1 As System.Windows.Forms.Label

    ''' <summary>
    ''' These serial settings default to zero values: BaudRate 0, Parity.None, DataBits 0,
    ''' StopBits.None, and a port name of Nothing. A System.IO.Ports.SerialPort rejects a baud rate
    ''' of 0, data bits outside 5 to 8, and StopBits.None. So all of them must be assigned before
    ''' being copied onto a port.
    ''' </summary>
    Private mBaudRate As Integer
    Private mParity As System.IO.Ports.Parity
    Private mDataBit As Integer
    Private mStopbit As System.IO.Ports.StopBits
    Private mPortName As String

    ''' <summary>
    ''' Dim at class level makes these Private instance fields. The strings start as Nothing until
    ''' assigned.
    ''' </summary>
    Dim fname As String
    Dim com_str As String
    ''' <summary>
    ''' Both arrays are Nothing until assigned. Reading Length or indexing them first throws
    ''' NullReferenceException, not an empty-array result.
    ''' </summary>
    Dim recall_dataSep() As String
    Dim instring() As String
    ''' <summary>
    ''' getInfo starts as Nothing. A FileInfo reflects its file's state when first read, so a cached
    ''' instance needs Refresh to see later changes.
    ''' </summary>
    Dim getInfo As System.IO.FileInfo
    Dim file_na As String
    ''' <summary>
    ''' sum is unsigned 16-bit, so it holds 0 to 65535. With VB's default overflow checking, adding
    ''' 1 to 65535 throws OverflowException rather than wrapping to 0. Going below 0 throws the same
    ''' way.
    ''' </summary>
    Dim sum As UInt16

    ''' <summary>
    ''' saFilePathArray is Nothing until assigned, with the same rule as the arrays above.
    ''' </summary>
    Dim saFilePathArray() As String
    ''' <summary>
    ''' Protected makes m_hPort visible to derived forms as well. It starts at 0.
    ''' </summary>
    Protected m_hPort As Integer

    ''' <summary>
    ''' check_update is unsigned like sum. Assigning -1 to it, for example, throws
    ''' OverflowException.
    ''' </summary>
    Private check_update As UInt16

    ''' <summary>
    ''' These strings are Public fields, not properties. Any code holding the form can overwrite
    ''' them, and no event signals a change. Each starts as Nothing until set.
    ''' </summary>
    Public Main_12_1_str_0 As String
    Public Main_12_1_str_1 As String
    Public Main_12_2_str_0 As String
    Public Main_12_2_str_1 As String
    Public Main_12_3_str_0 As String
    Public Main_12_3_str_1 As String
    Public Main_12_4_str_0 As String
    Public Main_12_4_str_1 As String
    ''' <summary>
    ''' The status strings are separate from Lab_Status. Setting one of them does not by itself
    ''' change the label's text.
    ''' </summary>
    Public Lab_Status_R_str As String
    Public Lab_Status_Y_str As String
    Public Lab_Status_Y1_str As String
    Public Lab_Status_G_str As String
    ''' <summary>
    ''' The message-box strings come in pairs of one _tile and one _con field per number, 02 through
    ''' 05.
    ''' </summary>
    Public MSBox_02_tile As String
    Public MSBox_02_con As String
    Public MSBox_03_tile As String
    Public MSBox_03_con As String
    Public MSBox_04_tile As String
    Public MSBox_04_con As String
    Public MSBox_05_tile As String
    Public MSBox_05_con As String
    ''' <summary>
    ''' One Tip_ string exists per name. Nothing here assigns them to UltraToolTipManager1 or to any
    ''' control, so that link must be made in code.
    ''' </summary>
    Public Tip_Roll_Cmd As String
    Public Tip_Roll_P As String
    Public Tip_Roll_I As String
    Public Tip_Roll_D As String
    Public Tip_Roll_EXP_Level As String
    Public Tip_Ele_Cmd As String
    Public Tip_Ele_P As String
    Public Tip_Ele_I As String
    Public Tip_Ele_D As String
    Public Tip_slide32 As String
    Public Tip_Yaw_Cmd As String
    Public Tip_Yaw_P As String
    Public Tip_Yaw_I As String
    Public Tip_Yaw_D As String
    Public Tip_Yaw_Comp As String
    Public Tip_Rud_Acc As String
    Public Tip_Rud_Acc_2 As String
    Public Tip_Hiller As String
    Public Tip_Bell As String
    Public Tip_Back As String
    Public Tip_Roll_Ele_Comp As String
    Public Tip_Piro_Opt As String
    Public Tip_Bell_Delay As String
    Public Tip_PB_3 As String
    Public Tip_PB_4 As String
    Public Tip_Exper As String
    Public Tip_Normal As String
    Public Tip_Beginner As String
    Public Tip_User As String
    Public Tip_Write As String
    Public Tip_Read As String
    Public Tip_Pitch_Compensate As String
    Public Tip_connect As String
    Public Tip_pro As String
    Public Tip_rec As String
    Public Tip_open As String
    Public Tip_save As String
    Public Tip_setting As String
    Public Tip_net_update As String
    ''' <summary>
    ''' These Tip_ fields name items such as rates, gains, limits and reverse flags. No control in
    ''' this declaration list bears those names, so no control pairing can be read from them here.
    ''' </summary>
    Public Tip_Pit_Rate As String
    Public Tip_Roll_Rate As String
    Public Tip_Ele_Rate As String
    Public Tip_Yaw_Rate As String
    Public Tip_RPM_Gain As String
    Public Tip_Ail_Limit As String
    Public Tip_CCPM_Normal As String
    Public Tip_Digital As String
    Public Tip_E250 As String
    Public Tip_Ele_Gain As String
    Public Tip_Ele_Limit As String
    Public Tip_Ele_Rev As String
    Public Tip_Half_PWM As String
    Public Tip_Roll_Gain As String
    Public Tip_Roll_Rev As String
    Public Tip_Version As String
    Public Tip_Yaw_Dly As String
    Public Tip_Yaw_Gain As String
    Public Tip_Yaw_LLimit As String
    Public Tip_Yaw_Rev As String
    Public Tip_Yaw_RLimit As String

End Class
