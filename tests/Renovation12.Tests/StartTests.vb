''' <summary>
''' The main window as the start makes it (My.Forms' Frm0Main), and the screens it opens.
''' </summary>
<TestFixture>
Public Class StartTests
    Inherits WindowTest

    <Test>
    Public Sub LoadSetsMainForm()
        ' Loading the main window makes MainForm refer to that same instance.
        Assert.AreSame(Main, MainForm)
    End Sub

    <Test>
    Public Sub HelpShowsTheHelpText()
        Main.BtnHelp.PerformClick()
        Assert.IsTrue(FormHelp.Visible)
        ' The help text is expected to describe the Save Project button.
        StringAssert.Contains("Save Project", FormHelp.RTXThelp.Text)
        FormHelp.Close()
    End Sub

    <Test>
    Public Sub AboutShowsTheVersion()
        ' My.Application.Info describes the entry assembly: the program when it runs, the test
        ' runner here.
        Dim Info = Global.Renovation12.My.MyProject.Application.Info
        Main.BtnAbout.PerformClick()
        Application.DoEvents()
        Assert.AreEqual(Info.Title, FormAbout.ApplicationTitle.Text)
        Assert.AreEqual("Version " & Info.Version.ToString, FormAbout.Version.Text)
        Assert.AreEqual(Info.Copyright, FormAbout.Copyright.Text)
        FormAbout.OKButton.PerformClick()
        Application.DoEvents()
        ' OK closes the about box and disposes of it.
        Assert.IsTrue(FormAbout.IsDisposed)
    End Sub

    <Test>
    Public Sub CostScreensKeepWhatWasTypedWhenClosed()
        Main.BtnSoftCost.PerformClick()
        Assert.IsTrue(FormSoftCost.Visible)
        FormSoftCost.TxtLegal.Text = "1500"
        ' Closing a cost screen and reopening it must show the same instance with its text kept,
        ' not a fresh, empty one.
        FormSoftCost.Close()
        Application.DoEvents()
        Main.BtnSoftCost.PerformClick()
        Assert.IsTrue(FormSoftCost.Visible)
        Assert.AreEqual("1500", FormSoftCost.TxtLegal.Text)

        Main.BtnHardCost.PerformClick()
        Assert.IsTrue(FormHardCost.Visible)
        FormHardCost.TxtDEle.Text = "250"
        ' The same check for the hard cost screen.
        FormHardCost.Close()
        Application.DoEvents()
        Main.BtnHardCost.PerformClick()
        Assert.IsTrue(FormHardCost.Visible)
        Assert.AreEqual("250", FormHardCost.TxtDEle.Text)
    End Sub
End Class
