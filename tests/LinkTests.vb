Imports System.Reflection

Public Class LinkTests

    ''' <summary>
    ''' Both checks compare against the English resource texts, so they hold only while the window
    ''' runs in English, which is OpenMain's default.
    ''' </summary>
    Private Shared Function Connected(main As Form2) As Boolean
        Return main.Lab_Status.Text = SYTATEC.My.Resources.En.Lab_Status_G
    End Function

    Private Shared Function Disconnected(main As Form2) As Boolean
        Return main.Lab_Status.Text = SYTATEC.My.Resources.En.Lab_Status_R
    End Function

    ''' <summary>Sends, between the unit's frames, a header other than "#DA" and a frame of version 9.9 whose checksum fails.</summary>
    Private Shared Sub SendBadFrames()
        ' Dim frame(35) makes 36 bytes, all zero apart from the header and byte 10. Three other
        ' header bytes go in front of it, and all 39 bytes are written in one call to the unit's
        ' end of the pair.
        Dim frame(35) As Byte
        frame(0) = &H23 : frame(1) = &H44 : frame(2) = &H41 : frame(10) = 99
        Dim bytes = New Byte() {&H23, &H58, &H59}.Concat(frame).ToArray()
        Using port As New FileStream("unit-port", FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            port.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    ''' <summary>The unit's set as the unit sends it after "#S": 25 values and their checksum.</summary>
    Private Shared Function UnitSet() As String
        ' The checksum is the low byte of the sum: the values add up to 1051, and 1051 And &HFF is
        ' 27. The result is 26 characters, each character's code being one value.
        Dim values = {2, 3, 1, 0, 7, 55, 60, 70, 45, 60, 65, 50, 30, 40, 62, 58, 48, 25, 70, 68, 52, 35, 40, 60, 45}
        Return String.Concat(values.Append(values.Sum() And &HFF).Select(Function(v) ChrW(v)))
    End Function

    <Fact>
    Sub ConnectShowsTheUnitsParametersAndItsLiveData()
        ' UnitLink creates COM7 and unit-port as relative paths, so the fresh current folder must
        ' be set before it is made.
        NewFolder()
        Using link As New UnitLink()
            Dim main = OpenMain()
            ' HashSet.Add returns False for a rate already seen, so each wait below counts only
            ' distinct rates. The set is shared by both waits, so 6 means three more after the
            ' first 3.
            Dim rates As New HashSet(Of String)
            ' The steps connect, wait for three rates and check the shown set. They then tick
            ' CheckBox1 and wait until the slider shows the negated rate (text 12, slider -12),
            ' which needs a nonzero rate. Next they send the bad frames and wait for three new
            ' rates, then kill the link and expect Version 3 and P2_start #DA.
            Run(Click(main.connectBtn), Until(Function() Connected(main)),
                Until(Function() rates.Add(main.move2.Text) AndAlso rates.Count >= 3),
                Act(Sub()
                        ' The unit's stand-in starts from its own set, not from the factory set.
                        Assert.Equal("65", main.Roll_P.Text)
                        Assert.Equal("OK", main.P1_read_re.Text)
                        Assert.True(main.color_check())
                        Assert.Equal("3", main.Version.Text)
                        Assert.Equal(SYTATEC.My.Resources.En.Main_12_1_str_0, main.Roll_Rev.Text)
                        Assert.Equal(SYTATEC.My.Resources.En.Main_12_1_str_0, main.Ele_Rev.Text)
                        Assert.Equal(SYTATEC.My.Resources.En.Main_12_4_str_0, main.CCPM_Normal.Text)
                        Assert.Equal(main.slide_Roll_Rate.Value.ToString(), main.move2.Text)
                        Assert.InRange(CInt(main.Yaw_LLimit.Text), -120, 0)
                        Assert.True(main.Pro_value.Enabled AndAlso main.rec_setting.Enabled)
                    End Sub),
                Act(Sub() main.CheckBox1.Checked = True),
                Until(Function() main.slide_Roll_Rate.Value = -CInt(main.move2.Text) AndAlso main.move2.Text <> "0"),
                Act(AddressOf SendBadFrames), Until(Function() rates.Add(main.move2.Text) AndAlso rates.Count >= 6),
                Act(AddressOf link.Dispose), Until(Function() Disconnected(main)),
                Act(Sub() Assert.Equal(("3", "#DA"), (main.Version.Text, main.P2_start.Text))),
                Act(AddressOf CloseAll))
        End Using
    End Sub

    <Fact>
    Sub WrittenSetIsAnsweredOkAndReadBackTheSame()
        NewFolder()
        Using link As New UnitLink()
            Dim main = OpenMain()
            ' Roll_P 66 and Bell_Delay 90 are written with Pro_value. Roll_P is then set to 40. A
            ' read answered No keeps 40, and a read answered Yes brings both written values back.
            Run(Click(main.connectBtn), Until(Function() Connected(main)),
                Act(Sub() main.Roll_P.Text = "66"), Act(Sub() main.Bell_Delay.Text = "90"),
                Click(main.Pro_value), Until(Function() main.P1_send_re.Text = "OK" AndAlso Connected(main)),
                Act(Sub() main.Roll_P.Text = "40"),
                Click(main.rec_setting), Answer(False, SYTATEC.My.Resources.En.MSBox_02_t),
                Act(Sub() Assert.Equal("40", main.Roll_P.Text)),
                Click(main.rec_setting), Answer(True),
                Until(Function() main.Roll_P.Text = "66" AndAlso Connected(main)),
                Act(Sub() Assert.Equal("90", main.Bell_Delay.Text)),
                Act(AddressOf CloseAll))
        End Using
    End Sub

    <Fact>
    Sub AUnitFallingSilentEndsTheExchangeWithAFailure()
        ' Each pair is what the program sends and the reply: the player waits until the bytes it
        ' has read end with the first string, then writes the second.
        Dim connect = {"$", "G", "#S", UnitSet(), "$", "G", "#K", "G"}
        ' Silent after sending its set: the handshake that resumes the live data gives up.
        NewFolder()
        ' After the set is read, the next $ gets no G.
        Using New UnitLink({"$", "G", "#S", UnitSet()})
            Dim main = OpenMain()
            Run(Click(main.connectBtn), Until(Function() main.P1_read_re.Text = "OK"),
                Until(Function() Disconnected(main)), Act(AddressOf CloseAll))
        End Using
        ' Connected, though no live data follows. After Write the unit confirms the set, then is
        ' silent: the handshake after it gives up.
        NewFolder()
        Using New UnitLink(connect.Concat({"$", "G", "#R", "O"}).ToArray())
            Dim main = OpenMain()
            Run(Click(main.connectBtn), Until(Function() main.P1_read_re.Text = "OK"), Until(Function() Disconnected(main)),
                Click(main.Pro_value), Until(Function() main.P1_send_re.Text = "OK"),
                Until(Function() Disconnected(main) AndAlso Not main.Pro_value.Enabled), Act(AddressOf CloseAll))
        End Using
        ' Silent before it confirms the set: Write shows the failure.
        NewFolder()
        ' #R never gets its answer, so P1_send_re ends as Fail.
        Using New UnitLink(connect.Concat({"$", "G"}).ToArray())
            Dim main = OpenMain()
            Run(Click(main.connectBtn), Until(Function() main.P1_read_re.Text = "OK"), Until(Function() Disconnected(main)),
                Click(main.Pro_value), Until(Function() main.P1_send_re.Text = "Fail"), Act(AddressOf CloseAll))
        End Using
    End Sub

    <Fact>
    Sub ConnectingWithoutTheUnitShowsTheDriversMessage()
        ' No UnitLink is made, so COM7 is absent from the fresh folder.
        NewFolder()
        Dim main = OpenMain()
        Dim message As String = Nothing
        Run(Click(main.connectBtn), Until(Function() Dialog("MessageBoxForm") IsNot Nothing),
            Act(Sub()
                    Dim box = Dialog("MessageBoxForm")
                    ' The text comes from MessageBoxForm's non-public field by reflection. The box
                    ' is closed in the same step so the click handler can return.
                    message = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
                    box.Close()
                End Sub),
            Act(AddressOf CloseAll))
        Assert.Contains("3G Updater", message)
        Assert.Equal(SYTATEC.My.Resources.En.Lab_Status_R, main.Lab_Status.Text)
    End Sub

End Class
