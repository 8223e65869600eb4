''' <summary>
''' Checks the main menu: starting the program shows Form1 with ten buttons and a background, About
''' opens a modeless box, Others shows a note, Burs and Anatomy open their lessons, and Quit ends a
''' real process. Most tests run in-process through Ui; the Quit test starts the built executable
''' under mono and clicks its button with xdotool.
''' </summary>
Public Class MainMenuTests

    <Fact>
    Public Sub StartOpensTheMainMenuWithItsButtonsAndBackground()
        Ui.Run(Sub()
                   ' The step inspects the first form shown, and Watch then closes it so the call
                   ' returns.
                   Dim seen = Ui.Watch(Sub() Program.Application.Run(New String() {}),
                                       Sub(f)
                                           Assert.Same(Program.Forms.Form1, f)
                                           Assert.NotNull(f.BackgroundImage)
                                           ' The texts are sorted ordinally before comparing, so
                                           ' the order of the controls on the form does not
                                           ' matter.
                                           Assert.Equal({"About", "Anatomy", "Burs", "Charting", "Flashcards", "Instruments", "Others", "Procedures", "Quit", "Trays"},
                                                        f.Controls.OfType(Of Button)().Select(Function(b) b.Text).OrderBy(Function(t) t, StringComparer.Ordinal))
                                       End Sub)
                   Assert.Equal({"Form1"}, seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensModelessWithTheProgramsDetails()
        Ui.Run(Sub()
                   ' The click is not wrapped in Watch, so the About box stays open for the
                   ' checks, and Run closes it afterwards.
                   Ui.Menu().About.PerformClick()
                   Dim about = Program.Forms.AboutBox1
                   Assert.True(about.Visible)
                   ' Modal being false shows the box was opened with Show rather than ShowDialog.
                   Assert.False(about.Modal)
                   Assert.Equal("About DentalHelper", about.Text)
                   Assert.Equal("Dental Helper (http://dentalhelper.example/)", about.LabelProductName.Text)
                   Assert.Equal("2.0", about.LabelVersion.Text)
                   Assert.StartsWith("Copyright", about.LabelCopyright.Text)
                   Assert.StartsWith("Author:", about.LabelCompanyName.Text)
                   Assert.StartsWith("Dental Helper is a free program", about.TextBoxDescription.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OthersShowsTheSuggestionNote()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   ' Button6 opens only a message box, and Watch returns its text.
                   Dim seen = Ui.Watch(AddressOf menu.Button6.PerformClick)
                   Assert.Single(seen)
                   Assert.StartsWith("If you have any suggestions for other features", seen(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub BursAndAnatomyOpenTheirLessons()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   ' Each button opens one lesson, which Watch closes because no step is given.
                   Assert.Equal({"DentalBurs"}, Ui.Watch(AddressOf menu.Button8.PerformClick))
                   Assert.Equal({"ToothAnatomy"}, Ui.Watch(AddressOf menu.Button9.PerformClick))
               End Sub)
    End Sub

    ''' <summary>Starts the built program, clicks its Quit button on the display and waits for it to end.</summary>
    <Fact>
    Public Sub QuitEndsTheProgram()
        ' The built program is expected next to the test assembly.
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DentalHelper.exe")
        Using program = Process.Start("mono", """" & exe & """")
            Try
                ' With --sync, xdotool waits until a visible window named exactly Quit exists,
                ' then prints its id, which Shell returns.
                Dim quit = Shell("xdotool search --sync --onlyvisible --limit 1 --name ^Quit$")
                Assert.False(program.HasExited)
                ' Clicks at offset 10,8 inside that window, which is the Quit button.
                Shell("xdotool mousemove --sync --window " & quit & " 10 8 click 1")
                ' The program gets up to 20 seconds to exit and must exit with code 0.
                Assert.True(program.WaitForExit(20000))
                Assert.Equal(0, program.ExitCode)
            Finally
                ' If an assertion failed before the program ended, it is killed so that no process
                ' stays running.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Runs a command under timeout with a 30 second limit, fails the test on a nonzero exit code,
    ''' and returns the trimmed standard output.
    ''' </summary>
    Private Function Shell(command As String) As String
        Dim info As New ProcessStartInfo("timeout", "30 " & command) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            ' Output is read to the end before WaitForExit so the child cannot block on a full
            ' pipe.
            Dim output = p.StandardOutput.ReadToEnd().Trim()
            p.WaitForExit()
            Assert.True(p.ExitCode = 0, command & " failed")
            Return output
        End Using
    End Function
End Class
