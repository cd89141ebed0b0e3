' Stand-in for WebKit.NET's WebKitBrowser, whose browser engine runs on Windows only.
' It loads no page: it keeps the address it was sent to as its Text and paints it.
Public Class WebKitBrowser
    Inherits System.Windows.Forms.Control

    Public Sub Navigate(ByVal url As String)
        Me.Text = url
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Me.Text, Me.Font, Me.ClientRectangle, Me.ForeColor)
    End Sub
End Class
