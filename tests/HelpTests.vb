''' <summary>
''' Tests the help flow through the project's default form instances. OpenHelp shows Form1 and
''' clicks its button, and each test then checks what Help does: its visibility and text, closing
''' it, or its link. Dispose clears both default instances, so the next test gets new forms.
''' </summary>
Public Class HelpTests
    Implements System.IDisposable

    Private Shared Function OpenHelp() As Global.BunnIE.Form1
        Dim main As Global.BunnIE.Form1 = Global.BunnIE.My.MyProject.Forms.Form1
        main.Show()
        ' PerformClick runs Button1_Click, which shows Help and hides Form1.
        main.Button1.PerformClick()
        Return main
    End Function

    <Fact>
    Public Sub HelpButtonOpensHelpWithItsTextAndHidesTheMainWindow()
        Dim main As Global.BunnIE.Form1 = OpenHelp()
        Dim help As Global.BunnIE.Help = Global.BunnIE.My.MyProject.Forms.Help
        Assert.True(help.Visible)
        Assert.False(main.Visible)
        Assert.StartsWith("BunnIE is a small web browser.", help.Label2.Text)
    End Sub

    <Fact>
    Public Sub ClosingHelpBringsTheMainWindowBack()
        Dim main As Global.BunnIE.Form1 = OpenHelp()
        Global.BunnIE.My.MyProject.Forms.Help.Close()
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub HelpLinkSendsTheMainBrowserToTheBlog()
        Dim main As Global.BunnIE.Form1 = OpenHelp()
        Dim link As LinkLabel = Global.BunnIE.My.MyProject.Forms.Help.LinkLabel1
        'Mono's LinkLabel has no working PerformClick: raise the click as its mouse handling does.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Assert.Equal("http://blog.example", main.WebKitBrowser1.Text)
    End Sub

    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Setting a default instance to Nothing disposes that form, so the next access builds a
        ' new one.
        Global.BunnIE.My.MyProject.Forms.Help = Nothing
        Global.BunnIE.My.MyProject.Forms.Form1 = Nothing
    End Sub
End Class
