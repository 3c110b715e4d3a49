''' <summary>
''' Closes this form when the exit button is clicked; a modelessly shown form is also disposed by
''' Close.
''' </summary>
Public Class Tutorial

    Private Sub Tutorial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ExitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBtn.Click
        Me.Close()
    End Sub
End Class
