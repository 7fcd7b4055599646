Imports System.Reflection
Imports FacebookPro

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as the program makes it, through My.Application's start, and clicks its menu items.
''' The desktop's browser is the stand-in stubs/browser, which logs each address it is handed.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates this file, so the constructor deletes it; from then on, the file's
    ''' existence means the stub browser has logged an address.
    ''' </summary>
    Private ReadOnly browserLog As String = Path.GetTempFileName()

    Public Sub New()
        File.Delete(browserLog)
        ' The relative path climbs four directories from the test output folder to reach
        ' stubs/browser, which the desktop opener then uses as its browser.
        Environment.SetEnvironmentVariable("BROWSER", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/browser")))
        Environment.SetEnvironmentVariable("BROWSER_LOG", browserLog)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a snapshot first, because closing a form removes it from OpenForms during
        ' the loop; closing every form leaves later tests a clean form count.
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
        Next
        File.Delete(browserLog)
    End Sub

    Private Shared Function StartMainForm() As Form
        ' The True argument allows the non-public constructor, and calling OnCreateMainForm builds
        ' the main form without starting the application's message loop.
        Dim app = DirectCast(Activator.CreateInstance(GetType(Form1).Assembly.GetType("FacebookPro.My.MyApplication"), True), Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim mainForm = app.ApplicationContext.MainForm
        ' OnCreateMainForm only creates the form, so it must be shown here before its Visible
        ' state can be checked.
        mainForm.Show()
        Return mainForm
    End Function

    Private Shared Function OpenForm2s() As Form2()
        Return Application.OpenForms.OfType(Of Form2)().ToArray()
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsIconAndMenu()
        Dim mainForm = StartMainForm()

        Assert.IsType(Of Form1)(mainForm)
        Assert.True(mainForm.Visible)
        Assert.NotNull(mainForm.Icon)
        Assert.Equal({"< Facebook", "Messenger >", "# Save Money"}, mainForm.MainMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
    End Sub

    <Fact>
    Public Sub FirstDropDownKeepsEachPageInTheMainWindow()
        Dim mainForm = StartMainForm()
        Dim formsBefore = Application.OpenForms.Count
        Dim dropDown = DirectCast(mainForm.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems

        ' All nine entries are clicked, and the test passes only if none opens another form or
        ' reaches the browser.
        Assert.Equal(9, dropDown.Count)
        For Each item As ToolStripItem In dropDown
            item.PerformClick()
        Next
        ' The pause gives a browser process, if one was started, time to write its log before the
        ' file check below.
        Threading.Thread.Sleep(1000)

        Assert.Equal(formsBefore, Application.OpenForms.Count)
        Assert.False(File.Exists(browserLog))
    End Sub

    <Fact>
    Public Sub MessengerReusesOneForm2UntilItIsClosed()
        Dim messenger = StartMainForm().MainMenuStrip.Items(1)

        messenger.PerformClick()
        Dim first = Assert.Single(OpenForm2s())
        Assert.True(first.Visible)
        messenger.PerformClick()
        Assert.Same(first, Assert.Single(OpenForm2s()))

        ' A closed Form2 leaves OpenForms, so the next click must create a fresh instance.
        first.Close()
        messenger.PerformClick()
        Dim second = Assert.Single(OpenForm2s())
        Assert.NotSame(first, second)
        Assert.True(second.Visible)
    End Sub

    <Fact>
    Public Sub SaveMoneyHandsItsAddressToTheDesktopBrowser()
        StartMainForm().MainMenuStrip.Items(2).PerformClick()

        Dim deadline = DateTime.Now.AddSeconds(10)
        ' The browser runs as a separate process, so this polls every 100 ms for up to ten
        ' seconds; the assertion then requires exactly one logged address.
        Do Until File.Exists(browserLog) OrElse DateTime.Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal({"http://site-c.example"}, File.ReadAllLines(browserLog))
    End Sub

End Class
