''' <summary>
''' Checks that Form1 keeps one diary entry per day, bound to its controls. Each test opens a form
''' through Diary.Open, with or without a saved diary, then drives the calendar, the recent-entries
''' list or the input controls. Application.DoEvents pumps messages so that handlers and bindings
''' run before the checks. The tests compare the table row, found by date through FindBy_Date, with
''' the BindingSource's current item and the controls' text.
''' </summary>
Public Class EntryTests

    <Fact>
    Public Sub PickingANewDayMakesAnEntryWithTheDefaultsAndClearsTheSpeed()
        Dim form As ObteRel.Form1 = Open()
        ' The speed labels are filled by hand first, so the last check shows that changing the
        ' date emptied them.
        form.LblAveragePace.Text = "9.16"
        form.LblDistanceType.Text = "kmph"
        form.DateSelector.SetDate(New Date(2026, 3, 2))
        Application.DoEvents()
        ' The new day's row must exist, and it must be the one BindingSource1 points at.
        Dim row As ObteRel.DiaryDS.DiaryEntryRow = form.DiaryDS1.DiaryEntry.FindBy_Date(New Date(2026, 3, 2))
        Assert.Same(row, CType(form.BindingSource1.Current, DataRowView).Row)
        Assert.Equal("12:00", row.Time.ToString("HH:mm"))
        Assert.Equal({"0", "KM", "Road", "Calm", "Sunny", ""}, {row.Distance, row.Distance2, row.Surface, row.Wind, row.Weather, row.EntryInfo})
        Assert.Equal({0, 0, 0}, {row.HoursNumeric, row.MinutesNumeric, row.SecondsNumeric})
        Assert.Equal({"12:00", "0.00", "KM", "Road", "Calm", "Sunny", "0", ""},
                     {form.Time.Text, form.Distance.Text, form.DistanceType.Text, form.SurfaceType.Text, form.WindType.Text,
                      form.WeatherType.Text, form.HoursNumeric.Text, form.EntryInfo.Text})
        Assert.Equal("", form.LblAveragePace.Text & form.LblDistanceType.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub PickingADayWithAnEntryShowsItAsItWas()
        ' Fields run
        ' Date|Time|EntryInfo|Distance|Surface|Wind|Distance2|hours|minutes|seconds|Weather, so
        ' this entry is 5.5 miles in 1:45:10 on a trail with high wind in snow.
        Dim form As ObteRel.Form1 = Open(Entries("2026-03-02|07:30|Hills|5.5|Trail|High|Miles|1|45|10|Snow"))
        form.DateSelector.SetDate(New Date(2026, 3, 2))
        Application.DoEvents()
        ' There are two rows: the loaded entry and today's, made when the form opened. Going to a
        ' day that already has an entry adds none.
        Assert.Equal(2, form.DiaryDS1.DiaryEntry.Count)
        Assert.Equal({"07:30", "5.50", "Miles", "Trail", "High", "Snow", "1", "45", "10", "Hills"},
                     {form.Time.Text, form.Distance.Text, form.DistanceType.Text, form.SurfaceType.Text, form.WindType.Text,
                      form.WeatherType.Text, form.HoursNumeric.Text, form.MinutesNumeric.Text, form.SecondsNumeric.Text, form.EntryInfo.Text})
        form.Dispose()
    End Sub

    <Fact>
    Public Sub EditsGoIntoTheCurrentEntry()
        Dim form As ObteRel.Form1 = Open()
        Enter(form.Time, New Date(2026, 1, 1, 6, 45, 0))
        Enter(form.HoursNumeric, 1D)
        Enter(form.MinutesNumeric, 5D)
        Enter(form.SecondsNumeric, 30D)
        Enter(form.Distance, 10.25D)
        Enter(form.DistanceType, "Miles", "SelectedItem")
        Enter(form.SurfaceType, "Fell", "SelectedItem")
        Enter(form.WindType, "Moderate", "SelectedItem")
        Enter(form.WeatherType, "Hail", "SelectedItem")
        Enter(form.EntryInfo, "Windy fell run", "Text")
        ' Moving the focus off EntryInfo, the last control entered, is what makes its binding
        ' write the typed text into the row.
        form.CalculateTotals.Focus()
        Application.DoEvents()
        ' With no diary the form starts on today, so every edit above lands in today's row.
        Dim row As ObteRel.DiaryDS.DiaryEntryRow = form.DiaryDS1.DiaryEntry.FindBy_Date(Date.Today)
        Assert.Equal("06:45", row.Time.ToString("HH:mm"))
        Assert.Equal({1, 5, 30}, {row.HoursNumeric, row.MinutesNumeric, row.SecondsNumeric})
        Assert.Equal({"10.25", "Miles", "Fell", "Moderate", "Hail", "Windy fell run"},
                     {row.Distance, row.Distance2, row.Surface, row.Wind, row.Weather, row.EntryInfo})
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ChoosingARecentlyViewedEntryShowsItAndMovesTheCalendar()
        Dim form As ObteRel.Form1 = Open(Entries("2026-03-02|07:30|Hills|5.5|Trail|High|Miles|1|45|10|Snow"))
        ' Index 0 is the only saved entry, 2 March. The calendar must move to it as well as the
        ' controls.
        form.EntrySelector.Focus()
        form.EntrySelector.SelectedIndex = 0
        Application.DoEvents()
        Assert.Equal(New Date(2026, 3, 2), form.DateSelector.SelectionStart)
        Assert.Equal({"Hills", "Trail", "45"}, {form.EntryInfo.Text, form.SurfaceType.Text, form.MinutesNumeric.Text})
        form.Dispose()
    End Sub

End Class
