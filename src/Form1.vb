Public Class Form1

    ''' <summary>
    ''' Opens Help in place of the main window, which Help brings back when it closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Help.Show()
        Me.Hide()
    End Sub
End Class
