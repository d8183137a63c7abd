''' <summary>
''' Checks startup in two ways. It starts the built program as a separate process with HOME set to
''' an empty temporary folder, then waits until its user.config holds the first-start defaults. It
''' also checks the main form already running in this process for module 1, English texts and the
''' trial title. The runner orders StartTests before all other test modules, so that form is seen
''' before other tests change it.
''' </summary>
Module StartTests

    ' As a user starts it: the built program in its own process with a fresh home.
    Public Sub FirstStartWritesLanguageAndWeekends()
        ' A random name under the temp folder gives a home folder with no earlier user.config.
        Dim home As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(home)
        ' UseShellExecute must be False for EnvironmentVariables to apply to the child.
        Dim info As New ProcessStartInfo("mono", "App.exe") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        info.EnvironmentVariables("HOME") = home
        Dim app As Process = Process.Start(info)
        Try
            Dim config As Func(Of String) = Function()
                                                ' The settings folder below home is chosen by the
                                                ' settings provider, so all subdirectories are
                                                ' searched.
                                                Dim files() As String = IO.Directory.GetFiles(home, "user.config", IO.SearchOption.AllDirectories)
                                                Return If(files.Length > 0, IO.File.ReadAllText(files(0)), "")
                                            End Function
            Check(WaitFor(Function() config().Contains("<value>06</value>"), 60), "weekends 06 saved on first start")
            ' Matches the exact serialized layout, including the LF line break and four spaces of
            ' indentation.
            Check(config().Contains("<setting name=""lang"" serializeAs=""String"">" & vbLf & "    <value>en</value>"), "language from lang.ini saved")
            Check(Not app.HasExited, "the program stays up")
        Finally
            ' Kills the child in Finally so it never outlives the test.
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    ' In this process: module 1 shown with the language file's texts, then the trial title.
    Public Sub MainOpensOnModule1WithLanguageTextsAndTrialTitle()
        Check(MainForm IsNot Nothing, "main form started")
        Ui(Sub()
               Check(MainForm.p1.Visible AndAlso Not MainForm.p2.Visible, "module 1 shown")
               ' A literal ampersand is doubled in button text, so the doubling is undone before
               ' comparing.
               Equal("Date & Time", MainForm.rb1.Text.Replace("&&", "&"), "module 1 button text")
               Equal("Result", MainForm.lR1.Text, "result label")
               Equal("Copy to clipboard", MainForm.tt.GetToolTip(MainForm.b1Copy), "copy tooltip")
               Equal("Time zone ▲", MainForm.tlv6All.Columns(0).Text, "zone column header")
               Equal("06", My.Settings.weekends, "default weekends")
           End Sub)
        ' The title is updated after startup, so it is polled for up to 30 seconds.
        Check(WaitFor(Function() MainForm.Text.EndsWith("Trial version - <F5> Buy now"), 30), "trial state in title: " & MainForm.Text)
    End Sub

End Module
