''' <summary>
''' Main window that hosts WebBrowser1 on a social site and routes menu clicks to pages. Most menu
''' handlers call WebBrowser1.Navigate, so the page loads inside this form. A few handlers call
''' Process.Start, which sends the URL outside the app instead. The Messenger item is the only one
''' that reaches another form: it shows Form2 and loads a page in that form's own browser.
''' Navigation is asynchronous, and no handler waits for or reads the loaded page.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Starts the first page load as soon as the form appears; the home menu item reloads this
        ' same address, so changing one without the other makes them disagree.
        WebBrowser1.Navigate("http://facebook.com")

    End Sub

    ''' <summary>
    ''' Raised when a page finishes loading; the handler is empty, so nothing runs after Navigate
    ''' completes.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub FreeMusicToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Process.Start("http://site-a.example/")

    End Sub

    Private Sub ShoppingToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Process.Start("http://site-b.example/")

    End Sub

    Private Sub SavingsToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Process.Start("http://site-c.example")

    End Sub

    Private Sub FacebookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacebookToolStripMenuItem.Click

    End Sub

    Private Sub SaveMoneyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveMoneyToolStripMenuItem.Click

        ' Process.Start hands the URL to the shell, so it opens in the default browser, not in
        ' WebBrowser1.
        Process.Start("http://site-c.example")

    End Sub

    Private Sub DownloadToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Process.Start("http://download.com")

    End Sub

    Private Sub MessengerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MessengerToolStripMenuItem.Click

        ' Setting Visible on the default Form2 instance shows it without blocking and creates it
        ' on first use, so its browser exists before Navigate is called.
        Form2.Visible = True
        Form2.WebBrowser1.Navigate("http://messenger.com")

    End Sub

    Private Sub FacebookHomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacebookHomeToolStripMenuItem.Click

        WebBrowser1.Navigate("http://facebook.com")

    End Sub

    Private Sub FacebookLiteToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Despite its name, this loads the messenger site into the main browser rather than into
        ' Form2.
        WebBrowser1.Navigate("https://messenger.com/")

    End Sub

    Private Sub FindFriendsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindFriendsToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.facebook.com/find-friends")

    End Sub

    Private Sub GroupsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GroupsToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.facebook.com/directory/groups/")

    End Sub

    Private Sub PeopleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PeopleToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.facebook.com/directory/people/")

    End Sub

    Private Sub PagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PagesToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.facebook.com/directory/pages/")

    End Sub

    Private Sub PlacesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlacesToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.facebook.com/directory/places/")
    End Sub

    Private Sub GamesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GamesToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.facebook.com/games/")
    End Sub

    Private Sub CelebritiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CelebritiesToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.facebook.com/directory/celebrities/")


    End Sub

    ''' <summary>
    ''' This is the Lite item bound by its Handles clause; it navigates the main browser to the lite
    ''' page.
    ''' </summary>
    Private Sub FacebookLiteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FacebookLiteToolStripMenuItem1.Click

        WebBrowser1.Navigate("https://www.facebook.com/lite/")

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub TopFreeAppsToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Process.Start("http://site-d.example/")

    End Sub

End Class
