''' <summary>
''' Closes this form whenever its OK button raises a Click event.
''' </summary>
Public Class newabout

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Me.Close()
    End Sub

End Class
