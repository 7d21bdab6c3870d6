Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports RustemSoft.Skater
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program's windows as the program joins them, against the stand-in browser engine and
' the stand-in update server, which serves the page that each test writes.
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' The update server maps a request's URL path onto this folder, so the page that WritePage
    ''' writes is answered for the path /DriveR8Convert/current_version.html.
    ''' </summary>
    Private Shared ReadOnly pages As String = Path.Combine(Path.GetTempPath(), "DriveR8ConvertTests")

    ''' <summary>
    ''' Runs once, before any test builds a form: it starts the server on a loopback port chosen by
    ''' the OS (port 0), then sets the variables that make the WebBrowser control load the webkit
    ''' engine and send its WebClient requests through that server as a proxy.
    ''' </summary>
    Shared Sub New()
        Directory.CreateDirectory(Path.Combine(pages, "DriveR8Convert"))
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' Serve never returns, so it needs its own thread; IsBackground lets the test process end
        ' while it still runs.
        Dim server As New Thread(Sub() Global.UpdateServer.UpdateServer.Serve(listener, pages)) With {.IsBackground = True}
        server.Start()
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
    End Sub

    Public Sub New()
        ' The engine keeps SynchronizationContext.Current when it loads and posts each page load
        ' to it, so each test thread needs a WinForms context for Pump's DoEvents to run those
        ' loads.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        ' Each test starts from a page whose version equals this program's 1.0.0.0.
        WritePage("Version = V1.0.0.0")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first because closing a form removes it from OpenForms.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        ' Clearing the default FormMain makes the next test get a new one, with its update state
        ' reset.
        RustemSoft.Skater.My.MyProject.Forms.FormMain = Nothing
    End Sub

    Private Shared Sub WritePage(text As String)
        File.WriteAllText(Path.Combine(pages, "DriveR8Convert", "current_version.html"), "<html><body>" & text & "</body></html>")
    End Sub

    ''' <summary>
    ''' Runs window messages until done is True or 10 seconds pass; a timeout returns quietly and
    ''' leaves the assertions after it to fail.
    ''' </summary>
    Private Shared Sub Pump(done As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(10)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Function Open(Of T As Form)() As T
        ' Gives Nothing when no form of type T is open and throws when more than one is.
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ''' <summary>
    ''' Reaches the protected OnCreateMainForm so a test can see the startup form without running
    ''' the application.
    ''' </summary>
    Private Class StartProbe
        Inherits RustemSoft.Skater.My.MyApplication

        Public Function MainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesFormMainTheMainFormWhoseHelpMenuOpensHelpAndAbout()
        Dim main = Assert.IsType(Of FormMain)(New StartProbe().MainWindow())
        main.Show()
        main.ToolStripMenuItemShowHelp.PerformClick()
        main.ToolStripMenuItemAbout.PerformClick()
        Assert.NotNull(Open(Of FormHelp)())
        Assert.NotNull(Open(Of FormAbout)())
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheAssemblyAttributesAndTheLegalTextAndOkClosesIt()
        Dim about As New FormAbout()
        about.Show()
        Assert.Equal("About DriveR8Convert", about.Text)
        Assert.Equal("Product Name     : DriveR8Convert", about.LabelProductName.Text)
        Assert.Equal("Product Version  : Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal("Product Copyright: Copyright (c) Alex Sample 2017-2019", about.LabelCopyright.Text)
        Assert.Equal("Product Author   : Alex Sample", about.LabelCompanyName.Text)
        Assert.Contains("WARRANTY, LIABILITY and LICENCE AGREEMENTS", about.RichTextBoxDescription.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpWindowShowsTheHelp()
        Dim help As New FormHelp()
        help.Show()
        Assert.Contains("PROGRAM UPDATE CHECK", help.RichTextBoxHelp.Text)
    End Sub

    <Theory>
    <InlineData("Version = V1.0.1.0", "1.0.1.0", "Your version is NOT up to date.  V1.0.1.0 is now AVAILABLE!")>
    <InlineData("Version = V1.0.0.10", "1.0.0.10", "Your version is NOT up to date.  V1.0.0.10 is now AVAILABLE!")>
    <InlineData("Version = V1.0.0.0", "1.0.0.0", "You have the latest version so no update is required.")>
    <InlineData("Version = V0.9.0.0", "0.9.0.0", "Your version is later than the official version.  No update available.")>
    <InlineData("Version 1.0.1.0", "Unknown", "Sorry - Current Version Information not Available.  Please try again later!")>
    Public Sub UpdateCheckFromTheAboutBoxComparesThePageVersion(page As String, current As String, info As String)
        ' A page that lacks the "Version = V" form, as in the last case, is expected to give
        ' "Unknown".
        WritePage(page)
        Dim about As New FormAbout()
        about.Show()
        about.ButtonCheckForUpdate.PerformClick()
        Dim check = Open(Of FormUpdateCheck)()
        ' The info box stays empty until the posted load has finished.
        Pump(Function() check.TextBoxInfo.Text <> "")
        Assert.Equal(current, check.TextBoxCurrentVersion.Text)
        Assert.Equal("1.0.0.0", check.TextBoxThisVersion.Text)
        Assert.Equal(info, check.TextBoxInfo.Text)
        Dim main = RustemSoft.Skater.My.MyProject.Forms.FormMain
        ' Only a check that read a version sets update_last_checked to today; an "Unknown" result
        ' is expected to leave it unset.
        Assert.Equal(current <> "Unknown", main.update_last_checked = main.today)
    End Sub

    <Theory>
    <InlineData("Version = V1.0.0.0", False)>
    <InlineData("Version = V1.0.1.0", True)>
    Public Sub AutomaticCheckAtStartClosesItsDialogUnlessANewerVersionExists(page As String, staysOpen As Boolean)
        WritePage(page)
        Dim main = RustemSoft.Skater.My.MyProject.Forms.FormMain
        ' Show raises Load; update_last_checked still holds Date's default, which is not today, so
        ' Load starts the automatic check.
        main.Show()
        Assert.True(main.update_check_auto)
        ' Once today is recorded the check has ended, so the flag is expected cleared and the
        ' dialog open only for a newer version.
        Pump(Function() main.update_last_checked = main.today)
        Assert.False(main.update_check_auto)
        Assert.Equal(staysOpen, Open(Of FormUpdateCheck)() IsNot Nothing)
    End Sub

End Class
