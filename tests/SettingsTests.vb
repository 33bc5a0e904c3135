''' <summary>
''' Checks how the main window's 25 parameter boxes are filled from the two bundled factory sets and
''' from saved files, and how the window's files in the working folder are read and written. Each
''' test starts from a fresh folder made by NewFolder and opens the main window through the language
''' screen. Any step that brings up a confirmation or a file dialog runs through Run, so the test
''' can answer the dialog while the program waits on it. Values joins the boxes in Boxes order into
''' one comma list, and FactorySet turns a resource text into the same form, so the two compare as
''' strings.
''' </summary>
Public Class SettingsTests

    ''' <summary>The 25 boxes in the order of the factory sets and the saved files.</summary>
    Private Shared Function Boxes(main As Form2) As TextBox()
        ' Values, the factory-set comparisons and the saved-file checks all rely on this order: a
        ' saved file starts with Roll_EXP_Level, Ele_EXP_Level and P1_t03 and ends with
        ' Bell_Delay.
        Return {main.Roll_EXP_Level, main.Ele_EXP_Level, main.P1_t03, main.P1_t13, main.P1_t04, main.Back, main.Hiller, main.Bell,
                main.P1_t24, main.Roll_Cmd, main.Roll_P, main.Roll_I, main.Roll_D, main.Roll_Ele_Comp, main.Ele_Cmd, main.Ele_P,
                main.Ele_I, main.Ele_D, main.Yaw_Cmd, main.Yaw_P, main.Yaw_I, main.Yaw_D, main.Yaw_Comp, main.Piro_Opt, main.Bell_Delay}
    End Function

    Private Shared Function Values(main As Form2) As String
        Return String.Join(",", Boxes(main).Select(Function(b) b.Text))
    End Function

    Private Shared Function FactorySet(text As String) As String
        ' The trailing CR and LF are trimmed, then each comma-separated entry goes through CByte,
        ' so every entry compares as a plain byte number; a value outside 0 to 255 makes CByte
        ' throw.
        Return String.Join(",", text.TrimEnd(ChrW(13), ChrW(10)).Split(","c).Select(Function(v) CByte(v).ToString()))
    End Function

    <Fact>
    Sub MainWindowOpensWithTheFirstFactorySetAndTheListLoadsTheSecond()
        NewFolder()
        Dim main = OpenMain()
        Dim first = FactorySet(SYTATEC.My.Resources._default)
        Dim second = FactorySet(SYTATEC.My.Resources.default_2)
        Assert.NotEqual(first, second)
        Assert.Equal(first, Values(main))
        Assert.All(Boxes(main), Sub(b) Assert.Equal("", main.ErrorProvider1.GetError(b)))
        Assert.True(main.color_check())
        Assert.Equal({"default", "default_2"}, main.ComboBox2.Items.Cast(Of String)())
        ' The pick is posted with BeginInvoke because it brings up a confirmation, and the handler
        ' does not return until that is answered; Run's timer steps answer it.
        Dim pick = Sub(index As Integer) main.BeginInvoke(Sub() main.ComboBox2.SelectedIndex = index)
        ' Answering No on MSBox_05_t keeps the first set. Picking 0 and then 1, each answered Yes,
        ' makes the last pick a new selection, after which the second set shows with no errors.
        Run(Act(Sub() pick(1)), Answer(False, SYTATEC.My.Resources.En.MSBox_05_t),
            Act(Sub() Assert.Equal(first, Values(main))),
            Act(Sub() pick(0)), Answer(True),
            Act(Sub() pick(1)), Answer(True),
            Until(Function() Values(main) = second),
            Act(Sub() Assert.All(Boxes(main), Sub(b) Assert.Equal("", main.ErrorProvider1.GetError(b)))),
            Act(AddressOf CloseAll))
    End Sub

    <Fact>
    Sub CheckBoxesFollowRevTxtAndClosingWritesThemBack()
        ' rev.txt's four values map to CheckBox1, CheckBox3, CheckBox2 and CheckBox4 in that
        ' order. After ticking CheckBox4 and clearing CheckBox1, closing writes
        ' False,False,True,True. Close returns with the window disposed, so check-box changes
        ' alone bring no unsaved prompt.
        Dim settings = NewFolder(rev:="True,False,True,False")
        Dim main = OpenMain()
        Assert.Equal({True, False, True, False}, {main.CheckBox1.Checked, main.CheckBox3.Checked, main.CheckBox2.Checked, main.CheckBox4.Checked})
        main.CheckBox4.Checked = True
        main.CheckBox1.Checked = False
        main.Close()
        Assert.True(main.IsDisposed)
        Assert.Equal("False,False,True,True", File.ReadAllText(Path.Combine(settings, "MiteTor", "rev.txt")))
    End Sub

    <Fact>
    Sub ClosingWithUnsavedEditsAsksAndNoKeepsTheWindow()
        NewFolder()
        Dim main = OpenMain()
        main.Yaw_D.Text = "11"
        Run(Act(Sub() main.BeginInvoke(New MethodInvoker(AddressOf main.Close))), Answer(False, SYTATEC.My.Resources.En.MSBox_03_t),
            Act(Sub() Assert.False(main.IsDisposed)),
            Act(Sub() main.BeginInvoke(New MethodInvoker(AddressOf main.Close))), Answer(True),
            Until(Function() main.IsDisposed))
        Assert.Equal("11", main.Yaw_D.Text)
    End Sub

    <Fact>
    Sub SavedFileIsListedPickedAndLeavesTheListWhenDeleted()
        Dim settings = NewFolder()
        Dim main = OpenMain()
        Dim saved = Path.Combine(settings, "mine.txt")
        main.Roll_Cmd.Text = "66"
        Dim listed = Function() main.ComboBox2.Items.Cast(Of String)().ToList()
        ' PickFile fills the Save dialog. The file holds the 25 values in Boxes order, joined by a
        ' comma and two tabs and ending in CR LF; here Bell_Delay's 50 comes last.
        Run({Click(main.Save)}.Concat(PickFile(saved, "Save")).Concat({Until(Function() File.Exists(saved))}).ToArray())
        Assert.StartsWith("2," & vbTab & vbTab & "2," & vbTab & vbTab & "1,", File.ReadAllText(saved))
        Assert.EndsWith("," & vbTab & vbTab & "50" & vbCrLf, File.ReadAllText(saved))
        ' The list is rebuilt from the folder on a mouse-up, raised here directly, and each file
        ' is listed without its .txt ending.
        Raise(main.ComboBox2, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Equal({"default", "default_2", "mine"}, listed())
        main.Roll_Cmd.Text = "50"
        Run(Act(Sub() main.BeginInvoke(Sub() main.ComboBox2.SelectedItem = "mine")), Answer(True, SYTATEC.My.Resources.En.MSBox_04_t),
            Until(Function() main.Roll_Cmd.Text = "66"))
        Assert.True(main.color_check())
        File.Delete(saved)
        Raise(main.ComboBox2, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Equal({"default", "default_2"}, listed())
        CloseAll()
    End Sub

    <Fact>
    Sub OpenLoadsThePickedFileAndAShortFileChangesNoBox()
        Dim settings = NewFolder()
        Dim main = OpenMain()
        Dim full = Path.Combine(settings, "full.txt")
        Dim shortFile = Path.Combine(settings, "short.txt")
        ' Writes 40 to 64 in the saved-file format. The short file has only 3 values; opening it
        ' shows a message box and changes no box.
        File.WriteAllText(full, String.Join("," & vbTab & vbTab, Enumerable.Range(40, 25)) & vbCrLf)
        File.WriteAllText(shortFile, "1,2,3" & vbCrLf)
        Dim open = Function(file As String) {Click(main.Open_setting), Answer(True, SYTATEC.My.Resources.En.MSBox_04_t)}.Concat(PickFile(file, "Open"))
        Dim loaded = String.Join(",", Enumerable.Range(40, 25))
        Run(open(full).Concat({Until(Function() Values(main) = loaded)}).ToArray())
        Assert.True(main.color_check())
        Run(open(shortFile).Concat({Until(Function() Dialog("MessageBoxForm") IsNot Nothing),
                                    Act(Sub() Dialog("MessageBoxForm").Close())}).ToArray())
        Assert.Equal(loaded, Values(main))
        CloseAll()
    End Sub

    <Fact>
    Sub UpdateOpensTheUpdatePageAndTheWindowStaysOpen()
        NewFolder()
        ' The update page's address is rebuilt as a relative folder with a recorder standing as
        ' the page, so the record file appears once opening the page runs it.
        Dim page = Path.Combine("http:", "www.heli-vendor.example", "updates", "3g_update")
        Directory.CreateDirectory(page)
        PlaceRecorder(Path.Combine(page, "3g_update.html"), "opened")
        Dim main = OpenMain()
        Run(Click(main.net_update), Until(Function() File.Exists("opened")))
        ' The pause lets any second run append before the record is read; a single run line means
        ' the page was opened once.
        Threading.Thread.Sleep(500)
        Application.DoEvents()
        Assert.Equal("run" & vbLf, File.ReadAllText("opened"))
        Assert.True(main.Visible)
        CloseAll()
    End Sub

    <Fact>
    Sub FirstStartRunsTheDriverInstallerOnce()
        ' A log.txt of 0 makes the first start run the installer. Of the two starts only one runs
        ' it, and log.txt is then 1.
        Dim settings = NewFolder(log:="0")
        PlaceRecorder("CDM20600.exe", "installed")
        OpenMain()
        CloseAll()
        OpenMain()
        CloseAll()
        Run(Until(Function() File.Exists("installed")))
        Threading.Thread.Sleep(500)
        Assert.Equal("run" & vbLf, File.ReadAllText("installed"))
        Assert.Equal("1", File.ReadAllText(Path.Combine(settings, "MiteTor", "log.txt")))
    End Sub

End Class
