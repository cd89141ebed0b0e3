''' <summary>
''' Help window that brings the default Form1 instance back when it closes, and whose link loads a
''' fixed page in Form1's browser control.
''' </summary>
Public Class Help

    ''' <summary>
    ''' Runs on every close path, so Form1 reappears however this window is dismissed.
    ''' </summary>
    Private Sub Help_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Close
        Form1.Show()
    End Sub

    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Uses Form1's embedded browser rather than opening a separate one.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'Visit LanveVan
        Form1.WebKitBrowser1.Navigate("http://blog.example")
    End Sub
End Class
