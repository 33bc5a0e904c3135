' Runs a serial link to a device from a form. A live loop decodes 36-byte status frames into
' labels and sliders, and two button handlers read or write a 26-byte settings block. Each handler
' clears working and calls change_rate_600. It then repeats "$" until the device answers "G" and
' sends its command, repeats the "$"/"G" handshake, sends "#K" and waits for 'G'. Only after that
' 'G' does it call change_rate_38400 and rec_data again. The shared working flag, with
' Application.DoEvents inside every wait, lets a click interrupt the running loop. A handshake
' that gets no "G" within 6 s shows a red light and closes the port through rs232close.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one frame per pass until working is cleared or a read fails: find the start byte,
    ''' check two more header bytes, read the rest, verify the checksum, then show the decoded
    ''' values. DoEvents lets other handlers run during the loop, and one that sets working to False
    ''' ends it at the next check.
    ''' </summary>
    Sub rec_data()
        ' Counts frames that passed the checksum and were displayed; shown in Label2.
        Dim counter As Int64 = 0       '資料筆數

        ' Counts every frame with a valid header, whether or not its checksum matches, and drives
        ' the 'X' sent on every tenth frame.
        Dim frame_count As UInt64 = 0

        TextBox1.Text = ""
        Try

            Do While working
                '復接收*@*@
                Application.DoEvents()
                Dim rec_data_buffer(35) As Byte
                ' Each serial read in this pass may wait up to 6 s; a timeout throws.
                SerialPort.ReadTimeout = 6000

                Try
                    ' Discards bytes until 0x23 arrives, so the loop resynchronises after garbage
                    ' or a partial frame. working is tested on every byte so a click can stop the
                    ' hunt.
                    Do
                        If working = False Then Exit Sub
                        System.Windows.Forms.Application.DoEvents()
                        rec_data_buffer(0) = SerialPort.ReadChar
                        If rec_data_buffer(0) = &H23 Then

                            Exit Do
                        End If
                    Loop
                Catch ex As Exception
                    ' A timeout while hunting shows the red status and closes the port, leaving
                    ' the sub without reaching connectBtn.Focus.
                    PictureBox6.Image = My.Resources.v3_light_r
                    PictureBox6.BackgroundImageLayout = ImageLayout.Stretch
                    Lab_Status.Text = Lab_Status_R_str : Lab_Status.ForeColor = Color.Red
                    rs232close()
                    Exit Sub
                End Try

                rec_data_buffer(1) = SerialPort.ReadChar
                rec_data_buffer(2) = SerialPort.ReadChar
                ' Both header bytes must match (0x44 then 0x41); otherwise the pass restarts and
                ' the hunt for 0x23 resumes.
                If rec_data_buffer(1) <> &H44 Or rec_data_buffer(2) <> &H41 Then
                    Continue Do
                End If

                P2_start.Text = Chr(rec_data_buffer(0)) & Chr(rec_data_buffer(1)) & Chr(rec_data_buffer(2))
                SerialPort.ReadTimeout = 6000

                ' Reads indices 3 through 35, 33 bytes, for a 36-byte frame. A timeout here is
                ' outside the inner Try and goes to the outer handler, which ends the loop.
                For a As Integer = &H3 To &H23
                    rec_data_buffer(a) = SerialPort.ReadByte
                Next


                ' Counted before the checksum test, so a corrupt frame still advances the count
                ' and can trigger the 'X' below.
                frame_count = frame_count + 1

                PictureBox6.Image = My.Resources.v3_light_g
                PictureBox6.BackgroundImageLayout = ImageLayout.Stretch
                Lab_Status.Text = Lab_Status_G_str : Lab_Status.ForeColor = Color.Lime

                Pro_value.Enabled = True
                rec_setting.Enabled = True

                ' On frames 10, 20, 30 and so on, calls change_rate_600, sends one 'X', then calls
                ' change_rate_38400 before the payload is decoded.
                If frame_count Mod 10 = 0 Then
                    change_rate_600()
                    SerialPort.Write("X")
                    change_rate_38400()
                End If


                ' Frame 100000 still sends 'X' (100000 Mod 10 = 0), frame 100001 resets the count
                ' to 0, and the next frame counts as 1.
                If frame_count > 100000 Then frame_count = 0

                ' The checksum is the low byte of the sum of bytes 0..34, header included; e.g. a
                ' sum of 0x1F3 must match byte 35 = 0xF3. 35 bytes of at most 255 cannot overflow
                ' a UInt32.
                Dim per_check_sum As UInt32 = 0

                For i0 As Integer = 0 To 34
                    per_check_sum = per_check_sum + rec_data_buffer(i0)
                Next
                per_check_sum = (per_check_sum And &HFF)
                ' A mismatch blanks P1_read_re and drops the frame before any field is shown, so
                ' the previous values stay on screen.
                If per_check_sum <> rec_data_buffer(35) Then
                    P1_read_re.Text = "" '檢查資料是否一致-change color
                    Continue Do
                End If


                ' Bytes 3 to 9 are flags. Only 0 and 1 change a label; any other value leaves its
                ' previous text. Byte 3 maps 1 to Main_12_1_str_0, the reverse of bytes 4 and 5.
                If rec_data_buffer(&H3) = 1 Then
                    Roll_Rev.Text = Main_12_1_str_0
                End If
                If rec_data_buffer(&H3) = 0 Then
                    Roll_Rev.Text = Main_12_1_str_1
                End If


                If rec_data_buffer(&H4) = 1 Then
                    Ele_Rev.Text = Main_12_1_str_1
                End If
                If rec_data_buffer(&H4) = 0 Then
                    Ele_Rev.Text = Main_12_1_str_0
                End If

                If rec_data_buffer(&H5) = 1 Then
                    Yaw_Rev.Text = Main_12_1_str_1
                End If
                If rec_data_buffer(&H5) = 0 Then
                    Yaw_Rev.Text = Main_12_1_str_0
                End If

                If rec_data_buffer(&H6) = 1 Then
                    E250.Text = Main_12_2_str_0
                End If
                If rec_data_buffer(&H6) = 0 Then
                    E250.Text = Main_12_2_str_1
                End If

                If rec_data_buffer(&H7) = 1 Then
                    Digital.Text = Main_12_3_str_0
                End If
                If rec_data_buffer(&H7) = 0 Then
                    Digital.Text = Main_12_3_str_1
                End If

                If rec_data_buffer(&H8) = 1 Then
                    Half_PWM.Text = "760"
                End If
                If rec_data_buffer(&H8) = 0 Then
                    Half_PWM.Text = "1520"
                End If

                If rec_data_buffer(&H9) = 1 Then
                    CCPM_Normal.Text = Main_12_4_str_0
                End If
                If rec_data_buffer(&H9) = 0 Then
                    CCPM_Normal.Text = Main_12_4_str_1
                End If

                ' Byte 10 holds the version times ten; e.g. 23 shows as 2.3.
                Version.Text = CSng(rec_data_buffer(&HA) / 10).ToString

                Dim xx As Integer
                Dim yy As Short
                ' Decodes twelve 16-bit values from byte pairs starting at xx*2+9: xx = 1 uses
                ' bytes 11 and 12, and xx = 12 uses bytes 33 and 34. Each value is clamped to its
                ' own range before display.
                For xx = 1 To 12

                    Dim b As Byte() = New Byte(1) {}

                    System.Array.Copy(rec_data_buffer, xx * 2 + 9, b, 0, 2)
                    ' BitConverter uses the host byte order, low byte first on little-endian
                    ' machines; e.g. bytes 0x2C, 0x01 give 300.
                    yy = BitConverter.ToInt16(b, 0)


                    Select Case xx
                        Case 1 '橫滾
                            ' Clamped to ±300. When the checkbox is ticked the slider gets the
                            ' negated value, which stays within the same range.
                            If yy >= 300 Then yy = 300
                            If yy <= -300 Then yy = -300
                            move2.Text = yy

                            If CheckBox1.Checked = False Then
                                slide_Roll_Rate.Value = yy
                            Else
                                slide_Roll_Rate.Value = yy * -1
                            End If
                        Case 2  '升降
                            If yy >= 300 Then yy = 300
                            If yy <= -300 Then yy = -300
                            move3.Text = yy

                            If CheckBox3.Checked = False Then
                                slide_Ele_Rate.Value = yy
                            Else
                                slide_Ele_Rate.Value = yy * -1
                            End If
                        Case 3  ' 尾螺旋漿
                            If yy >= 120 Then yy = 120
                            If yy <= -120 Then yy = -120
                            move1.Text = yy

                            If CheckBox4.Checked = False Then
                                slide_Pit_Rate.Value = yy
                            Else
                                slide_Pit_Rate.Value = yy * -1
                            End If
                        Case 4  '方向控制
                            ' Yaw allows a wider range of ±600.
                            If yy >= 600 Then yy = 600
                            If yy <= -600 Then yy = -600
                            move4.Text = yy
                            If CheckBox2.Checked = False Then
                                slide_Yaw_Rate.Value = yy
                            Else
                                slide_Yaw_Rate.Value = yy * -1
                            End If
                        Case 5   'x1
                            ' Cases 5 to 8 and 12 accept only 0..120; negative values become 0.
                            If yy >= 120 Then yy = 120
                            If yy <= 0 Then yy = 0
                            Yaw_Dly.Text = yy    'X1
                            slide_Yaw_Dly.Value = yy
                        Case 6 'x2
                            If yy >= 120 Then yy = 120
                            If yy <= 0 Then yy = 0
                            Ele_Limit.Text = yy    'X2
                            slide_Ele_Limit.Value = yy
                        Case 7 'x3
                            If yy >= 120 Then yy = 120
                            If yy <= 0 Then yy = 0
                            Ail_Limit.Text = yy    'X3
                            slide_Ail_Limit.Value = yy
                        Case 8 'x4
                            If yy >= 120 Then yy = 120
                            If yy <= 0 Then yy = 0
                            Yaw_Rlimit.Text = yy   'X4
                            slide_Yaw_Rlimit.Value = yy
                        Case 9 'x5
                            ' The sign is flipped and the value is kept between -120 and 0; e.g.
                            ' raw 50 shows -50 and raw -10 shows 0. Negating -32768 overflows
                            ' Short and throws into the outer handler.
                            yy = yy * -1
                            If yy >= 0 Then yy = 0
                            If yy <= -120 Then yy = -120
                            Yaw_LLimit.Text = yy    'X5
                            slide_Yaw_LLimit.Value = yy
                        Case 10 'X6
                            ' The product is a Double and is rounded back into the Short on
                            ' assignment; e.g. raw 500 gives 163.15, stored as 163, then clamped
                            ' to 0..200.
                            yy = yy * 0.3263
                            If yy >= 200 Then yy = 200
                            If yy <= 0 Then yy = 0
                            Roll_Gain.Text = yy   'X6
                            slide_Roll_Gain.Value = yy
                        Case 11 'X7
                            yy = yy * 0.3263
                            If yy >= 200 Then yy = 200
                            If yy <= 0 Then yy = 0
                            Ele_Gain.Text = yy   'X7
                            slide_Ele_Gain.Value = yy
                        Case 12 'X8
                            If yy >= 120 Then yy = 120
                            If yy <= 0 Then yy = 0
                            Yaw_Gain.Text = yy   'X8
                            slide_Yaw_Gain.Value = yy
                    End Select

                Next xx

                ' Byte 35, the checksum, shown as a number.
                P2_20.Text = rec_data_buffer(&H23)
                TextBox1.Text = ""

                ' counter holds the frames already shown, so the first dump reads counter=0.
                TextBox1.Text = TextBox1.Text & "counter=" & counter & vbCrLf
                ' Dumps all 36 bytes tab-separated, ten per line, since aa0 Mod 10 = 9 breaks
                ' after indices 9, 19 and 29. Textbox1New keeps the end in view after each byte.
                For aa0 As Integer = 0 To 35
                    TextBox1.Text = TextBox1.Text & rec_data_buffer(aa0).ToString & vbTab
                    If aa0 Mod 10 = 9 Or aa0 = 100 Then
                        TextBox1.Text = TextBox1.Text & vbCrLf
                    End If
                    Call Textbox1New()
                Next aa0
                counter = counter + 1
                Label2.Text = counter.ToString
            Loop
        Catch ex As Exception

            ' Any other exception, such as a timeout on a header or payload byte, lands here:
            ' status goes red and the port is closed.
            TextBox1.Text = ""
            TextBox1.Text = "Fail to connect...."
            PictureBox6.Image = My.Resources.v3_light_r
            PictureBox6.BackgroundImageLayout = ImageLayout.Stretch
            Lab_Status.Text = Lab_Status_R_str : Lab_Status.ForeColor = Color.Red
            rs232close()
            Exit Sub
        End Try
        ' Reached only when working is False at the outer loop test.
        connectBtn.Focus()
    End Sub
    ''' <summary>
    ''' Reads one 26-byte settings block with no start byte or header check, so it relies on the
    ''' caller having just sent "#S". Fields are filled before the checksum is tested, so a bad
    ''' block is still shown, only marked Fail.
    ''' </summary>
    Sub rec_data_25byte()
        TextBox1.Text = ""
        Try
            '復接收*@*@
            Application.DoEvents()
            Dim rec_data_buffer(25) As Byte
            SerialPort.ReadTimeout = 6000

            For a As Integer = 0 To 25
                ' Each ReadByte waits up to 6 s. A timeout jumps to the Catch before any field is
                ' assigned, so all boxes keep their previous text.
                rec_data_buffer(a) = SerialPort.ReadByte
            Next
            ' Checksum 

            Roll_EXP_Level.Text = rec_data_buffer(&H0)  '00  橫滾EXP/非EXP
            Ele_EXP_Level.Text = rec_data_buffer(&H1)          '01  pitch  EXP/非EXP
            P1_t03.Text = rec_data_buffer(&H2)          ' 02 升降
            P1_t13.Text = rec_data_buffer(&H3)          ' 03 尾螺旋漿
            P1_t04.Text = rec_data_buffer(&H4)          ' 04 UPDATA
            ' Byte 4 is also kept in check_update, which Pro_value_Click sends back instead of
            ' reading the text box.
            check_update = rec_data_buffer(&H4)

            Back.Text = rec_data_buffer(&H5)        '橫滾輸出指令
            Hiller.Text = rec_data_buffer(&H6)         '橫滾FLIPPER_P
            Bell.Text = rec_data_buffer(&H7)           '橫滾FLIPPER_I
            P1_t24.Text = rec_data_buffer(&H8)        '橫滾FLIPPER_D

            Roll_Cmd.Text = rec_data_buffer(&H9)      '升降輸出指令
            Roll_P.Text = rec_data_buffer(&HA)        '升降FLIPPER_P
            Roll_I.Text = rec_data_buffer(&HB)        '升降FLIPPER_I
            Roll_D.Text = rec_data_buffer(&HC)        '升降FLIPPER_D

            Roll_Ele_Comp.Text = rec_data_buffer(&HD)       ' 尾螺旋漿PFLIPPER_P

            Ele_Cmd.Text = rec_data_buffer(&HE)       '方向控制輸出指令
            Ele_P.Text = rec_data_buffer(&HF)        '方向FLIPPER_P
            Ele_I.Text = rec_data_buffer(&H10)         '方向FLIPPER_I
            Ele_D.Text = rec_data_buffer(&H11)          '方向FLIPPER_D

            Yaw_Cmd.Text = rec_data_buffer(&H12)      '擺振輸出指令
            Yaw_P.Text = rec_data_buffer(&H13)        ' 擺振FLIPPER_P
            Yaw_I.Text = rec_data_buffer(&H14)         '擺振FLIPPER_I
            Yaw_D.Text = rec_data_buffer(&H15)          '擺振FLIPPER_D

            Yaw_Comp.Text = rec_data_buffer(&H16) '擺震COMP

            Piro_Opt.Text = rec_data_buffer(&H17)          '翻轉選項
            Bell_Delay.Text = rec_data_buffer(&H18)          '翻轉選項

            Check_Sum.Text = rec_data_buffer(&H19)          'CHECK_SUM    

            Dim per_check_sum As UInt32 = 0
            ' Same rule as the live frame: the low byte of the sum of bytes 0..24 must equal byte
            ' 25.
            For i0 As Integer = 0 To 24
                per_check_sum = per_check_sum + rec_data_buffer(i0)
            Next
            per_check_sum = (per_check_sum And &HFF)
            If per_check_sum = rec_data_buffer(25) Then
                P1_read_re.Text = "OK"
            Else
                P1_read_re.Text = "Fail" '檢查資料是否一致-change color

            End If

            TextBox1.Text = ""
            For aa0 As Integer = 0 To 25
                TextBox1.Text = TextBox1.Text & rec_data_buffer(aa0).ToString & vbTab
                If aa0 Mod 10 = 9 Or aa0 = 100 Then
                    TextBox1.Text = TextBox1.Text & vbCrLf
                End If
                Call Textbox1New()
            Next aa0

        Catch ex As Exception
            ' Errors are only shown; the caller goes on with the restart either way.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Puts the caret at the end and scrolls so the newest appended text is visible.
    ''' </summary>
    Sub Textbox1New()
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Writes the on-screen settings to the device, then restarts the live stream. The order
    ''' matters: stop rec_data, handshake, send "#R" and the 26-byte block, wait for 'O', handshake
    ''' again, request the stream and wait for 'G'.
    ''' </summary>
    Private Sub Pro_value_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pro_value.Click
        Dim per_check_sum As UInt32
        Dim b(25) As Byte
        Dim sRecv As String
        Dim rec_byte As Integer
        Dim StartTime As Integer


        Dim Tmp_string(25) As String
        ' Collects the ErrorProvider message of each settings control; any non-empty message means
        ' that box failed validation.
        Tmp_string(0) = ErrorProvider1.GetError(Roll_EXP_Level)
        Tmp_string(1) = ErrorProvider1.GetError(Ele_EXP_Level)
        Tmp_string(2) = ErrorProvider1.GetError(P1_t03)
        Tmp_string(3) = ErrorProvider1.GetError(P1_t04)

        Tmp_string(4) = ErrorProvider1.GetError(Back)
        Tmp_string(5) = ErrorProvider1.GetError(Roll_Ele_Comp)
        Tmp_string(6) = ErrorProvider1.GetError(Hiller)
        Tmp_string(7) = ErrorProvider1.GetError(Bell)
        Tmp_string(8) = ErrorProvider1.GetError(Roll_Cmd)


        Tmp_string(9) = ErrorProvider1.GetError(Roll_P)
        Tmp_string(10) = ErrorProvider1.GetError(Roll_I)
        Tmp_string(11) = ErrorProvider1.GetError(Roll_D)
        Tmp_string(12) = ErrorProvider1.GetError(P1_t13)

        Tmp_string(13) = ErrorProvider1.GetError(Ele_Cmd)
        Tmp_string(14) = ErrorProvider1.GetError(Ele_P)
        Tmp_string(15) = ErrorProvider1.GetError(Ele_I)
        Tmp_string(16) = ErrorProvider1.GetError(Ele_D)

        Tmp_string(17) = ErrorProvider1.GetError(Bell_Delay)

        Tmp_string(18) = ErrorProvider1.GetError(Yaw_Cmd)
        Tmp_string(19) = ErrorProvider1.GetError(Yaw_P)
        Tmp_string(20) = ErrorProvider1.GetError(Yaw_I)
        Tmp_string(21) = ErrorProvider1.GetError(Yaw_D)

        Tmp_string(22) = ErrorProvider1.GetError(Yaw_Comp)
        Tmp_string(23) = ErrorProvider1.GetError(P1_t24)
        Tmp_string(24) = ErrorProvider1.GetError(Piro_Opt)
        Tmp_string(25) = ErrorProvider1.GetError(Check_Sum)
        Dim u0 As UInt16


        For u0 = 0 To 25
            If Tmp_string(u0) <> "" Then
                ' The button stays disabled after a validation error until rec_data enables it
                ' again on the next received frame.
                Pro_value.Enabled = False
                MsgBox("Error setting value.Check again!")
                Exit Sub
            End If
        Next

        ' Cleared first so a running rec_data loop stops reading the port once control returns to
        ' it.
        working = False


        Call change_rate_600()

        If link_chk_flg = True Then Exit Sub

        PictureBox6.Image = My.Resources.v3_light_y
        PictureBox6.BackgroundImageLayout = ImageLayout.Stretch
        Lab_Status.Text = Lab_Status_Y1_str : Lab_Status.ForeColor = Color.Yellow

        TextBox1.Text = TextBox1.Text & "Searcheing..." & vbCrLf
        ' Drops bytes already buffered from the live stream so they cannot be taken for the
        ' handshake reply.
        SerialPort.ReadExisting()

        P1_send_re.Text = ""
        P1_read_re.Text = ""

        ' Sends "$" every 500 ms until one read returns exactly "G". If other bytes arrive in the
        ' same read the string does not match and the loop goes on. After more than 6 s the port
        ' is closed and both buttons are disabled.
        StartTime = Environment.TickCount
        Do
            ' The TickCount difference is in milliseconds, divided by 1000; e.g. 6500 ms gives
            ' 6.5, which ends the wait.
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
            Call TimeDelay(500)

            sRecv = SerialPort.ReadExisting

            If sRecv.Length > 0 Then
                TextBox1.Text = TextBox1.Text & sRecv & vbCrLf
                Call Textbox1New()
                System.Windows.Forms.Application.DoEvents()
            End If
        Loop Until sRecv = "G"

        SerialPort.Write("#R")
        Call TimeDelay(10)

        ' Each conversion from text to Byte needs a whole number 0..255. The layout mirrors
        ' rec_data_25byte, so a block read and then written keeps every field in place. Byte 4
        ' comes from check_update, not P1_t04.
        b(0) = Roll_EXP_Level.Text
        b(1) = Ele_EXP_Level.Text
        b(2) = P1_t03.Text
        b(3) = P1_t13.Text
        b(4) = check_update

        b(5) = Back.Text
        b(6) = Hiller.Text
        b(7) = Bell.Text
        b(8) = P1_t24.Text

        b(9) = Roll_Cmd.Text
        b(10) = Roll_P.Text
        b(11) = Roll_I.Text
        b(12) = Roll_D.Text

        b(13) = Roll_Ele_Comp.Text
        b(14) = Ele_Cmd.Text
        b(15) = Ele_P.Text
        b(16) = Ele_I.Text
        b(17) = Ele_D.Text

        b(18) = Yaw_Cmd.Text
        b(19) = Yaw_P.Text
        b(20) = Yaw_I.Text
        b(21) = Yaw_D.Text

        b(22) = Yaw_Comp.Text
        b(23) = Piro_Opt.Text
        b(24) = Bell_Delay.Text

        per_check_sum = 0
        For i0 As Integer = 0 To 24
            ' Masking on each step gives the same low byte as masking once at the end; e.g. 200
            ' then 100 gives 300, masked to 44.
            per_check_sum = (per_check_sum + b(i0)) And &HFF
            ' Check_Sum

        Next
        b(25) = per_check_sum
        ' Check_Sum

        For aa As Integer = 0 To 25
            ' Sent one byte per Write call, indices 0 to 25 in order.
            SerialPort.Write(b, aa, 1)
        Next
        Check_Sum.Text = per_check_sum
        ' Check_Sum

        ' Waits up to 6 s for the reply; without one the write counts as failed.
        SerialPort.ReadTimeout = 6000
        Try
            ' On a timeout the exception is ignored and rec_byte keeps its initial 0, which counts
            ' as a failure below.
            rec_byte = SerialPort.ReadChar
        Catch ex As Exception
        End Try
        ' 'O' (0x4F) confirms the block; on any other reply, or none, working stays False and live
        ' data does not resume.
        If rec_byte = &H4F Then '傳送不變就代表成功
            P1_send_re.Text = "OK"
        Else
            P1_send_re.Text = "Fail"
            Exit Sub
        End If

        Call FoneBlack()

        ' Set before the second handshake so that rec_data's loop runs once it is called. As in the
        ' first handshake, the link is closed after 6 s without "G".
        working = True
        StartTime = Environment.TickCount
        Do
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
            Call TimeDelay(500)

            sRecv = SerialPort.ReadExisting

            If sRecv.Length > 0 Then
                TextBox1.Text = TextBox1.Text & sRecv & vbCrLf
                Call Textbox1New()
                System.Windows.Forms.Application.DoEvents()
            End If
        Loop Until sRecv = "G"
        ' "#" then "K" requests the live stream; 'G' (0x47) confirms it within 6 s, and only then
        ' does the link go back to 38400.
        SerialPort.Write("#")
        SerialPort.Write("K")
        Call TimeDelay(10)
        SerialPort.ReadTimeout = 6000
        Try
            ' If this read times out, rec_byte still holds 0x4F from the first reply, which also
            ' fails the test below.
            rec_byte = SerialPort.ReadChar
        Catch ex As Exception
        End Try

        If rec_byte = &H47 Then

            Call change_rate_38400()

            Pro_value.Focus()

            ' rec_data does not return until its loop ends, so this handler stays on the call
            ' stack while frames are shown.
            Call rec_data()
        Else
            TextBox1.Text = TextBox1.Text & "Fail..." & vbCrLf
            Exit Sub
        End If


        ' Reached only after rec_data returns.
        connectBtn.Focus()

    End Sub

    ''' <summary>
    ''' Reads the device's settings into the boxes, then restarts the live stream. It uses the same
    ''' handshakes as Pro_value_Click but sends "#S" and receives a block instead of sending one.
    ''' </summary>
    Private Sub rec_setting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rec_setting.Click
        Dim sRecv As String


        ' When P6box_flg is set, the confirmation is skipped and the flag cleared. Otherwise
        ' msgbox_num is set to 2 and the user must confirm in Form_CH_Msg_01, or nothing is sent.
        If P6box_flg = True Then
            PictureBox6.Image = My.Resources.v3_light_y
            PictureBox6.BackgroundImageLayout = ImageLayout.Stretch
            Lab_Status.Text = Lab_Status_Y_str : Lab_Status.ForeColor = Color.Yellow
            P6box_flg = False
        Else
            msgbox_num = 2
            Form_CH_Msg_01.MSBox_Title.Text = Me.MSBox_02_tile
            Form_CH_Msg_01.MSBox.Text = Me.MSBox_02_con
            Form_CH_Msg_01.ShowDialog()
            If Form_CH_Msg_01.msg_yes_no = False Then Exit Sub
            PictureBox6.Image = My.Resources.v3_light_y
            PictureBox6.BackgroundImageLayout = ImageLayout.Stretch
            Lab_Status.Text = Lab_Status_Y1_str : Lab_Status.ForeColor = Color.Yellow
        End If
        connectBtn.Focus()
        Call change_rate_600()
        If link_chk_flg = True Then Exit Sub

        ' Cleared only after change_rate_600 and the link_chk_flg check, so an early exit there
        ' leaves working as it was.
        working = False
        TextBox1.Text = TextBox1.Text & "Searcheing..." & vbCrLf
        SerialPort.ReadExisting()

        P1_send_re.Text = ""
        P1_read_re.Text = ""
        Dim StartTime As Integer
        StartTime = Environment.TickCount
        Do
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
            Call TimeDelay(500)

            SerialPort.ReadTimeout = 2000
            sRecv = SerialPort.ReadExisting

            If sRecv.Length > 0 Then
                TextBox1.Text = TextBox1.Text & sRecv & vbCrLf
                Call Textbox1New()
                System.Windows.Forms.Application.DoEvents()
            End If
        Loop Until sRecv = "G"

        ' "#S" asks for the block. After 10 ms rec_data_25byte reads 26 bytes, waiting up to 6 s
        ' for each.
        SerialPort.Write("#S")

        Call TimeDelay(10)

        Call rec_data_25byte()

        Call FoneBlack()

        ' Set before the second handshake, as in Pro_value_Click, so the rec_data call below runs
        ' its loop.
        working = True
        StartTime = Environment.TickCount
        Do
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
            Call TimeDelay(500)
            sRecv = SerialPort.ReadExisting

            If sRecv.Length > 0 Then
                TextBox1.Text = TextBox1.Text & sRecv & vbCrLf
                Call Textbox1New()
                System.Windows.Forms.Application.DoEvents()
            End If

        Loop Until sRecv = "G"

        SerialPort.Write("#")
        SerialPort.Write("K")
        Call TimeDelay(10)
        SerialPort.ReadTimeout = 6000

        Dim rec_byte As Integer

        Try
            rec_byte = SerialPort.ReadChar
        Catch ex As Exception
        End Try

        ' Only a 'G' reply leads to change_rate_38400 and rec_data. Any other byte, or the initial
        ' 0 after a timeout, logs "Fail..." and ends the handler.
        If rec_byte = &H47 Then
            Call change_rate_38400()
            Call rec_data()
        Else
            TextBox1.Text = TextBox1.Text & "Fail..." & vbCrLf
            Exit Sub
        End If

    End Sub

End Class
