<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents alarm09 As System.Windows.Forms.Label
    Friend WithEvents alarm08 As System.Windows.Forms.Label
    Friend WithEvents alarm07 As System.Windows.Forms.Label
    Friend WithEvents alarm06 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents net_update As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls on the shared controls page appear on every tab of Main_Group. Controls on an
    ''' UltraTabPageControl appear only on that one tab.
    ''' </summary>
    Friend WithEvents Main_Group As Infragistics.Win.UltraWinTabControl.UltraTabControl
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
    Friend WithEvents slide_Bell_Delay As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Piro_Opt As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Roll_Ele_Comp As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Back As Infragistics.Win.UltraWinEditors.UltraTrackBar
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
    ''' A control's Infragistics tooltip is reached through GetUltraToolTip on this manager. The
    ''' Tip_ strings are plain text and show nothing until assigned there.
    ''' </summary>
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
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
    Friend WithEvents Main_1_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_1_L1 As System.Windows.Forms.Label

    ''' <summary>
    ''' These start as 0 and Nothing. SerialPort rejects a BaudRate of 0, DataBits outside 5 to 8
    ''' and StopBits.None, which is the enum's 0, with ArgumentOutOfRangeException. All of them need
    ''' real values before they are copied onto the port. Parity 0 is Parity.None, which the port
    ''' accepts.
    ''' </summary>
    Private mBaudRate As Integer
    Private mParity As System.IO.Ports.Parity
    Private mDataBit As Integer
    Private mStopbit As System.IO.Ports.StopBits
    Private mPortName As String

    ''' <summary>
    ''' Dim at class level declares a Private field, the same as the Private members above. String
    ''' fields start as Nothing. VB's = operator and Len accept Nothing without error, but member
    ''' calls such as .Split, .Trim or .Length throw NullReferenceException. String.IsNullOrEmpty
    ''' covers both cases.
    ''' </summary>
    Dim fname As String
    Dim com_str As String
    ''' <summary>
    ''' Array fields of this form are Nothing until assigned. Reading Length, an element or UBound
    ''' throws, so a read that can come before the array is filled has to test for Nothing first.
    ''' </summary>
    Dim recall_dataSep() As String
    Dim instring() As String
    ''' <summary>
    ''' Nothing until a FileInfo is created. FileInfo caches the file's attributes when they are
    ''' first read, so Exists and Length can be stale after the file changes on disk until Refresh
    ''' is called.
    ''' </summary>
    Dim getInfo As System.IO.FileInfo
    Dim file_na As String
    ''' <summary>
    ''' UInt16 holds 0 to 65535. VB checks integer overflow unless the project turns that off, so
    ''' 65535 + 1 throws OverflowException instead of wrapping to 0. A total that has to wrap needs
    ''' a wider type and a mask such as And &amp;HFFFF.
    ''' </summary>
    Dim sum As UInt16

    Dim saFilePathArray() As String
    ''' <summary>
    ''' Protected makes this the only field of the form that a derived form can see. The other
    ''' fields here are Private or Public.
    ''' </summary>
    Protected m_hPort As Integer

    ''' <summary>
    ''' Also unsigned 16-bit. Under the same overflow checks, going below 0 throws, so a countdown
    ''' must stop at 0 and a sum must stay at or under 65535.
    ''' </summary>
    Private check_update As UInt16

    ''' <summary>
    ''' These text fields are Public so code outside this form can set the text for each language.
    ''' Each one starts as Nothing. Assigned to a control's Text, Nothing shows as blank, so every
    ''' field needs a value in every language before it is shown.
    ''' </summary>
    Public Main_12_1_str_0 As String
    Public Main_12_1_str_1 As String
    Public Main_12_2_str_0 As String
    Public Main_12_2_str_1 As String
    Public Main_12_3_str_0 As String
    Public Main_12_3_str_1 As String
    Public Main_12_4_str_0 As String
    Public Main_12_4_str_1 As String
    Public Lab_Status_R_str As String
    Public Lab_Status_Y_str As String
    Public Lab_Status_Y1_str As String
    Public Lab_Status_G_str As String
    Public MSBox_02_tile As String
    Public MSBox_02_con As String
    Public MSBox_03_tile As String
    Public MSBox_03_con As String
    Public MSBox_04_tile As String
    Public MSBox_04_con As String
    Public MSBox_05_tile As String
    Public MSBox_05_con As String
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
