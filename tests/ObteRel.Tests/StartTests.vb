Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks what Form1 shows right after it starts, both with no diary file and with one beside it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTodaysNewEntryAndTheClock()
        ' Without a diary, start must make exactly one entry, for today.
        IO.File.Delete(DataFile)
        ' As My.Application starts the program: OnCreateMainForm names the main form.
        Dim app As New ObteRel.My.MyApplication()
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' Reflection runs the generated OnCreateMainForm and reads MainForm, so the form is built
        ' the way the program's own start builds it.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As ObteRel.Form1 = app.GetType().GetProperty("MainForm", flags).GetValue(app)
        form.Show()
        Application.DoEvents()
        Assert.Equal(1, form.DiaryDS1.DiaryEntry.Count)
        Assert.Equal(Date.Today, CType(form.BindingSource1.Current, DataRowView)("Date"))
        Assert.Equal(Date.Today, form.DateSelector.SelectionStart)
        ' Label9 is a clock: its text must parse to a time within 5 seconds of now.
        Assert.True(Date.Now.Subtract(Date.Parse(form.Label9.Text)).TotalSeconds < 5)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub StartReadsTheDiaryBesideIt()
        Dim today As String = Date.Today.ToString("yyyy-MM-dd")
        ' One saved entry is dated today, so start must select it instead of adding a new one, and
        ' both rows must reach the list.
        Dim form As ObteRel.Form1 = Open(Entries("2026-03-02|07:30|Hills|5.5|Trail|High|Miles|0|45|10|Snow",
                                                 today & "|18:15|Track session|8|Track|Light|KM|0|40|0|Overcast"))
        Assert.Equal(2, form.DiaryDS1.DiaryEntry.Count)
        Assert.Equal(2, form.EntrySelector.Items.Count)
        Assert.Equal(Date.Today, form.DateSelector.SelectionStart)
        Assert.Equal("Track session", form.EntryInfo.Text)
        Assert.Equal("Track", form.SurfaceType.Text)
        Assert.Equal(40D, form.MinutesNumeric.Value)
        form.Dispose()
    End Sub

End Class
