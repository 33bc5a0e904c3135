Imports System.Diagnostics
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a working folder laid out as the program expects, the main window opened as
''' Form0 opens it, and steps run from a timer, so that they go on while a handler of the program
''' runs its own message loop on the link or shows a dialog.
''' </summary>
Friend Module Ui

    ''' <summary>A new current folder holding the shipped C:\My_setting, with log.txt and rev.txt as given.</summary>
    Function NewFolder(Optional log As String = "1", Optional rev As String = "False,False,False,False") As String
        Dim folder = Path.Combine(Path.GetTempPath(), "sytatec-" & Guid.NewGuid().ToString("N"))
        Dim settings = Path.Combine(folder, "C:", "My_setting")
        My.Computer.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "My_setting"), settings)
        File.WriteAllText(Path.Combine(settings, "MiteTor", "log.txt"), log)
        File.WriteAllText(Path.Combine(settings, "MiteTor", "rev.txt"), rev)
        Environment.CurrentDirectory = folder
        Return settings
    End Function

    ''' <summary>Picks a language on the language screen, which opens the main window.</summary>
    Function OpenMain(Optional language As String = "English") As Form2
        Dim screen = SYTATEC.My.MyProject.Forms.Form0
        screen.Show()
        screen.ComboBox1.SelectedItem = language
        Return SYTATEC.My.MyProject.Forms.Form2
    End Function

    ''' <summary>
    ''' Runs each step from a timer until it returns True, then the next. Steps post clicks with
    ''' BeginInvoke, as a handler that loops on the link only returns when its window closes. On a
    ''' failure or after the timeout every window is closed, which ends those loops.
    ''' </summary>
    Sub Run(ParamArray steps() As Func(Of Boolean))
        Dim index = 0
        Dim failure As Exception = Nothing
        Dim clock = Stopwatch.StartNew()
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If index >= steps.Length Then Return
                Try
                    If steps(index)() Then
                        index += 1
                        clock.Restart()
                    ElseIf clock.Elapsed.TotalSeconds > 20 Then
                        Throw New TimeoutException("step " & index & " timed out")
                    End If
                Catch ex As Exception
                    failure = ex
                    index = steps.Length
                    CloseAll()
                End Try
            End Sub
        timer.Start()
        Do While index < steps.Length
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>A step that clicks a button once it is enabled, as the user would.</summary>
    Function Click(button As Button) As Func(Of Boolean)
        Return Function()
                   If Not button.Enabled Then Return False
                   button.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
                   Return True
               End Function
    End Function

    ''' <summary>A step that waits for the confirmation, checks its title and answers it.</summary>
    Function Answer(yes As Boolean, Optional title As String = Nothing) As Func(Of Boolean)
        Return Function()
                   Dim box = SYTATEC.My.MyProject.Forms.Form_CH_Msg_01
                   If Not box.Visible Then Return False
                   If title IsNot Nothing Then Assert.Equal(title, box.MSBox_Title.Text)
                   box.BeginInvoke(New MethodInvoker(AddressOf If(yes, box.Btn_yes, box.Btn_no).PerformClick))
                   Return True
               End Function
    End Function

    ''' <summary>A step that waits until the check holds.</summary>
    Function Until(check As Func(Of Boolean)) As Func(Of Boolean)
        Return check
    End Function

    ''' <summary>A step that does something once.</summary>
    Function Act(action As Action) As Func(Of Boolean)
        Return Function()
                   action()
                   Return True
               End Function
    End Function

    ''' <summary>Steps that wait for the file dialog, type the file's path in it and press its button.</summary>
    Function PickFile(file As String, button As String) As Func(Of Boolean)()
        Return {Until(Function() Dialog("DialogForm") IsNot Nothing),
                Act(Sub()
                        Dim form = Dialog("DialogForm")
                        form.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                        Dim ok = form.Controls.OfType(Of Button)().First(Function(b) b.Text = button)
                        ok.BeginInvoke(New MethodInvoker(AddressOf ok.PerformClick))
                    End Sub)}
    End Function

    ''' <summary>Places an executable script at the path that adds a line "run" to the record file each time it runs.</summary>
    Sub PlaceRecorder(path As String, record As String)
        File.WriteAllText(path, "#!/bin/sh" & vbLf & "echo run >> " & record & vbLf)
        Process.Start("chmod", "+x """ & path & """").WaitForExit()
    End Sub

    ''' <summary>Raises a control's event as the mouse does, through its protected On method.</summary>
    Sub Raise(control As Control, method As String, Optional args As EventArgs = Nothing)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>The visible window whose type has the given name, such as a file dialog's, or Nothing.</summary>
    Function Dialog(typeName As String) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = typeName AndAlso f.Visible)
    End Function

    ''' <summary>Closes the windows, newest first, with the main window's boxes marked as saved.</summary>
    Sub CloseAll()
        For Each window In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            Dim main = TryCast(window, Form2)
            If main IsNot Nothing Then main.FoneBlack()
            window.Close()
        Next
    End Sub

End Module

''' <summary>
''' The unit on a pseudo-terminal that the current folder links as COM7: its stand-in, or a script
''' played from here of what the program sends and the answer, pair by pair, after which it is silent.
''' </summary>
Friend Class UnitLink
    Implements IDisposable

    Private ReadOnly socat As Process
    Private ReadOnly unit As Process

    Sub New(Optional script As String() = Nothing)
        socat = Start("socat", "pty,raw,echo=0,link=COM7 pty,raw,echo=0,link=unit-port")
        Dim clock = Stopwatch.StartNew()
        Do Until File.Exists("unit-port") AndAlso File.Exists("COM7")
            If clock.Elapsed.TotalSeconds > 10 Then Throw New TimeoutException("socat made no ports")
            Thread.Sleep(20)
        Loop
        If script IsNot Nothing Then
            Play(script)
            Return
        End If
        unit = Start("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "unit.exe") & """ unit-port")
        unit.StandardOutput.ReadLine()
    End Sub

    Private Shared Sub Play(script As String())
        Dim reader As New FileStream("unit-port", FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Dim writer As New FileStream("unit-port", FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim player As New Thread(
            Sub()
                Try
                    For i = 0 To script.Length - 1 Step 2
                        Dim heard = ""
                        Do Until heard.EndsWith(script(i), StringComparison.Ordinal)
                            Dim b = reader.ReadByte()
                            If b < 0 Then Return
                            heard &= ChrW(b)
                        Loop
                        Dim answer = script(i + 1).Select(Function(c) CByte(AscW(c))).ToArray()
                        writer.Write(answer, 0, answer.Length)
                        writer.Flush()
                    Next
                Catch ex As IOException
                End Try
            End Sub) With {.IsBackground = True}
        player.Start()
    End Sub

    Private Shared Function Start(program As String, arguments As String) As Process
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        info.EnvironmentVariables.Remove("LD_PRELOAD")
        Return Process.Start(info)
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        For Each p In {unit, socat}
            If p IsNot Nothing AndAlso Not p.HasExited Then p.Kill()
            If p IsNot Nothing Then p.WaitForExit()
        Next
    End Sub

End Class
