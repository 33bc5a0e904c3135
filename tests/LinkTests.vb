Imports System.Reflection

Public Class LinkTests

    Private Shared Function Connected(main As Form2) As Boolean
        Return main.Lab_Status.Text = SYTATEC.My.Resources.En.Lab_Status_G
    End Function

    <Fact>
    Sub ConnectShowsTheUnitsParametersAndItsLiveData()
        NewFolder()
        Using link As New UnitLink()
            Dim main = OpenMain()
            Dim rates As New HashSet(Of String)
            Run(Click(main.connectBtn), Until(Function() Connected(main)),
                Until(Function() rates.Add(main.move2.Text) AndAlso rates.Count >= 3),
                Act(Sub()
                        ' The unit's stand-in starts from its own set, not from the factory set.
                        Assert.Equal("65", main.Roll_P.Text)
                        Assert.Equal("OK", main.P1_read_re.Text)
                        Assert.True(main.color_check())
                        Assert.Equal("3", main.Version.Text)
                        Assert.Equal(SYTATEC.My.Resources.En.Main_12_1_str_0, main.Roll_Rev.Text)
                        Assert.Equal(SYTATEC.My.Resources.En.Main_12_1_str_0, main.ElevatorReverseBox.Text)
                        Assert.Equal(SYTATEC.My.Resources.En.Main_12_4_str_0, main.CCPM_Normal.Text)
                        Assert.Equal(main.slide_Roll_Rate.Value.ToString(), main.move2.Text)
                        Assert.InRange(CInt(main.ChannelBox3.Text), -120, 0)
                        Assert.True(main.Pro_value.Enabled AndAlso main.rec_setting.Enabled)
                    End Sub),
                Act(Sub() main.CheckBox1.Checked = True),
                Until(Function() main.slide_Roll_Rate.Value = -CInt(main.move2.Text) AndAlso main.move2.Text <> "0"),
                Act(AddressOf CloseAll))
        End Using
    End Sub

    <Fact>
    Sub WrittenSetIsAnsweredOkAndReadBackTheSame()
        NewFolder()
        Using link As New UnitLink()
            Dim main = OpenMain()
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
    Sub ConnectingWithoutTheUnitShowsTheDriversMessage()
        NewFolder()
        Dim main = OpenMain()
        Dim message As String = Nothing
        Run(Click(main.connectBtn), Until(Function() Dialog("MessageBoxForm") IsNot Nothing),
            Act(Sub()
                    Dim box = Dialog("MessageBoxForm")
                    message = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
                    box.Close()
                End Sub),
            Act(AddressOf CloseAll))
        Assert.Contains("3G Updater", message)
        Assert.Equal(SYTATEC.My.Resources.En.Lab_Status_R, main.Lab_Status.Text)
    End Sub

End Class
