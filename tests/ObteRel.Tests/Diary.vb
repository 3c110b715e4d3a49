Imports System.Reflection

' Form1 in the test host: the host is the program here, so dateinfo.xml lies beside it.
Module Diary

    Public ReadOnly DataFile As String = IO.Path.Combine(Application.StartupPath, "dateinfo.xml")

    ' Shows a new Form1 with the given diary beside it, or with none.
    Public Function Open(Optional ByVal xml As String = Nothing) As ObteRel.Form1
        If xml Is Nothing Then IO.File.Delete(DataFile) Else IO.File.WriteAllText(DataFile, xml)
        Dim form As New ObteRel.Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' A diary of whole entries, as SaveDiary writes it.
    Public Function Entries(ByVal ParamArray rows As String()) As String
        Dim xml As String = "<DiaryDS xmlns=""http://tempuri.org/DiaryDS.xsd"">"
        For Each row As String In rows
            Dim f As String() = row.Split("|"c)
            xml &= String.Format("<DiaryEntry><Date>{0}T00:00:00</Date><Time>{0}T{1}:00</Time><EntryInfo>{2}</EntryInfo>" &
                "<Distance>{3}</Distance><Surface>{4}</Surface><Wind>{5}</Wind><Distance2>{6}</Distance2>" &
                "<TimeFinish>{0}T13:00:00</TimeFinish><HoursNumeric>{7}</HoursNumeric><MinutesNumeric>{8}</MinutesNumeric>" &
                "<SecondsNumeric>{9}</SecondsNumeric><Weather>{10}</Weather></DiaryEntry>", f)
        Next
        Return xml & "</DiaryDS>"
    End Function

    ' Runs action while a timer closes the message box or print preview that it opens;
    ' returns the message box's text or the dialog's type name, or Nothing if none opened.
    Public Function Dismiss(ByVal action As Action) As String
        Dim seen As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing OrElse TypeOf dialog Is PrintPreviewDialog Then
                        seen = If(text Is Nothing, dialog.GetType().Name, CStr(text.GetValue(dialog)))
                        dialog.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return seen
    End Function

    ' Gives the control the focus, as a click does, so that its binding takes the value when it is left.
    Public Sub Enter(ByVal control As Control, ByVal value As Object, Optional ByVal name As String = "Value")
        control.Focus()
        control.GetType().GetProperty(name).SetValue(control, value)
        Application.DoEvents()
    End Sub

End Module
