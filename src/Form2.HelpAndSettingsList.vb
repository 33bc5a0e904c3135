' Drives Form2's hover help images and its drop-down list of saved setting files. Pointing at a
' control puts a matching image in PictureBox29, and leaving puts back a default. For E250,
' PictureBox2 also changes. Opening ComboBox2 calls subGetFolderAllTxtFileName to rescan a folder,
' adds any .txt names not yet listed and drops names whose file has gone; the first two entries
' are never touched. Choosing an entry either calls recall_Click or builds a path in fname and
' calls Open_setting_Click. Culture_Tw copies the Tw resource strings into control captions and
' into string fields that the rest of the form reads.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading.Thread
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the PictureBox2 image from the two possible E250 captions; any other caption leaves
    ''' PictureBox2 unchanged, while PictureBox29 is always set.
    ''' </summary>
    Private Sub _3G16_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E250.MouseHover
        If E250.Text = "大" Then
            PictureBox2.Image = My.Resources._3g_g05
        End If
        If E250.Text = "小" Then
            PictureBox2.Image = My.Resources._3g_r05
        End If
        PictureBox29.Image = My.Resources.icon_6_16
    End Sub

    ''' <summary>
    ''' Leaving Main_12_16 restores the same default pair of images as leaving E250.
    ''' </summary>
    Private Sub Label72_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_12_16.MouseLeave
        Call reload_ini_pic()

    End Sub

    Private Sub _3G16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E250.MouseLeave
        Call reload_ini_pic()
    End Sub
    '---------mouse leave -will reload_ini_pic  ------ ''
    Sub reload_ini_pic()
        PictureBox2.Image = My.Resources._3g_00
        PictureBox29.Image = My.Resources.icon_6_0
    End Sub
    ''' <summary>
    ''' These tab handlers have no Handles clause, so they run only where they are attached to
    ''' events; each hover shows that tab's icon, and each leave clears PictureBox29 to no image
    ''' rather than to a default.
    ''' </summary>
    Private Sub TabPage01_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = My.Resources.icon_1_0

    End Sub
    Private Sub TabPage01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = Nothing
    End Sub
    Private Sub TabPage02_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = My.Resources.icon_2_0
    End Sub
    Private Sub TabPage02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = Nothing
    End Sub
    Private Sub TabPage03_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = My.Resources.icon_3_0
    End Sub
    Private Sub TabPage03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = Nothing
    End Sub
    Private Sub TabPage04_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = My.Resources.icon_4_0
    End Sub
    Private Sub TabPage04_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = Nothing
    End Sub
    Private Sub TabPage4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = My.Resources.icon_5_0
    End Sub
    Private Sub TabPage4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = Nothing
    End Sub
    Private Sub TabPage1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = My.Resources.icon_6_0
    End Sub
    Private Sub TabPage1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox29.Image = Nothing
    End Sub
    ''' <summary>
    ''' Common leave action for the button row: each hover below shows its own right_N image, and
    ''' leaving always returns to right_0.
    ''' </summary>
    Sub right_reload()
        PictureBox29.Image = My.Resources.right_0

    End Sub
    Private Sub connectBtn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles connectBtn.MouseHover
        PictureBox29.Image = My.Resources.right_1

    End Sub

    Private Sub connectBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles connectBtn.MouseLeave
        Call right_reload()
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseHover
        PictureBox29.Image = My.Resources.right_2

    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        Call right_reload()
    End Sub

    Private Sub Pro_value_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pro_value.MouseHover
        PictureBox29.Image = My.Resources.right_3

    End Sub

    Private Sub Pro_value_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pro_value.MouseLeave
        Call right_reload()
    End Sub
    Private Sub rec_setting_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rec_setting.MouseHover
        PictureBox29.Image = My.Resources.right_4

    End Sub

    Private Sub rec_setting_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rec_setting.MouseLeave
        Call right_reload()
    End Sub
    Private Sub Open_setting_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Open_setting.MouseHover
        PictureBox29.Image = My.Resources.right_5

    End Sub

    Private Sub Open_setting_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Open_setting.MouseLeave
        Call right_reload()
    End Sub

    Private Sub Save_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.MouseHover
        PictureBox29.Image = My.Resources.right_6

    End Sub

    Private Sub Save_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.MouseLeave
        Call right_reload()
    End Sub

    Private Sub ComboBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.MouseHover
        PictureBox29.Image = My.Resources.right_7

    End Sub

    Private Sub ComboBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.MouseLeave
        Call right_reload()
    End Sub
    Private Sub net_update_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles net_update.MouseHover
        PictureBox29.Image = My.Resources.right_8

    End Sub

    Private Sub net_update_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles net_update.MouseLeave
        Call right_reload()
    End Sub
    ''' <summary>
    ''' Fills tmpStrArray with the full paths of files in FolderPath whose extension is .txt in any
    ''' letter case, and sets the shared flg_file_exit to say whether any were found. Example:
    ''' a.txt, b.TXT and c.log give an array of 3, two matches (j = 2), then a trim to indexes 0 and
    ''' 1. If the folder has files but none match, the trim to -1 leaves a zero-length array. If the
    ''' folder is empty, the array keeps its old contents. If the folder does not exist, GetFiles
    ''' throws and nothing here catches it.
    ''' </summary>
    Private Sub subGetFolderAllTxtFileName(ByVal FolderPath As String, ByRef tmpStrArray() As String)
        Dim i As Integer
        Dim fileExtention As String

        Dim dir = New System.IO.DirectoryInfo(FolderPath)
        Dim files() As System.IO.FileInfo = dir.GetFiles()  'get all files in the specified directory

        ' sub initialization
        'set up tmp string array for saving folder all  txt files full path
        '--------------------------------------------------------------------------------

        If files.Length > 0 Then
            '"files" has file information and file count > 0
            '------------------------------------------------------------------------------
            ReDim tmpStrArray(files.GetUpperBound(0))       'redimension tmp string array
            ' j counts matches and is also the next free slot, so matched paths stay packed at the
            ' front of the array in directory order.
            Dim j As Integer                                'counter
            For i = 0 To files.GetUpperBound(0)             'scan all file
                fileExtention = files(i).Extension          'get file extention
                ' ToLower makes ".TXT" and ".Txt" match too.
                If fileExtention.ToLower() = ".txt" Then    'check is txt file or not
                    j += 1                                  'count txt file number
                    tmpStrArray(j - 1) = files(i).FullName  'save txt full path into tmp string array
                End If
            Next
            ' Preserve keeps the j paths already stored and cuts off the unused tail slots sized
            ' for non-matching files.
            ReDim Preserve tmpStrArray(j - 1)               'finally redimension tmp string array
            ' Read by ComboBox2_MouseClick to choose between syncing the list and clearing it.
            flg_file_exit = (j > 0)
        Else
            flg_file_exit = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Any exception from Close is discarded, so callers get no sign of whether the port actually
    ''' closed.
    ''' </summary>
    Public Sub rs232close()
        Try                                            'if connection was build 
            SerialPort.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keeps ComboBox2 in step with the .txt files in file_na, leaving entries 0 and 1 alone. It
    ''' handles both MouseClick and MouseUp, so one click can run it twice; the duplicate check
    ''' stops the second run from adding names again. The first pass adds missing names. The second
    ''' pass removes listed names that no longer have a file.
    ''' </summary>
    Private Sub ComboBox2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox2.MouseClick, ComboBox2.MouseUp

        Call subGetFolderAllTxtFileName(file_na, saFilePathArray)

        Dim Flg_chk_click_file As Boolean
        Dim k As Int16 = 0
        Dim m As UInt32 = 0

        ' Only runs when the scan found at least one .txt file; otherwise saFilePathArray may hold
        ' stale paths from an earlier call.
        If flg_file_exit = True Then
            ' One bare file name per path, indexed the same as saFilePathArray.
            Dim sfname(saFilePathArray.Length - 1) As String
            For m = 0 To sfname.GetUpperBound(0)
                ' InStrRev gives the 1-based position of the last path separator. For example,
                ' "C:\My_setting\hover.txt" has length 23 and its last "\" at 14, so Right(…, 9)
                ' gives "hover.txt" and the Replace leaves "hover".
                k = InStrRev(saFilePathArray(m), Path.DirectorySeparatorChar)
                sfname(m) = Replace(Microsoft.VisualBasic.Right(saFilePathArray(m), saFilePathArray(m).Length - k), ".txt", "", Compare:=CompareMethod.Text)
                ' Reset for each file name, then set if any list entry from index 2 onward already
                ' equals it.
                Flg_chk_click_file = False

                For i As Int32 = 2 To ComboBox2.Items.Count - 1 Step 1
                    If sfname(m) = ComboBox2.Items(i) Then
                        Flg_chk_click_file = True
                    End If
                Next
                If Flg_chk_click_file = False Then
                    ' Files named rev or log are never offered, even though they sit in the same
                    ' folder.
                    If sfname(m) = "rev" Or sfname(m) = "log" Then
                        Continue For
                    End If

                    ComboBox2.Items.Add(sfname(m))
                End If
            Next
        End If

        ' Rescans rather than reusing the first pass, then rebuilds the bare names so the removal
        ' check compares against the current folder.
        Call subGetFolderAllTxtFileName(file_na, saFilePathArray)
        If flg_file_exit = True Then
            Dim sfname(saFilePathArray.Length - 1) As String
            k = 0
            m = 0
            For m = 0 To sfname.GetUpperBound(0)
                k = InStrRev(saFilePathArray(m), Path.DirectorySeparatorChar)
                sfname(m) = Replace(Microsoft.VisualBasic.Right(saFilePathArray(m), saFilePathArray(m).Length - k), ".txt", "", Compare:=CompareMethod.Text)
            Next
            ' sr collects the indexes of stale entries; its 101 slots bound how many stale entries
            ' one call can record. h starts at 0 and counts them.
            Dim sr(100) As UInt16
            Dim h As UInt16
            Dim flg_check_chk As Boolean
            For z As UInt16 = 2 To ComboBox2.Items.Count - 1 Step 1
                flg_check_chk = False
                For x As UInt16 = 0 To sfname.GetUpperBound(0) Step 1
                    ' An entry counts as stale only if it matches none of the current file names;
                    ' rev and log are still in sfname here, so they never mark anything stale.
                    If ComboBox2.Items(z) = sfname(x) Then
                        flg_check_chk = True
                    End If
                Next
                If flg_check_chk = False Then
                    sr(h) = z
                    h = h + 1
                End If

            Next
            If h >= 1 Then
                ' Removes from the highest collected index down, so each removal leaves the lower
                ' indexes still in sr pointing at the same items.
                For t As Int16 = h - 1 To 0 Step -1
                    ComboBox2.Items.Remove(ComboBox2.Items(sr(t)))
                Next
            End If
        Else
            ' No .txt files at all: every entry after the first two is removed, again from the end
            ' so the indexes stay valid.
            Dim iLastIndex As Int16
            iLastIndex = ComboBox2.Items.Count
            ' A count of 2 means only the fixed entries remain, so there is nothing to remove.
            If iLastIndex = 2 Then
                Exit Sub
            Else
                For g As Int16 = iLastIndex - 1 To 2 Step -1
                    ComboBox2.Items.RemoveAt(g)
                Next
            End If
        End If

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Indexes 0 and 1 are the fixed entries, and both lead to recall_Click.
        If ComboBox2.SelectedIndex = 0 Then
            recall_Click(sender, e)
        ElseIf ComboBox2.SelectedIndex = 1 Then
            recall_Click(sender, e)
        Else
            ' When the selection is cleared, SelectedIndex is -1 and SelectedItem is Nothing,
            ' which VB treats as equal to "". That case therefore exits here too, along with a
            ' blank entry.
            If ComboBox2.SelectedItem = "" Then
                Exit Sub
            Else
                ' The path is always built under C:\My_setting\ from the shown name plus .txt.
                ' Example: choosing "hover" gives C:\My_setting\hover.txt.
                fname = "C:\My_setting\" + ComboBox2.SelectedItem + ".txt"
                ' flg_from_combobox is True only while Open_setting_Click runs from this handler,
                ' and it is reset right after the call returns.
                flg_from_combobox = True
                Open_setting_Click(sender, e)
                flg_from_combobox = False
            End If
        End If

    End Sub

    Private Sub net_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles net_update.Click
        ' Hands the web address to the operating system, which opens it with the default handler
        ' for that link.
        System.Diagnostics.Process.Start("http://www.heli-vendor.example/updates/3g_update/3g_update.html")

    End Sub

