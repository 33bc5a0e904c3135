''' <summary>
''' Starts the program through its application object, checks that picking English on the language
''' screen closes that screen and opens the main window with English texts, and checks that the data
''' and percent conversions undo each other.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartOpensTheLanguageScreenAndEnglishOpensTheMainWindow()
        NewFolder()
        Dim app As New SYTATEC.My.MyApplication()
        Dim forms = SYTATEC.My.MyProject.Forms
        Dim main As Form2 = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        Dim checks As Exception = Nothing
        ' The checks run from a timer inside app.Run's message loop. A failure is kept and
        ' rethrown once Run returns, and CloseAll ends the loop either way.
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Try
                    Dim screen = forms.Form0
                    Assert.True(screen.Visible)
                    Assert.NotNull(screen.BackgroundImage)
                    Assert.NotNull(screen.Icon)
                    screen.ComboBox1.SelectedItem = "English"
                    main = forms.Form2
                    Assert.True(main.Visible)
                    Assert.True(screen.IsDisposed)
                    Assert.Equal(2, screen.lang_select)
                    Assert.Equal(SYTATEC.My.Resources.En.Main_group_01, main.Main_Group.Tabs(0).Text)
                    Assert.Equal(SYTATEC.My.Resources.En.Lab_Status_R, main.Lab_Status.Text)
                Catch ex As Exception
                    checks = ex
                End Try
                CloseAll()
            End Sub
        timer.Start()
        app.Run(New String() {})
        If checks IsNot Nothing Then Throw New Exception(checks.Message, checks)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Sub ConversionsBetweenDataAndPercentAreInverse()
        Dim main As New Form2()
        ' With True, 150 gives 50 and 50 converts back to 150. With False a value passes through
        ' unchanged: 150 stays 150 and 70 stays 70.
        Assert.Equal("50", main.data_to_percent(True, 200, 100, 150))
        Assert.Equal("-50", main.data_to_percent(True, 200, 100, 50))
        Assert.Equal("150", main.data_to_percent(False, 200, 100, 150))
        Assert.Equal(150.0F, main.Percent_to_data(True, 200, 100, 50))
        Assert.Equal(250.0F, main.Percent_to_data(True, 200, 100, 150))
        Assert.Equal(CUShort(70), main.Percent_to_data(False, 200, 100, 70))
        main.Dispose()
    End Sub

End Class
