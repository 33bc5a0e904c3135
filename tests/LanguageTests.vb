''' <summary>
''' Checks that the main window, opened in each of nine languages, shows the texts of that
''' language's resource set: seven tab captions, every control on the tab pages whose name starts
''' with "Main_", a button, a status label, two message strings and two tooltips. CloseAll runs in
''' the Finally block, so windows are closed even when an assertion fails.
''' </summary>
Public Class LanguageTests

    ''' <summary>Each language has its own Culture_ method and its own texts.</summary>
    <Theory>
    <InlineData("T.Chinese", "Tw")>
    <InlineData("English", "En")>
    <InlineData("German", "Ge")>
    <InlineData("S.Chinese", "Cn")>
    <InlineData("Japanese", "Ja")>
    <InlineData("French", "Fr")>
    <InlineData("Polish", "Pl")>
    <InlineData("Korean", "Ko")>
    <InlineData("Thai", "Th")>
    Sub MainWindowOpensWithTheLanguagesTexts(language As String, resource As String)
        NewFolder()
        Dim texts As New Resources.ResourceManager("SYTATEC." & resource, GetType(Form2).Assembly)
        Dim main = OpenMain(language)
        Try
            ' Tab i's caption is compared with the key at position i, so this array must follow
            ' the tab order.
            Dim tabs = {"Main_group_01", "Main_group_06", "Main_group_07", "Main_group_08", "Main_group_09", "Main_group_10", "Main_group_11"}
            For i = 0 To 6
                Assert.Equal(texts.GetString(tabs(i)), main.Main_Group.Tabs(i).Text)
            Next
            ' Only the direct children of each tab page are collected; controls inside nested
            ' containers are not searched.
            Dim labels = main.Main_Group.TabPages.Cast(Of Control)().SelectMany(Function(page) page.Controls.Cast(Of Control)()).Where(Function(c) c.Name.StartsWith("Main_")).ToList()
            Assert.Equal(44, labels.Count)
            For Each label In labels
                ' The control's name is the failure message, so a failed check says which control
                ' it was.
                Assert.False(String.IsNullOrEmpty(label.Text), label.Name)
                Assert.Equal(texts.GetString(label.Name), label.Text)
            Next
            Assert.Equal(texts.GetString("Btn_pro"), main.Pro_value.Text)
            Assert.Equal(texts.GetString("Lab_Status_R"), main.Lab_Status.Text)
            Assert.Equal(texts.GetString("MSBox_03_con"), main.MSBox_03_con)
            Assert.Equal(texts.GetString("Main_12_1_str_1"), main.Main_12_1_str_1)
            Assert.Equal(texts.GetString("Tip_Yaw_LLimit"), main.UltraToolTipManager1.GetUltraToolTip(main.slide_Yaw_LLimit).ToolTipText)
            Assert.Equal(texts.GetString("Tip_E250"), main.UltraToolTipManager1.GetUltraToolTip(main.E250).ToolTipText)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
