' Runs Form2's start-up, its serial handshake and its close. Load hides the diagnostic controls,
' applies the chosen language, runs a one-time helper program, recalls settings with factory_flg
' raised, lists the .txt names from C:\My_setting and restores four check boxes from rev.txt;
' FormClosing writes those boxes back in the same order. connectBtn_Click finds the COM number
' through the FT_ calls, polls the device at 600 baud, then moves to 38400 through
' change_rate_38400 before rec_data. The mPortName, mBaudRate, mParity, mDataBit and mStopbit
' fields are shared by every port-opening method.
Imports System.IO

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A new instance is assigned on every rate change, so WithEvents handlers always attach to the
    ''' current port object.
    ''' </summary>
    Private WithEvents SerialPort As System.IO.Ports.SerialPort

    ''' <summary>
    ''' Saves the check boxes and closes the port and Form0; when color_check fails and the user
    ''' answers no, the close is cancelled and the connection is rebuilt. Any exception inside the
    ''' Try is swallowed and the form still closes.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim SS As String
        ' The order 1,3,2,4 matches READ(0)..READ(3) in Form2_Load; for example
        ' "True,False,True,False".
        SS = CheckBox1.Checked.ToString + "," + CheckBox3.Checked.ToString + "," + CheckBox2.Checked.ToString + "," + CheckBox4.Checked.ToString

        System.IO.File.WriteAllText("C:\My_setting\MiteTor\rev.txt", SS)

        Try
            If (color_check() = True) Then
            Else

                msgbox_num = 3
                Form_CH_Msg_01.MSBox_Title.Text = MSBox_03_tile
                Form_CH_Msg_01.MSBox.Text = MSBox_03_con
                Form_CH_Msg_01.ShowDialog()

                ' Cancelling the close keeps the form open, and connectBtn_Click then reopens the
                ' port from scratch at 600 baud.
                If Form_CH_Msg_01.msg_yes_no = False Then
                    e.Cancel = True
                    SerialPort.Close()
                    connectBtn_Click(sender, e)
                    Exit Sub
                End If

            End If
            SerialPort.Close()
            Form0.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim READ() As String
        Dim SE As String
        ' These controls start hidden; connectBtn_Click still writes its log into TextBox1 while
        ' it is invisible.
        Label9.Visible = False
        Label33.Visible = False
        P1_t04.Visible = False
        Check_Sum.Visible = False
        Label26.Visible = False
        Label53.Visible = False
        P2_20.Visible = False
        P2_start.Visible = False
        Label2.Visible = False
        TextBox1.Visible = False
        stop_conti.Visible = False
        P1_t03.Visible = False
        P1_t13.Visible = False
        Label28.Visible = False
        Label27.Visible = False
        P1_send_re.Visible = False
        P1_read_re.Visible = False
        Pic_led01.Visible = False
        Pic_led02.Visible = False
        Pic_led03.Visible = False
        Pic_led04.Visible = False
        Pic_led05.Visible = False
        Pic_led06.Visible = False
        Pic_led07.Visible = False
        TextBox2.Visible = False
        ComPortComboBox.Visible = False
        recall.Visible = False

        ' Values 1 to 9 pick a culture; any other value leaves the designer texts unchanged.
        Select Case Form0.lang_select
            Case 1  '台灣繁體
                Culture_Tw()
            Case 2  '英文
                Culture_En()
            Case 3  '德文
                Culture_Ge()
            Case 4  '簡體中文
                Culture_Cn()
            Case 5  '日文
                Culture_Ja()
            Case 6  '法文
                Culture_Fr()
            Case 7  '波蘭文
                Culture_Pl()
            Case 8  '韓文
                Culture_Ko()
            Case 9  '泰文
                Culture_Th()
        End Select

        Lab_Status.Text = Lab_Status_R_str
        Lab_Status.ForeColor = Color.Red
        InitializeToolTips()
        Dim LOG_V As String


        ' log.txt is a first-run flag: content "0" starts CDM20600.exe hidden, without waiting,
        ' and writes 1 so later loads skip it.
        LOG_V = File.ReadAllText("C:\My_setting\MiteTor\log.txt")


        If LOG_V = 0 Then
            Shell("CDM20600.exe", AppWinStyle.Hide)
            File.WriteAllText("C:\My_setting\MiteTor\log.txt", 1)
        End If


        ' factory_flg is True only for the length of this recall_Click call and is lowered right
        ' after it.
        factory_flg = True

        recall_Click(sender, e)

        factory_flg = False

        getInfo = My.Computer.FileSystem.GetFileInfo("3G V3.0.exe")
        file_na = "C:\My_setting"

        subGetFolderAllTxtFileName(file_na, saFilePathArray)

        ' The name list is built only when flg_file_exit is True after the folder scan.
        If flg_file_exit = True Then

            Dim SLA1() As String

            Dim SP As Short

            Dim I As UInteger

            ReDim SLA1(saFilePathArray.Length - 1)

            SP = 0

            For I = 0 To SLA1.GetUpperBound(0)

                ' Strips the folder and ".txt": for "C:\My_setting\abc.txt" the last separator is at
                ' 14, Right keeps 21 - 14 = 7 chars, "abc.txt", giving "abc".
                SP = InStrRev(saFilePathArray(I), Path.DirectorySeparatorChar)

                ' Text comparison also strips ".TXT", and every occurrence is removed, so
                ' "a.txt.txt" becomes "a".
                SLA1(I) = Replace(Microsoft.VisualBasic.Right(saFilePathArray(I), saFilePathArray(I).Length - SP), ".txt", "", Compare:=CompareMethod.Text)

                ComboBox2.Items.Add(SLA1(I))

            Next I


        End If

        ' rev.txt must hold at least four comma-separated fields, each readable as a Boolean, or
        ' the READ checks below throw.
        SE = File.ReadAllText("C:\My_setting\MiteTor\rev.txt")

        READ = SE.Split(",".ToCharArray)

        If READ(0) = False Then
            CheckBox1.Checked = False
        End If

        If READ(0) = True Then
            CheckBox1.Checked = True
        End If

        If READ(1) = False Then
            CheckBox3.Checked = False
        End If

        If READ(1) = True Then
            CheckBox3.Checked = True
        End If

        If READ(2) = False Then
            CheckBox2.Checked = False
        End If

        If READ(2) = True Then
            CheckBox2.Checked = True
        End If

        If READ(3) = False Then
            CheckBox4.Checked = False
        End If

        If READ(3) = True Then
            CheckBox4.Checked = True
        End If

        ' Both buttons stay disabled until a connection is made; the timeout path in
        ' connectBtn_Click disables them again.
        Pro_value.Enabled = False
        rec_setting.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens the link at 600 baud, waits for the device's "G", sends "#K", and on a second "G"
    ''' reopens at 38400 and reads the device data.
    ''' </summary>
    Private Sub connectBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles connectBtn.Click

        Dim lacValue As Short
        Dim sRecv As String
        Dim i As Integer
        Dim A As FT_STATUS

        ' Device index 0 is opened only to learn its COM number; FT_Close releases it so
        ' SerialPort can open the same port.
        A = FT_Open(0, m_hPort)

        If A <> FT_STATUS.FT_OK Then

            MsgBox("請將3G Updater插入USB埠，按下「連線」，再試一次")
            Exit Sub
        End If


        FT_GetComPortNumber(m_hPort, lacValue)

        mPortName = "COM" + lacValue.ToString()


        FT_Close(m_hPort)

        Try
            mBaudRate = 600
            mParity = IO.Ports.Parity.None
            mDataBit = 8
            mStopbit = IO.Ports.StopBits.One
            SerialPort = New System.IO.Ports.SerialPort(mPortName, mBaudRate, mParity, mDataBit, mStopbit)
            SerialPort.Encoding = System.Text.Encoding.ASCII

            ' The instance is new, so IsOpen is normally False; the Else branch's End stops the
            ' whole program.
            If Not SerialPort.IsOpen Then
                SerialPort.Open()

                TextBox1.Text = ""
                TextBox1.Text &= mPortName & "" & " " & " Opened.  BaudRate: 600" & ControlChars.CrLf

                Textbox1New()

            Else
                End
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            working = True
            TextBox1.Text &= "Searcheing..." & ControlChars.CrLf
            ' Throws away any bytes buffered before polling starts, so an old "G" cannot end the
            ' loop.
            SerialPort.ReadExisting()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub

        End Try

        P6box_flg = True

        ' rec_setting_Click runs before polling, while the port is still at 600 baud.
        rec_setting_Click(sender, e)

        Try
            ' Sends "$" every 500 ms until one read returns exactly "G"; a read with "G" among
            ' other characters does not end the loop. After 6 s the link is closed and both
            ' buttons are disabled.
            Dim StartTime As Integer = Environment.TickCount
            Do
                ' The division is floating-point: 6001 ms gives 6.001 > 6, so the timeout fires
                ' just past 6 s.
                If ((Environment.TickCount - StartTime) / 1000) > 6 Then
                    PictureBox6.Image = My.Resources.v3_light_r
                    PictureBox6.BackgroundImageLayout = ImageLayout.Stretch
                    Lab_Status.Text = Lab_Status_R_str : Lab_Status.ForeColor = Color.Red
                    rs232close()
                    Pro_value.Enabled = False
                    rec_setting.Enabled = False
                    Exit Sub
                End If
                SerialPort.Write("$")
                TimeDelay(500)
                sRecv = SerialPort.ReadExisting()


                If sRecv.Length > 0 Then
                    TextBox1.Text &= sRecv & ControlChars.CrLf
                    Textbox1New()
                    System.Windows.Forms.Application.DoEvents()
                End If

            Loop Until sRecv = "G"


            SerialPort.Write("#")
            SerialPort.Write("K")
            TimeDelay(10)


            ' ReadChar waits up to 6 s; with no reply a TimeoutException goes to the Catch and the
            ' method returns without any message.
            SerialPort.ReadTimeout = 6000

            i = SerialPort.ReadChar

            ' 71 is the character code of "G". Any other reply logs "Fail..." and leaves the port
            ' open at 600 baud.
            If i = 71 Then
                change_rate_38400()
                Pro_value.Focus()
                rec_data()
            Else
                TextBox1.Text &= "Fail..." & ControlChars.CrLf
                Exit Sub
            End If

            Textbox1New()
        Catch ex As Exception
            Exit Sub
        End Try

        connectBtn.Focus()
    End Sub

    ''' <summary>
    ''' Busy-waits while pumping DoEvents, so clicks and FormClosing can run in the middle of a
    ''' delay and re-enter these methods.
    ''' </summary>
    Private Sub TimeDelay(ByVal DT As Integer)
        '延時函式

        Dim StartTime As Integer
        Dim RecLen As Integer

        StartTime = Environment.TickCount
        Do While True
            RecLen = Environment.TickCount() - StartTime '確認是否超過延時數值
            If RecLen >= DT Then
                Exit Do '超過延時時間就離開迴圈
            End If
            System.Windows.Forms.Application.DoEvents() 'CPU始終等待程式
        Loop

    End Sub
    ''' <summary>
    ''' Close sits outside the Try, so an error there goes to the caller; connectBtn_Click catches
    ''' it in its own Try.
    ''' </summary>
    Public Sub change_rate_38400()
        '打開串口

        SerialPort.Close()
        Try
            mBaudRate = 38400
            mParity = IO.Ports.Parity.None
            mDataBit = 8
            mStopbit = IO.Ports.StopBits.One
            ' mPortName must already be set by connectBtn_Click; only the baud rate differs from
            ' the 600-baud open.
            SerialPort = New System.IO.Ports.SerialPort(mPortName, mBaudRate, mParity, mDataBit, mStopbit)
            SerialPort.Encoding = System.Text.Encoding.ASCII

            If Not SerialPort.IsOpen Then
                SerialPort.Open()

                TextBox1.Text = ""
                TextBox1.Text &= mPortName & "" & " " & " Opened. BaudRate: 38400.  Connected the device." & ControlChars.CrLf
                Textbox1New()

            Else
                MsgBox("~~Port has been opened~~", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel)
                End
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reopens the same port at 600 baud, reporting the outcome only through link_chk_flg.
    ''' </summary>
    Public Sub change_rate_600()
        '打開串口
        Try
            SerialPort.Close()
            mBaudRate = 600
            mParity = IO.Ports.Parity.None
            mDataBit = 8
            mStopbit = IO.Ports.StopBits.One
            SerialPort = New System.IO.Ports.SerialPort(mPortName, mBaudRate, mParity, mDataBit, mStopbit)
            SerialPort.Encoding = System.Text.Encoding.ASCII

            If Not SerialPort.IsOpen Then
                SerialPort.Open()

                TextBox1.Text = ""
                TextBox1.Text &= mPortName & "" & " " & " Opened. BaudRate: 600.  Connected the device." & ControlChars.CrLf
                Textbox1New()

            Else
                MsgBox("~~Port has been opened~~", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel)
                End
            End If

            ' link_chk_flg is False after a good reopen and True after any exception, so callers
            ' treat True as a failed link.
            link_chk_flg = False

        Catch ex As Exception
            link_chk_flg = True
        End Try

    End Sub

End Class
