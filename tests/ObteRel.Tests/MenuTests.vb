''' <summary>
''' Checks the buttons and menu items of Form1: the average-speed sum, the three ways out that save
''' the diary, printing, print preview and the Help windows. Clicks go through PerformClick. Where a
''' click opens a message box or preview, Diary.Dismiss closes it and reports what was shown. Saved
''' files are checked by reading them back into a fresh form.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub AverageSpeedIsDistanceAnHour()
        Dim form As ObteRel.Form1 = Open()
        form.Distance.Value = 10D
        form.HoursNumeric.Value = 1D
        form.MinutesNumeric.Value = 5D
        form.SecondsNumeric.Value = 30D
        form.CalculateTotals.PerformClick()
        ' 10 km in 1 h 5 min 30 s is 10 / (65.5 / 60) = 9.1603, so only the leading digits are
        ' checked.
        Assert.StartsWith("9.16", form.LblAveragePace.Text)
        Assert.Equal("kmph", form.LblDistanceType.Text)
        ' The unit follows DistanceType: KM gives kmph and Miles gives mph.
        form.DistanceType.SelectedItem = "Miles"
        form.CalculateTotals.PerformClick()
        Assert.Equal("mph", form.LblDistanceType.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AverageSpeedOfAZeroRunLengthIsNoError()
        Dim form As ObteRel.Form1 = Open()
        form.Distance.Value = 10D
        ' With hours, minutes and seconds all zero, the Double division 10 / 0 gives positive
        ' infinity, not an exception.
        form.CalculateTotals.PerformClick()
        Assert.True(Double.IsPositiveInfinity(Double.Parse(form.LblAveragePace.Text)))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub QuitExitAndClosingEachSaveTheWholeDiary()
        Dim closings As New Dictionary(Of String, Action(Of ObteRel.Form1)) From {
            {"Quit", Sub(form) form.QuitBtn.PerformClick()},
            {"File Exit", Sub(form) form.ExitToolStripMenuItem.PerformClick()},
            {"Closing", Sub(form) form.Close()}}
        For Each closing In closings
            Dim form As ObteRel.Form1 = Open(Entries("2026-03-02|07:30|Hills|5.5|Trail|High|Miles|1|45|10|Snow"))
            ' The name of the way out is typed into today's entry without leaving the box, so
            ' reading the file back shows whether that last edit was written.
            Enter(form.EntryInfo, closing.Key, "Text")
            Assert.Equal("ObteRel Data Saved", Dismiss(Sub() closing.Value.Invoke(form)))
            form.Dispose()
            ' A fresh form reads the saved file. Two list items and both entries' texts show that
            ' the whole diary was written, not just the current row.
            Dim again As ObteRel.Form1 = Open(IO.File.ReadAllText(DataFile))
            Assert.Equal(2, again.EntrySelector.Items.Count)
            Assert.Equal(closing.Key, again.EntryInfo.Text)
            again.DateSelector.SetDate(New Date(2026, 3, 2))
            Assert.Equal("Hills", again.EntryInfo.Text)
            again.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub PrintSendsAPageToThePrinter()
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before As Integer = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf").Length, 0)
        Dim form As ObteRel.Form1 = Open()
        form.PrintToolStripMenuItem.PerformClick()
        Dim waited As Integer = 0
        ' Polls every 250 ms for up to 30 s, because the job finishes apart from the test. This
        ' relies on the default printer writing each job as a PDF into the PDF folder of the
        ' user's home; the count taken before excludes older files.
        While waited < 30000 AndAlso Not (IO.Directory.Exists(folder) AndAlso IO.Directory.GetFiles(folder, "*.pdf").Length > before)
            Threading.Thread.Sleep(250)
            waited += 250
        End While
        Assert.Equal(before + 1, IO.Directory.GetFiles(folder, "*.pdf").Length)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsThePage()
        Dim form As ObteRel.Form1 = Open()
        Assert.Equal("PrintPreviewDialog", Dismiss(Sub() form.PrintPreviewToolStripMenuItem.PerformClick()))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub HelpOpensAboutAndTutorialAndTheirButtonsCloseThem()
        Dim form As ObteRel.Form1 = Open()
        form.AboutToolStripMenuItem.PerformClick()
        ' Single fails unless exactly one About window is open, and after OK it must be disposed,
        ' not just hidden.
        Dim about As ObteRel.newabout = Application.OpenForms.OfType(Of ObteRel.newabout)().Single()
        about.OkBtn.PerformClick()
        Assert.True(about.IsDisposed)
        form.TutorialToolStripMenuItem.PerformClick()
        Dim tutorial As ObteRel.Tutorial = Application.OpenForms.OfType(Of ObteRel.Tutorial)().Single()
        tutorial.ExitBtn.PerformClick()
        Assert.True(tutorial.IsDisposed)
        form.Dispose()
    End Sub

End Class
