''' <summary>
''' Drives Clear, Copy, About, Help and Print on the main window, and starts the program as its own
''' process. Form tests go through Driver. The print and start tests call outside commands through
''' Run: lpstat counts completed print jobs, and mono with xdotool starts the exe, focuses its
''' window and sends keys.
''' </summary>
Public Class WindowTests
    ''' <summary>
    ''' Lists all ten result boxes: the five tickets and the five counts.
    ''' </summary>
    ReadOnly results As String() = {"TextBoxCombination1", "TextBoxCombination2", "TextBoxCombination3", "TextBoxCombination4", "TextBoxCombination5",
        "TextBoxMostRepeated", "TextBoxSecondMost", "TextBoxThirdMost", "TextBoxFourthMost", "TextBoxFifthMost"}

    <Fact>
    Sub ClearEmptiesEveryResultBox()
        Using form = Shown()
            ' Select runs first so that Clear has text to empty.
            Click(form, "ButtonSelect")
            Assert.Empty(Click(form, "ButtonClear"))
            Assert.All(results, Sub(name) Assert.Equal("", Find(form, name).Text))
        End Using
    End Sub

    <Fact>
    Sub CopyPutsTheRowsOnTheClipboardTopRowFirst()
        Using form = Shown()
            Click(form, "ButtonSelect")
            Assert.Empty(Click(form, "ButtonCopy"))
            ' Each number is followed by two spaces, then comes the count and a carriage return;
            ' for example, 1 5 9 20 33 41 with count 2 gives "1  5  9  20  33  41  repeated 2
            ' times" and vbCr.
            Dim expected = String.Concat(Rows(form).Select(Function(row) String.Concat(row.Numbers.Select(Function(n) n & "  ")) & "repeated " & row.Count & " times" & vbCr))
            Assert.Equal(expected, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Sub CopyWithNoResultsClearsTheClipboard()
        Using form = Shown()
            ' Earlier text is placed first to show that Copy with no results leaves the clipboard
            ' empty.
            Clipboard.SetText("earlier text")
            Assert.Empty(Click(form, "ButtonCopy"))
            Assert.Equal("", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Sub AboutShowsTheNameAndVersionUntilOK()
        Using form = Shown()
            ' The second pass shows that About opens again after OK has closed it.
            For opening = 1 To 2
                Click(form, "LabelAbout")
                Dim about = OpenForm("AboutBox")
                Dim texts = about.Controls.Cast(Of Control).Select(Function(c) c.Text).ToList()
                Assert.Contains(form.Text, texts)
                ' AboutBox_Load writes the assembly version after "Version ", so one label
                ' contains it.
                Assert.Contains(texts, Function(text) text.Contains(GetType(FormLottoNumberSelector).Assembly.GetName().Version.ToString()))
                Click(about, "ButtonOK")
                Assert.Null(OpenForm("AboutBox"))
            Next
        End Using
    End Sub

    <Fact>
    Sub HelpTellsOfEveryPartOfTheWindow()
        Using form = Shown()
            Click(form, "LabelHelp")
            Dim help = OpenForm("FormHelp")
            Dim text = Find(help, "TextBoxHelp").Text
            help.Close()
            ' The parts are each button's caption, three label names and every lottery in the
            ' combo box.
            Dim parts = form.Controls.OfType(Of Button).Select(Function(b) b.Text).
                Concat({"Lottery", "Included Number", "Excluded Number"}).
                Concat(DirectCast(Find(form, "ComboBoxLottery"), ComboBox).Items.Cast(Of String))
            Assert.All(parts, Sub(part) Assert.Contains(part, text))
        End Using
    End Sub

    <Fact>
    Sub PrintFormPrintsOnePageOnTheDefaultPrinter()
        ' The count before printing lets the test wait for exactly one more finished job.
        Dim before = CompletedJobs()
        Using form = Shown()
            Click(form, "ButtonSelect")
            Assert.Empty(Click(form, "ButtonPrint"))
        End Using
        Dim waited = Stopwatch.StartNew()
        ' The job finishes outside the test process, so this polls twice a second for up to 60
        ' seconds.
        Do While CompletedJobs() = before AndAlso waited.Elapsed.TotalSeconds < 60
            Threading.Thread.Sleep(500)
        Loop
        Assert.Equal(before + 1, CompletedJobs())
    End Sub

    Private Function CompletedJobs() As Integer
        ' lpstat -W completed -o lists one completed job per line, so the number of non-empty
        ' lines is the job count.
        Return Run("lpstat", "-W completed -o").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    <Fact>
    Sub TheProgramStartsAndEndEndsIt()
        ' The exe beside the tests, not the shadow copy that the test host loaded.
        Using program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MeldeVex.exe") & """")
            ' timeout stops the search after 30 seconds; otherwise xdotool waits for a visible
            ' window with this title and focuses it, so the keys reach it.
            Run("timeout", "30 xdotool search --sync --onlyvisible --name ""WelriDex Lotto Number Selector"" windowfocus --sync")
            ' The test relies on five Tabs landing on the button that ends the program, which
            ' space then presses.
            Run("xdotool", "key Tab Tab Tab Tab Tab space")
            ' WaitForExit returns False if the program still runs after 30 seconds; exit code 0
            ' means it ended normally.
            Assert.True(program.WaitForExit(30000))
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

    Private Function Run(command As String, arguments As String) As String
        ' UseShellExecute must be False for standard output to be redirected.
        Using child = Process.Start(New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Output is read to the end before waiting, so a full pipe cannot stall the child.
            Dim output = child.StandardOutput.ReadToEnd()
            child.WaitForExit()
            Return output
        End Using
    End Function
End Class
