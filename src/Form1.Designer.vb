<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindFriendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeopleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlacesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CelebritiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookLiteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessengerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMoneyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 28)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(789, 477)
        Me.WebBrowser1.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookToolStripMenuItem, Me.MessengerToolStripMenuItem, Me.SaveMoneyToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(789, 28)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookHomeToolStripMenuItem, Me.FindFriendsToolStripMenuItem, Me.GroupsToolStripMenuItem, Me.PeopleToolStripMenuItem, Me.PagesToolStripMenuItem, Me.PlacesToolStripMenuItem, Me.GamesToolStripMenuItem, Me.CelebritiesToolStripMenuItem, Me.FacebookLiteToolStripMenuItem1})
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(98, 24)
        Me.FacebookToolStripMenuItem.Text = "< Facebook"
        '
        'FacebookHomeToolStripMenuItem
        '
        Me.FacebookHomeToolStripMenuItem.Name = "FacebookHomeToolStripMenuItem"
        Me.FacebookHomeToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.FacebookHomeToolStripMenuItem.Text = "Home"
        '
        'FindFriendsToolStripMenuItem
        '
        Me.FindFriendsToolStripMenuItem.Name = "FindFriendsToolStripMenuItem"
        Me.FindFriendsToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.FindFriendsToolStripMenuItem.Text = "Find Friends"
        '
        'GroupsToolStripMenuItem
        '
        Me.GroupsToolStripMenuItem.Name = "GroupsToolStripMenuItem"
        Me.GroupsToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.GroupsToolStripMenuItem.Text = "Groups"
        '
        'PeopleToolStripMenuItem
        '
        Me.PeopleToolStripMenuItem.Name = "PeopleToolStripMenuItem"
        Me.PeopleToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.PeopleToolStripMenuItem.Text = "People"
        '
        'PagesToolStripMenuItem
        '
        Me.PagesToolStripMenuItem.Name = "PagesToolStripMenuItem"
        Me.PagesToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.PagesToolStripMenuItem.Text = "Pages"
        '
        'PlacesToolStripMenuItem
        '
        Me.PlacesToolStripMenuItem.Name = "PlacesToolStripMenuItem"
        Me.PlacesToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.PlacesToolStripMenuItem.Text = "Places"
        '
        'GamesToolStripMenuItem
        '
        Me.GamesToolStripMenuItem.Name = "GamesToolStripMenuItem"
        Me.GamesToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.GamesToolStripMenuItem.Text = "Games"
        '
        'CelebritiesToolStripMenuItem
        '
        Me.CelebritiesToolStripMenuItem.Name = "CelebritiesToolStripMenuItem"
        Me.CelebritiesToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.CelebritiesToolStripMenuItem.Text = "Celebrities"
        '
        'FacebookLiteToolStripMenuItem1
        '
        Me.FacebookLiteToolStripMenuItem1.Name = "FacebookLiteToolStripMenuItem1"
        Me.FacebookLiteToolStripMenuItem1.Size = New System.Drawing.Size(175, 26)
        Me.FacebookLiteToolStripMenuItem1.Text = "Facebook Lite"
        '
        'MessengerToolStripMenuItem
        '
        Me.MessengerToolStripMenuItem.Name = "MessengerToolStripMenuItem"
        Me.MessengerToolStripMenuItem.Size = New System.Drawing.Size(106, 24)
        Me.MessengerToolStripMenuItem.Text = "Messenger >"
        '
        'SaveMoneyToolStripMenuItem
        '
        Me.SaveMoneyToolStripMenuItem.Name = "SaveMoneyToolStripMenuItem"
        Me.SaveMoneyToolStripMenuItem.Size = New System.Drawing.Size(114, 24)
        Me.SaveMoneyToolStripMenuItem.Text = "# Save Money"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(789, 505)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Facebook Pro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FacebookToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveMoneyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MessengerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FacebookHomeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FindFriendsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PeopleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PagesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PlacesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GamesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CelebritiesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FacebookLiteToolStripMenuItem1 As ToolStripMenuItem
End Class