#Region "Culture"
    ''' <summary>
    ''' Sets the seven Main_Group tab captions in index order. Tabs 1 to 6 take resources 06 to 11,
    ''' so the resource numbers do not match the tab positions.
    ''' </summary>
    Private Sub Culture_Tw()
        Main_Group.Tabs.Item(0).Text = My.Resources.Tw.Main_group_01
        Main_Group.Tabs.Item(1).Text = My.Resources.Tw.Main_group_06
        Main_Group.Tabs.Item(2).Text = My.Resources.Tw.Main_group_07
        Main_Group.Tabs.Item(3).Text = My.Resources.Tw.Main_group_08
        Main_Group.Tabs.Item(4).Text = My.Resources.Tw.Main_group_09
        Main_Group.Tabs.Item(5).Text = My.Resources.Tw.Main_group_10
        Main_Group.Tabs.Item(6).Text = My.Resources.Tw.Main_group_11

        ' Visible control captions come first; the later assignments only fill string fields that
        ' other code shows.
        Main_1_L1.Text = My.Resources.Tw.Main_1_L1
        Main_1_L2.Text = My.Resources.Tw.Main_1_L2
        Main_7_1.Text = My.Resources.Tw.Main_7_1
        Main_7_2.Text = My.Resources.Tw.Main_7_2
        Main_7_3.Text = My.Resources.Tw.Main_7_3
        Main_7_4.Text = My.Resources.Tw.Main_7_4
        Main_7_5.Text = My.Resources.Tw.Main_7_5
        Main_8_1.Text = My.Resources.Tw.Main_8_1
        Main_8_2.Text = My.Resources.Tw.Main_8_2
        Main_8_3.Text = My.Resources.Tw.Main_8_3
        Main_8_4.Text = My.Resources.Tw.Main_8_4
        Main_8_5.Text = My.Resources.Tw.Main_8_5
        Main_9_1.Text = My.Resources.Tw.Main_9_1
        Main_9_2.Text = My.Resources.Tw.Main_9_2
        Main_9_3.Text = My.Resources.Tw.Main_9_3
        Main_9_4.Text = My.Resources.Tw.Main_9_4
        Main_9_5.Text = My.Resources.Tw.Main_9_5
        Main_10_1.Text = My.Resources.Tw.Main_10_1
        Main_10_2.Text = My.Resources.Tw.Main_10_2
        Main_10_2_1.Text = My.Resources.Tw.Main_10_2_1
        Main_10_3.Text = My.Resources.Tw.Main_10_3
        Main_10_4.Text = My.Resources.Tw.Main_10_4
        Main_10_5.Text = My.Resources.Tw.Main_10_5
        Main_10_6.Text = My.Resources.Tw.Main_10_6
        Main_11_1.Text = My.Resources.Tw.Main_11_1
        Main_11_2.Text = My.Resources.Tw.Main_11_2
        Main_11_3.Text = My.Resources.Tw.Main_11_3
        Main_11_4.Text = My.Resources.Tw.Main_11_4
        Main_12_1.Text = My.Resources.Tw.Main_12_1
        Main_12_10.Text = My.Resources.Tw.Main_12_10
        Main_12_11.Text = My.Resources.Tw.Main_12_11
        Main_12_12.Text = My.Resources.Tw.Main_12_12
        Main_12_13.Text = My.Resources.Tw.Main_12_13
        Main_12_14.Text = My.Resources.Tw.Main_12_14
        Main_12_15.Text = My.Resources.Tw.Main_12_15
        Main_12_16.Text = My.Resources.Tw.Main_12_16
        Main_12_2.Text = My.Resources.Tw.Main_12_2
        Main_12_3.Text = My.Resources.Tw.Main_12_3
        Main_12_4.Text = My.Resources.Tw.Main_12_4
        Main_12_5.Text = My.Resources.Tw.Main_12_5
        Main_12_6.Text = My.Resources.Tw.Main_12_6
        Main_12_7.Text = My.Resources.Tw.Main_12_7
        Main_12_8.Text = My.Resources.Tw.Main_12_8
        Main_12_9.Text = My.Resources.Tw.Main_12_9

        ' These paired _str_0 and _str_1 fields hold two alternative texts for each of the four
        ' labels, ready for code elsewhere to pick from.
        Main_12_1_str_0 = My.Resources.Tw.Main_12_1_str_0
        Main_12_1_str_1 = My.Resources.Tw.Main_12_1_str_1
        Main_12_2_str_0 = My.Resources.Tw.Main_12_2_str_0
        Main_12_2_str_1 = My.Resources.Tw.Main_12_2_str_1
        Main_12_3_str_0 = My.Resources.Tw.Main_12_3_str_0
        Main_12_3_str_1 = My.Resources.Tw.Main_12_3_str_1
        Main_12_4_str_0 = My.Resources.Tw.Main_12_4_str_0
        Main_12_4_str_1 = My.Resources.Tw.Main_12_4_str_1
        '----------------Botton------------'
        connectBtn.Text = My.Resources.Tw.Btn_conn
        Pro_value.Text = My.Resources.Tw.Btn_pro
        rec_setting.Text = My.Resources.Tw.Btn_rec
        Open_setting.Text = My.Resources.Tw.Btn_open
        Save.Text = My.Resources.Tw.Btn_save
        net_update.Text = My.Resources.Tw.Btn_update


        '------------------Botton_String-------------'
        Lab_Status_R_str = My.Resources.Tw.Lab_Status_R
        ' Status texts are stored rather than shown, so a status label only changes when code
        ' elsewhere assigns one of them.
        Lab_Status_Y_str = My.Resources.Tw.Lab_Status_Y
        Lab_Status_Y1_str = My.Resources.Tw.Lab_Status_Y1
        Lab_Status_G_str = My.Resources.Tw.Lab_Status_G

        '---------------MSBox_string --------------'
        MSBox_02_tile = My.Resources.Tw.MSBox_02_t
        ' Title and content strings are set in pairs for each message box, 02 to 05.
        MSBox_02_con = My.Resources.Tw.MSBox_02_con

        MSBox_03_tile = My.Resources.Tw.MSBox_03_t
        MSBox_03_con = My.Resources.Tw.MSBox_03_con

        MSBox_04_tile = My.Resources.Tw.MSBox_04_t
        MSBox_04_con = My.Resources.Tw.MSBox_04_con


        MSBox_05_tile = My.Resources.Tw.MSBox_05_t
        MSBox_05_con = My.Resources.Tw.MSBox_05_con

        '-----------------------Tip------------------'
        Tip_Roll_Cmd = My.Resources.Tw.Tip_Roll_Cmd
        ' Tooltip texts for the roll controls; the elevator, yaw and other groups that follow use
        ' the same pattern.
        Tip_Roll_P = My.Resources.Tw.Tip_Roll_P
        Tip_Roll_I = My.Resources.Tw.Tip_Roll_I
        Tip_Roll_D = My.Resources.Tw.Tip_Roll_D
        Tip_Roll_EXP_Level = My.Resources.Tw.Tip_Roll_EXP_Level


        Tip_Ele_Cmd = My.Resources.Tw.Tip_Ele_Cmd
        Tip_Ele_P = My.Resources.Tw.Tip_Ele_P
        Tip_Ele_I = My.Resources.Tw.Tip_Ele_I
        Tip_Ele_D = My.Resources.Tw.Tip_Ele_D
        Tip_slide32 = My.Resources.Tw.Tip_slide32


        Tip_Yaw_Cmd = My.Resources.Tw.Tip_Yaw_Cmd
        Tip_Yaw_P = My.Resources.Tw.Tip_Yaw_P
        Tip_Yaw_I = My.Resources.Tw.Tip_Yaw_I
        Tip_Yaw_D = My.Resources.Tw.Tip_Yaw_D
        Tip_Yaw_Comp = My.Resources.Tw.Tip_Yaw_Comp
        Tip_Rud_Acc_2 = My.Resources.Tw.Tip_Rud_Acc_2


        Tip_Hiller = My.Resources.Tw.Tip_Hiller
        Tip_Bell = My.Resources.Tw.Tip_Bell
        Tip_Pitch_Compensate = My.Resources.Tw.Tip_Pitch_Compensate
        Tip_Back = My.Resources.Tw.Tip_Back
        Tip_Roll_Ele_Comp = My.Resources.Tw.Tip_Roll_Ele_Comp
        Tip_Piro_Opt = My.Resources.Tw.Tip_Piro_Opt
        Tip_Bell_Delay = My.Resources.Tw.Tip_Bell_Delay
        Tip_PB_3 = My.Resources.Tw.Tip_PB_3
        Tip_PB_4 = My.Resources.Tw.Tip_PB_4


        ' Tooltip texts for the buttons. Tip_net_update comes from the resource named Tip_update,
        ' the only tooltip here whose field and resource names differ.
        Tip_connect = My.Resources.Tw.Tip_connect
        Tip_pro = My.Resources.Tw.Tip_pro

        Tip_Read = My.Resources.Tw.Tip_Read

        Tip_open = My.Resources.Tw.Tip_open
        Tip_save = My.Resources.Tw.Tip_save
        Tip_setting = My.Resources.Tw.Tip_setting
        Tip_net_update = My.Resources.Tw.Tip_update

        Tip_Pit_Rate = My.Resources.Tw.Tip_Pit_Rate
        Tip_Roll_Rate = My.Resources.Tw.Tip_Roll_Rate
        Tip_Ele_Rate = My.Resources.Tw.Tip_Ele_Rate
        Tip_Yaw_Rate = My.Resources.Tw.Tip_Yaw_Rate
        Tip_RPM_Gain = My.Resources.Tw.Tip_RPM_Gain
        Tip_Ail_Limit = My.Resources.Tw.Tip_Ail_Limit
        Tip_Roll_Gain = My.Resources.Tw.Tip_Roll_Gain

        Tip_Ele_Limit = My.Resources.Tw.Tip_Ele_Limit
        Tip_Ele_Gain = My.Resources.Tw.Tip_Ele_Gain

        Tip_Yaw_LLimit = My.Resources.Tw.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = My.Resources.Tw.Tip_Yaw_RLimit
        Tip_Yaw_Dly = My.Resources.Tw.Tip_Yaw_Dly
        Tip_Yaw_Gain = My.Resources.Tw.Tip_Yaw_Gain

        Tip_Roll_Rev = My.Resources.Tw.Tip_Roll_Rev
        Tip_Ele_Rev = My.Resources.Tw.Tip_Ele_Rev
        Tip_CCPM_Normal = My.Resources.Tw.Tip_CCPM_Normal
        Tip_Version = My.Resources.Tw.Tip_Version
        Tip_Half_PWM = My.Resources.Tw.Tip_Half_PWM
        Tip_Digital = My.Resources.Tw.Tip_Digital
        Tip_Yaw_Rev = My.Resources.Tw.Tip_Yaw_Rev

        ' E250's tooltip text, set last; the order of assignments in this routine does not matter
        ' because none of them reads another.
        Tip_E250 = My.Resources.Tw.Tip_E250
    End Sub

#End Region


End Class
