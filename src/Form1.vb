' A single form keeps a dated training diary in a typed DataSet stored as XML next to the
' executable. The constructor loads the file, and each calendar date change runs DateSelect, which
' finds that day's row or adds a default one and points the binding source at it. SaveDiary
' validates the focused control and rewrites the whole file; the Save button and form closing both
' call it. CalculateTotals derives total minutes and an hourly rate from the bound numeric fields,
' while the menus print the form or open help windows.
Imports System.IO
Public Class Form1

    Dim FilePath As String


    ''' <summary>
    ''' Holds the date DateSelect last handled, so a repeat event for the same start date is
    ''' skipped; it starts at the Date default value.
    ''' </summary>
    Dim CurrentDate As New Date

    Public Sub New()
        InitializeComponent()
        ' The diary file sits beside the executable, so every save and load uses that one path.
        FilePath = Application.StartupPath & "\dateinfo.xml"
        If File.Exists(FilePath) Then
            ' When no file exists the DataSet stays empty and rows are created as dates are
            ' picked.
            DiaryDS1.ReadXml(FilePath)
        End If
        ' DateChanged also has DateSelector_DateChanged_1 through Handles, so each change runs
        ' both the row selection and the label clearing.
        AddHandler DateSelector.DateChanged, AddressOf DateSelector_DateChanged
        ' Selects or creates the row for the calendar's initial date before the form is shown.
        Call DateSelect()
    End Sub


    Public Sub DataError(ByVal sender As Object, ByVal e As System.Data.FillErrorEventArgs)
        MessageBox.Show(Me, "An error occured loading ObteRel", "ObteRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub DateSelect()
        If DateSelector.SelectionRange.Start > Date.MinValue Then
            If DateSelector.SelectionRange.Start = CurrentDate Then Exit Sub
            Dim DiaryRow As DiaryDS.DiaryEntryRow
            DiaryRow = DiaryDS1.DiaryEntry.FindBy_Date(DateSelector.SelectionRange.Start)
            ' An existing row for the date is reused as is; only a missing date gets a new row.
            If Not DiaryRow Is Nothing Then
            Else
                EntryInfo.Text = ""
                ' A new row gets fixed defaults so every column is filled before it is added to
                ' the table.
                DiaryRow = DiaryDS1.DiaryEntry.NewDiaryEntryRow
                DiaryRow._Date = DateSelector.SelectionRange.Start.Date
                DiaryRow.Distance = 0
                DiaryRow.HoursNumeric = 0
                DiaryRow.MinutesNumeric = 0
                DiaryRow.SecondsNumeric = 0
                DiaryRow.EntryInfo = ""
                DiaryRow.Time = Date.Parse("12:00")
                DiaryRow.TimeFinish = Date.Parse("13:00")
                DiaryRow.Surface = "Road"
                DiaryRow.Wind = "Calm"
                DiaryRow.Weather = "Sunny"
                DiaryRow.Distance2 = "KM"
                DiaryRow.EntryInfo = EntryInfo.Text

                ' Adding the row at once means a date that was only viewed is still written on the
                ' next save.
                DiaryDS1.DiaryEntry.AddDiaryEntryRow(DiaryRow)

            End If
            ' Moves the binding source to the row's index in the table so the bound controls show
            ' that row.
            BindingSource1.Position = DiaryDS1.DiaryEntry.Rows.IndexOf(DiaryRow)
        End If
        ' Recorded after the branch, so the guard above compares against the last processed start
        ' date.
        CurrentDate = DateSelector.SelectionRange.Start
    End Sub

    Private Sub DateSelector_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs)
        Call DateSelect()


    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call SaveDiary()
    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        Call SaveDiary()

    End Sub

    Private Sub SaveDiary()

        ' File > Exit and the close box leave the focus where it was, so the focused field's
        ' binding takes its value here, before the diary is written.
        Me.ValidateChildren()
        ' FileMode.Create truncates any existing file, so each save replaces it with every row in
        ' the DataSet.
        Dim FileStream As New FileStream(FilePath, FileMode.Create)
        DiaryDS1.WriteXml(FileStream)
        FileStream.Close()
        FileStream.Dispose()
        MessageBox.Show(Me, "ObteRel Data Saved")
    End Sub
    Private Sub QuitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitBtn.Click
        ' Application.Exit raises FormClosing on the open form, so this path also saves through
        ' SaveDiary.
        Call System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged

    End Sub

    Private Sub RichTextBox1_value(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label shows the current date and time at load; Timer1 refreshes it on each tick.
        Label9.Text = Date.Now
        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label9.Text = Date.Now
    End Sub

    Private Sub EntryInfo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryInfo.TextChanged

    End Sub

    Private Sub DateSelector_DateChanged_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles DateSelector.DateChanged
        ' Clears the rate and unit labels so results worked out for one day are not shown for
        ' another.
        LblAveragePace.Text = ""
        LblDistanceType.Text = ""
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SecondsNumeric_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondsNumeric.ValueChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub CalculateTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateTotals.Click
        LblDistance.Text = Distance.Value
        ' Total time in minutes; for example 1 h 30 min 30 s gives 60 + 30 + 0.5 = 90.5.
        LblNumericTotal.Text = (HoursNumeric.Value * 60) + (MinutesNumeric.Value) + (SecondsNumeric.Value / 60)
        ' Distance per minute scaled to per hour; 10 over 90.5 minutes gives about 6.63.
        LblAveragePace.Text = (LblDistance.Text) / (LblNumericTotal.Text) * 60
        ' Any DistanceType text other than these two leaves the unit label as it was.
        If DistanceType.Text = "KM" Then
            LblDistanceType.Text = "kmph"
        ElseIf DistanceType.Text = "Miles" Then
            LblDistanceType.Text = "mph"
        End If

    End Sub

    Private Sub Distance_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Distance.ValueChanged

    End Sub


    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub

    Private Sub WeatherType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeatherType.SelectedIndexChanged

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Application.Exit()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

        PrintForm1.Print()

    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click

        ' Preview is switched on only for this call and reset afterwards, so a later Print goes to
        ' the printer.
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
        PrintForm1.Print()
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter

    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        ' Each click opens a new non-modal instance, so several can be open at once.
        Dim newabout As New newabout
        newabout.Show()

    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click

    End Sub

    Private Sub HoursNumeric_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoursNumeric.ValueChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TutorialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutorialToolStripMenuItem.Click

        Dim tutorial As New Tutorial
        tutorial.Show()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
