Imports System.IO

''' <summary>
''' One test a job of the program, through its own forms and modules.
''' </summary>
Public Class JobTests
    ''' <summary>
    ''' The tests read and rewrite the default config beside the program, so each test that needs a
    ''' clean default starts the program through Start again.
    ''' </summary>
    Private Shared ReadOnly DefaultCsv As String = ProgramFolder & "/default.csv"

    ''' <summary>
    ''' Rebuilds each of the twelve rows as "key,Description,URI,image" from the controls named by
    ''' field and row number, such as key1 or image12, so the rows can be compared with CSV lines
    ''' and live config rows.
    ''' </summary>
    Private Shared Function Rows(f As SydeLia.f_main_config) As String()
        Return Enumerable.Range(1, 12).Select(Function(n) String.Join(",", {"key", "Description", "URI", "image"}.Select(Function(box) f.Controls(box & n).Text))).ToArray
    End Function

    ''' <summary>
    ''' With default.csv removed, starting the program must write it again as a header plus twelve
    ''' rows, show those rows and load twelve buttons.
    ''' </summary>
    <Fact>
    Sub StartWritesMissingDefaultAndFillsTheRows()
        Run(Sub()
                File.Delete(DefaultCsv)
                Dim f = Start()
                Dim lines = File.ReadAllLines(DefaultCsv)
                Assert.Equal(13, lines.Length)
                Assert.Equal(lines.Skip(1), Rows(f))
                Assert.Equal(12, LiveConfig.Buttons.Count)
                Assert.Equal("Config: " & ProgramFolder & "\default.csv", f.Text)
            End Sub)
    End Sub

    <Fact>
    Sub OpenLoadsTheChosenCsv()
        Run(Sub()
                ' Twelve distinct rows, so a misplaced or missing row shows up in the comparison
                ' below.
                Dim written = Enumerable.Range(1, 12).Select(Function(n) $"K{n},desc {n},link:{n},/pic{n}.jpg").ToArray
                Dim path = TempCsv({"Button,Button_Description,Syrinscape_URI,Image_Location"}.Concat(written).ToArray)
                Dim f = Start()
                ' The dialog opens on this name, so pressing its Open button chooses the file; the
                ' second answer closes the "Config Loaded" message.
                f.OpenFileDialog1.FileName = path
                Dim titles = Answering(Sub() f.OpenToolStripMenuItem.PerformClick(), "Open", "OK")
                Assert.Equal({"Open", "Config Loaded"}, titles)
                Assert.Equal(written, Rows(f))
                Assert.Equal(path, current_config)
                Assert.Equal("Config: " & path, f.Text)
                ' Index 11 is the twelfth row, so this checks that the last row reaches the live
                ' config as well as the form.
                Assert.Equal("link:12", LiveConfig.Buttons(11).Button_URI)
            End Sub)
    End Sub

    <Fact>
    Sub SaveAsWritesHeaderAndTwelveRows()
        Run(Sub()
                Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString & ".csv")
                Dim f = Start()
                ' A comma and doubled quotes in one field check that saving quotes the field and
                ' that reading it back returns the same text.
                f.Description3.Text = "changed, ""twice"""
                f.SaveFileDialog1.FileName = path
                Dim titles = Answering(Sub() f.SaveToolStripMenuItem.PerformClick(), "Save", "OK", "OK")
                Assert.Equal("Config Saved", titles.Last)
                Dim lines = File.ReadAllLines(path)
                Assert.Equal("Button,Button_Description,Syrinscape_URI,Image_Location", lines(0))
                Assert.Equal(13, lines.Length)
                Assert.True(Loadfile(path))
                ' Reloading the saved file must give back the rows the form showed, field by
                ' field.
                Assert.Equal(Rows(f), LiveConfig.Buttons.Select(Function(b) String.Join(",", b.Button_KEY, b.Button_DESC, b.Button_URI, b.Button_ImageLocation)))
                ' A file cannot hold a folder, so this save fails.
                f.SaveFileDialog1.FileName = path & "/more.csv"
                ' The second save fails, so the log must report it and no "Config Saved" message
                ' may appear.
                titles = Answering(Sub() f.SaveToolStripMenuItem.PerformClick(), "Save", "OK", "OK")
                Assert.DoesNotContain("Config Saved", titles)
                Assert.StartsWith("Could not save", f.LiveLog.Text)
            End Sub)
    End Sub

    <Fact>
    Sub CancelInOpenAndSaveAsChangesNothing()
        Run(Sub()
                Dim f = Start()
                Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString & ".csv")
                f.SaveFileDialog1.FileName = path
                ' Cancelling must leave the buttons, the current config path and the log as they
                ' were, and must create no file.
                Assert.Equal({"Save As"}, Answering(Sub() f.SaveToolStripMenuItem.PerformClick(), "Cancel"))
                Assert.False(File.Exists(path))
                Answering(Sub() f.OpenToolStripMenuItem.PerformClick(), "Cancel")
                Assert.Equal(12, LiveConfig.Buttons.Count)
                Assert.Equal(ProgramFolder & "\default.csv", current_config)
                Assert.Equal("", f.LiveLog.Text)
                ' Editing after both cancels must still reach the live config, with the key
                ' upper-cased.
                f.Key1.Text = "z"
                Assert.Equal("Z", LiveConfig.Buttons(0).Button_KEY)
            End Sub)
    End Sub

    <Fact>
    Sub RestoreDefaultRewritesDefaultCsvAfterYes()
        Run(Sub()
                Dim f = Start()
                Dim before = File.ReadAllLines(DefaultCsv)
                File.WriteAllText(DefaultCsv, "edited")
                ' Answering No leaves the edited file alone; Yes brings back exactly the lines it
                ' had before.
                Answering(Sub() f.RestoreDefaultConfigToolStripMenuItem.PerformClick(), "No")
                Assert.Equal("edited", File.ReadAllText(DefaultCsv))
                Assert.Equal({"Sure?"}, Answering(Sub() f.RestoreDefaultConfigToolStripMenuItem.PerformClick(), "Yes"))
                Assert.Equal(before, File.ReadAllLines(DefaultCsv))
            End Sub)
    End Sub

    <Fact>
    Sub SmallWindowModeNarrowsAndMovesTheColumns()
        Run(Sub()
                Dim f = Start()
                f.SmallWindowModeToolStripMenuItem.PerformClick()
                ' In small window mode the URI column starts at 225 and ends at 325, and the image
                ' column starts 10 later at 335; the headings move with the columns.
                Assert.Equal({100, 100, 225, 100, 335}, {f.Description12.Width, f.URI12.Width, f.URI12.Left, f.image12.Width, f.image12.Left})
                Assert.Equal({225, 335}, {f.URILabel.Left, f.ImageLabel.Left})
                Assert.Equal(460, f.Width)
            End Sub)
    End Sub

    <Fact>
    Sub ExitEndsTheProgram()
        ' Runs this test assembly under mono with "exit", so ExitProbe clicks File > Exit. Code 0
        ' shows the process ended before ExitProbe returned 3. Standard error is read to its end
        ' before the wait, so a full pipe cannot block the child.
        Dim child = Process.Start(New ProcessStartInfo("mono", $"""{GetType(JobTests).Assembly.Location}"" exit") With {.UseShellExecute = False, .RedirectStandardError = True})
        Dim errors = child.StandardError.ReadToEnd
        Assert.True(child.WaitForExit(60000))
        Assert.True(child.ExitCode = 0, errors)
    End Sub

    <Fact>
    Sub EditingGoesUpperCaseIntoTheLiveConfig()
        Run(Sub()
                Dim f = Start()
                f.key7.Text = "a"
                f.Description7.Text = "new text"
                f.URI7.Text = "syrinscape-fantasy:x"
                f.image7.Text = "\Images\forest.jpg"
                Assert.Equal("A", f.key7.Text)
                Dim row = LiveConfig.Buttons(6)
                Assert.Equal({"A", "new text", "syrinscape-fantasy:x", "\Images\forest.jpg"}, {row.Button_KEY, row.Button_DESC, row.Button_URI, row.Button_ImageLocation})
            End Sub)
    End Sub

    <Fact>
    Sub TestButtonHandsItsLinkToTheSoundPlayer()
        Run(Sub()
                Dim f = Start()
                ' The browser engine writes one "play <link>" line for each link it is sent, and
                ' Played captures those lines.
                Assert.Equal({"play " & f.URI5.Text}, Played(Sub() f.test5.PerformClick()))
            End Sub)
    End Sub

    <Fact>
    Sub StartMenuOpensThePlayerInEitherMode()
        Run(Sub()
                Dim f = Start()
                f.StartInFullscreenModeToolStripMenuItem.PerformClick()
                Dim v = Forms.f_video
                ' Fullscreen mode shows a borderless player kept off the taskbar; hideable mode
                ' then changes the same window.
                Assert.True(v.Visible)
                Assert.Equal(FormBorderStyle.None, v.FormBorderStyle)
                Assert.False(v.ShowInTaskbar)
                f.StartInHideableModeToolStripMenuItem.PerformClick()
                Assert.Equal(FormBorderStyle.SizableToolWindow, v.FormBorderStyle)
                Assert.True(v.ShowInTaskbar)
            End Sub)
    End Sub

    <Fact>
    Sub PlayerKeyShowsEachMatchingRowAndSendsItsLink()
        Run(Sub()
                Dim f = Start()
                ' Row 9 also gets key 4, so pressing 4 sends the links of rows 4 and 9 in row
                ' order, and the player then shows row 9's picture.
                f.key9.Text = "4"
                f.image9.Text = ProgramFolder & "/Images/forest.jpg"
                f.StartInHideableModeToolStripMenuItem.PerformClick()
                Dim v = Forms.f_video
                Dim sent = Played(Sub() Press(v, Keys.D4))
                Assert.Equal({"play " & f.URI4.Text, "play " & f.URI9.Text}, sent)
                Assert.Equal(f.image9.Text, v.Image.ImageLocation)
                Press(v, Keys.D3)
                ' Pressing 3 shows row 3's picture from the default config, and clicking the
                ' picture hides the player.
                Assert.Equal(ProgramFolder & "\Images\icecave.jpg", v.Image.ImageLocation)
                Click(v.Image)
                Assert.False(v.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub StretchAndNoStretchSetHowThePictureFits()
        Run(Sub()
                Dim f = Start()
                ' Checking each option must set the player picture's size mode at once, without
                ' opening the player.
                f.nostretch.Checked = True
                Assert.Equal(PictureBoxSizeMode.CenterImage, Forms.f_video.Image.SizeMode)
                f.stretch.Checked = True
                Assert.Equal(PictureBoxSizeMode.StretchImage, Forms.f_video.Image.SizeMode)
            End Sub)
    End Sub

    <Fact>
    Sub HelpMenuOpensAboutAndHowToUseAgainAfterClosing()
        Run(Sub()
                Dim f = Start()
                ' Each window is closed after its first showing, so the second click must open a
                ' new visible one, and Single checks that only one is open.
                For Each pair In {(f.AboutToolStripMenuItem, GetType(SydeLia.f_about)), (f.HowToUseToolStripMenuItem, GetType(SydeLia.f_help))}
                    pair.Item1.PerformClick()
                    Dim first = Application.OpenForms.OfType(Of Form).Single(Function(w) w.GetType Is pair.Item2)
                    Assert.True(first.Visible)
                    first.Close()
                    pair.Item1.PerformClick()
                    Assert.True(Application.OpenForms.OfType(Of Form).Single(Function(w) w.GetType Is pair.Item2).Visible)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub ErrorsShowNewestFirstAndGoToTheLogFile()
        Run(Sub()
                Dim f = Start()
                Dim logFile = ProgramFolder & "/SydeLia.log"
                File.Delete(logFile)
                ' The first file's only row has a broken quoted field. The second file keeps rows
                ' 1 and 3 and drops row 2, whose bad field sits on the file's third line.
                Loadfile(TempCsv("h", "1,""a""b,c,d"))
                Loadfile(TempCsv("h", "1,a,b,c", "2,""x""y,c,d", "3,e,f,g"))
                Assert.Equal({"1", "3"}, LiveConfig.Buttons.Select(Function(b) b.Button_KEY))
                Dim shown = f.LiveLog.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                Assert.Equal(2, shown.Length)
                Assert.Contains("3", shown(0))
                Assert.Contains("2", shown(1))
                ' The window lists errors newest first, and the log file holds the same lines
                ' oldest first.
                Assert.Equal(shown.Reverse, File.ReadAllLines(logFile))
            End Sub)
    End Sub
End Class
