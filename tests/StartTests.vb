<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ''' <summary>
    ''' Gives the test access to the protected OnCreateMainForm, so it can read MainForm without
    ''' starting the message loop.
    ''' </summary>
    Friend Class StartingApplication
        Inherits Global.BunnIE.My.MyApplication

        Friend Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesForm1WithItsBrowserTheMainForm()
        Dim app As New StartingApplication()
        Dim main As Global.BunnIE.Form1 = Global.BunnIE.My.MyProject.Forms.Form1
        ' Same-instance check: startup must reuse the default Form1.
        Assert.Same(main, app.CreateMainForm())
        Assert.Same(main, main.WebKitBrowser1.Parent)
        Assert.True(app.SaveMySettingsOnExit)
    End Sub
End Class
