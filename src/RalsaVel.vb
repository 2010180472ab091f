''' <summary>
''' Main window. Each site tab holds exactly one WebBrowser as its only control, and the Back,
''' Forward and Refresh buttons depend on that. The Home tab holds no browser.
''' </summary>
Public Class RalsaVel

    Private Sub OnTopForNowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnTopForNowToolStripMenuItem.Click
        ' CheckOnClick is set in the designer, so Checked already holds the new state when Click
        ' runs. Each click toggles TopMost.
        If OnTopForNowToolStripMenuItem.Checked = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+U is set in the designer as this item's shortcut.
    ''' </summary>
    Private Sub UpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesToolStripMenuItem.Click
        ' Process.Start with a URL hands it to the system's default browser, so this page opens
        ' outside the app, not in a tab.
        System.Diagnostics.Process.Start("http://litebrowser.example/")
    End Sub

    ''' <summary>
    ''' F1 is set in the designer as this item's shortcut.
    ''' </summary>
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://litebrowser.example/documentation")
    End Sub

    Private Sub DiscussionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscussionsToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://litebrowser.example/discussions")
    End Sub

    ''' <summary>
    ''' The About box uses vbInformation to show the information icon. The lines are joined with
    ''' vbLf.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        'Msg box to show the about msg
        MsgBox("Lite!" & vbLf & "Pelteto! Lite" & vbLf & "Copyright © Pelteto! Systems 2011" & vbLf & "contact@litebrowser.example" & vbLf & "twitter.com/example_author" + vbLf + "www.litebrowser.example/lite" + vbLf + "This software is fully open-source - it is NOT to be sold!" + vbLf + "Help & Testing: J. Doe" & vbLf & "Logo and Icon Design: iconart.example, FamFamFam and Sam Taylor" + vbLf + vbLf + "By the way... if you like this program then you should know that it was developed and programmed by a 13-year-old called Alex Smith (twitter.com/example_author)." + vbLf + "Thanks!", vbInformation)
    End Sub

    ''' <summary>
    ''' Ctrl+Del is set in the designer as this item's shortcut. It sits next to Del, which closes
    ''' only the current tab.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' This closes every form and so every tab.
        Application.Exit()
    End Sub

    Private Sub FacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookToolStripMenuItem.Click
        ' This also brings the window back up if a shortcut key opens a tab while the form is
        ' minimised. The entries from Facebook to Last.FM all load the mobile "m." hosts and use
        ' Normal size.
        Me.WindowState = FormWindowState.Normal 'Set the window state to normal when tabs are added
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        ' This keeps script error dialogs from the loaded site from popping up over the window.
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://m.facebook.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Facebook" 'Set the name of the tab
        ' The browser must be the first and only control added to the tab, because the navigation
        ' buttons read Controls(0).
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        ' Selecting the new tab makes the toolbar buttons act on it, since they always work on
        ' SelectedTab.
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub MySpaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySpaceToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal 'Set the window state to normal when tabs are added
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://m.myspace.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "MySpace" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub TwitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal 'Set the window state to normal when tabs are added
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://m.twitter.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Twitter" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    ''' <summary>
    ''' This is the same tab set-up as Facebook. A change to how tabs are built has to be repeated
    ''' in every site handler.
    ''' </summary>
    Private Sub BeboToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeboToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal 'Set the window state to normal when tabs are added
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://m.bebo.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Bebo" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub FriendsterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FriendsterToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal 'Set the window state to normal when tabs are added
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://m.friendster.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Friendster" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub LinkedInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkedInToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal 'Set the window state to normal when tabs are added
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://m.linkedin.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "LinkedIn" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub FlickrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlickrToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal 'Set the window state to normal when tabs are added
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        ' This address has no trailing slash, unlike most of the others.
        wb.Navigate("http://m.flickr.com") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Flickr" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    ''' <summary>
    ''' The tab text here differs from the menu item name. Only the tab text is shown on the tab.
    ''' </summary>
    Private Sub LastFMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastFMToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal 'Set the window state to normal when tabs are added
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://m.last.fm/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Last.FM" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub BehanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BehanceToolStripMenuItem.Click
        ' The entries from Behance to Virb load the full sites and maximise the window, unlike the
        ' mobile entries above them.
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://behance.net/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Behance" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub BloggerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BloggerToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://blogger.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Blogger" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub ClassMatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassMatesToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://classmates.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "ClassMates" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub DeviantArtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviantArtToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://deviantart.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "DeviantArt" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub FlixsterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlixsterToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://flixster.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Flixster" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub IMeemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMeemToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        ' This tab's address is a path on another site, not a host of its own.
        wb.Navigate("http://myspace.com/imeem/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "iMeem" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub NingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NingToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://ning.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Ning" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub TechnoratiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnoratiToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://technorati.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Technorati" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub TumblrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TumblrToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://tumblr.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Tumblr" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub VimeoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VimeoToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        ' This address has no trailing slash, unlike most of the others.
        wb.Navigate("http://vimeo.com") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Vimeo" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub VirbToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VirbToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
        Dim tb As New TabPage 'Create a new tab called tb
        Dim wb As New WebBrowser 'Create a new web browser called wb
        wb.ScriptErrorsSuppressed = True
        wb.Navigate("http://virb.com/") 'Set the browser to go to "_____" page
        wb.Dock = DockStyle.Fill 'Set the browser to fill it's container
        tb.Text = "Virb" 'Set the name of the tab
        tb.Controls.Add(wb) 'Add the browser to the tab
        PeltetoTabControl.TabPages.Add(tb) 'Add the tab
        PeltetoTabControl.SelectedTab = tb 'Select the newly created tab
    End Sub

    Private Sub FacebookAPIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookAPIToolStripMenuItem.Click
        ' The developer links open in the default browser like the help links, not in a tab.
        System.Diagnostics.Process.Start("http://developers.facebook.com/")
    End Sub

    Private Sub MySpaceAPIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySpaceAPIToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://developer.myspace.com/")
    End Sub

    Private Sub TwitterAPIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterAPIToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://dev.twitter.com/")
    End Sub

    'Code to close a tab
    Public Sub CloseTabToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseTabToolStripButton.Click
        ' This removes whatever tab is selected, including the Home tab, which nothing adds back.
        Dim closedTab As TabPage = PeltetoTabControl.SelectedTab
        PeltetoTabControl.Controls.Remove(PeltetoTabControl.SelectedTab) 'Remove the currently selected tab
        If closedTab IsNot Nothing Then closedTab.Dispose() 'Free the page and its browser
    End Sub

    Private Sub RalsaVelNotifyIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RalsaVelNotifyIcon.MouseDoubleClick
        ' A hidden form keeps its Minimized state, so this test is true after the Resize handler
        ' has hidden the window.
        If Me.WindowState = FormWindowState.Minimized Then
            ' Show comes first so the form is visible before it leaves the minimised state.
            Me.Show()
            ' Setting Normal raises Resize again, but the Resize handler only hides when the state
            ' is Minimized, so the window stays visible.
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    ''' <summary>
    ''' This runs on every resize. Only the minimised state hides the window.
    ''' </summary>
    Private Sub RalsaVel_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            ' Hiding on minimise takes the window off the taskbar, so the tray icon's double click
            ' is then the way back.
            Me.Hide()
        End If
    End Sub

    Private Sub CloseTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseTabToolStripMenuItem.Click
        ' This does the same as the Close Tab button. Keep the two handlers in step. This menu
        ' item carries the Del shortcut that the button's tooltip mentions.
        Dim closedTab As TabPage = PeltetoTabControl.SelectedTab
        PeltetoTabControl.Controls.Remove(PeltetoTabControl.SelectedTab) 'Remove the currently selected tab
        If closedTab IsNot Nothing Then closedTab.Dispose() 'Free the page and its browser
    End Sub

    Private Sub HomeTabPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeTabPage.Click
        ' Clicking the empty Home page opens the Add Tab menu, giving the blank page a way to
        ' start a tab.
        AddTabToolStripDropDownButton.ShowDropDown()
    End Sub

    Private Sub BackToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripButton.Click
        Try
            ' This takes the first control of the selected tab as the browser. On the Home tab
            ' there is no control, and after every tab is closed there is no selected tab. Either
            ' case throws, and the empty Catch turns the click into a no-op.
            Dim wb As WebBrowser = PeltetoTabControl.SelectedTab.Controls(0)
            ' GoBack is only called when there is history to go back to, so a fresh tab does
            ' nothing here.
            If wb.CanGoBack = True Then
                wb.GoBack()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ForwardToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripButton.Click
        Try
            ' This has the same rule as Back: the first control of the selected tab must be the
            ' WebBrowser, otherwise the Catch swallows the error.
            Dim wb As WebBrowser = PeltetoTabControl.SelectedTab.Controls(0)
            ' GoForward is only called after a Back, when there is forward history.
            If wb.CanGoForward = True Then
                wb.GoForward()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RefreshToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripButton.Click
        Try
            ' This has the same rule as Back. Refresh on a WebBrowser reloads the current page
            ' rather than only repainting the control.
            Dim wb As WebBrowser = PeltetoTabControl.SelectedTab.Controls(0)
            wb.Refresh()
        Catch ex As Exception
        End Try
    End Sub

End Class
