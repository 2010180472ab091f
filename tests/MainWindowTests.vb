<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives the main window as the program builds it: New RalsaVel(), Show(), then the
''' click of a menu item or button. Each runs on a thread of its own, bounded in time, since a
''' modal box or a hang under Mono would otherwise stop the whole run.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Binding flags for reaching non-public instance members through reflection. They are used to
    ''' raise the protected OnClick and OnMouseDoubleClick handlers and to read a private field of
    ''' the message box.
    ''' </summary>
    Private Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>
    ''' Runs the job on a freshly built and shown window. The Using block disposes the window
    ''' whether the job passes or throws, and any exception is carried back to the test thread after
    ''' Join.
    ''' </summary>
    Private Shared Sub WithWindow(job As Action(Of RalsaVel))
        Dim failure As Exception = Nothing
        ' IsBackground lets the process exit even when a hung job never returns after Join has
        ' given up on it.
        Dim runner As New Threading.Thread(
            Sub()
                Try
                    Using window As New RalsaVel()
                        window.Show()
                        WaitFor(Function() window.Visible)
                        job(window)
                    End Using
                Catch ex As Exception
                    ' Failed assertions inside the job land here. Without this catch they would be
                    ' thrown on a thread that the test does not watch, and the test would pass.
                    failure = ex
                End Try
            End Sub) With {.IsBackground = True}
        ' WinForms controls such as WebBrowser need a single-threaded apartment, and the apartment
        ' must be set before Start.
        runner.SetApartmentState(Threading.ApartmentState.STA)
        runner.Start()
        ' Join returns False on timeout. The stuck thread is then left running in the background
        ' and the test fails with this message.
        Assert.True(runner.Join(TimeSpan.FromSeconds(60)), "the window did not finish its job in time")
        ' Rethrows the captured exception with its original stack trace instead of wrapping it, so
        ' the report points at the failing assertion.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps the window's messages until the condition holds or three seconds pass.</summary>
    Private Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim clock = Stopwatch.StartNew()
        ' The condition is checked before each pump, so a condition that already holds returns at
        ' once. Otherwise it is polled about every 10 ms.
        Do Until condition() OrElse clock.ElapsedMilliseconds > 3000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' The condition is evaluated once more rather than reusing the loop's result, so a
        ' condition that turns true right at the deadline still counts.
        Return condition()
    End Function

    Private Shared Function SiteItem(window As RalsaVel, site As String) As ToolStripItem
        ' Looks up the item by its key, the site name plus "ToolStripMenuItem"; for example,
        ' "Twitter" becomes "TwitterToolStripMenuItem". An unknown name gives Nothing, and the
        ' caller's PerformClick then throws.
        Return window.AddTabToolStripDropDownButton.DropDownItems(site & "ToolStripMenuItem")
    End Function

    ''' <summary>
    ''' Checks that the click appended exactly one tab at the end and selected it, titled with the
    ''' item's text, and that the tab holds a single WebBrowser filling the page with script errors
    ''' suppressed.
    ''' </summary>
    Private Shared Sub AssertNewSiteTab(window As RalsaVel, name As String, tabsBefore As Integer)
        Dim tabs = window.PeltetoTabControl
        Assert.Equal(tabsBefore + 1, tabs.TabCount)
        Assert.Same(tabs.TabPages(tabs.TabCount - 1), tabs.SelectedTab)
        Assert.Equal(name, tabs.SelectedTab.Text)
        Dim browser = Assert.IsType(Of WebBrowser)(Assert.Single(tabs.SelectedTab.Controls.Cast(Of Control)()))
        Assert.Equal(DockStyle.Fill, browser.Dock)
        Assert.True(browser.ScriptErrorsSuppressed)
    End Sub

    <Fact>
    Public Sub WindowOpensWithToolbarAndHomeTab()
        WithWindow(
            Sub(window)
                Assert.Equal("Lite! | 1.1", window.Text)
                Assert.True(window.RalsaVelToolStrip.Visible)
                Assert.Equal(8, window.RalsaVelToolStrip.Items.Count)
                Assert.Same(window.HomeTabPage, window.PeltetoTabControl.SelectedTab)
            End Sub)
    End Sub

    <Fact>
    Public Sub MobileSitesOpenTheirTabAndPutTheWindowToNormal()
        WithWindow(
            Sub(window)
                ' All sites share one window. Minimising before each click makes the return to
                ' Normal observable as an effect of that click.
                For Each site In {"Facebook", "MySpace", "Twitter", "Bebo", "Friendster", "LinkedIn", "Flickr", "LastFM"}
                    window.WindowState = FormWindowState.Minimized
                    Assert.True(WaitFor(Function() window.WindowState = FormWindowState.Minimized))
                    ' The tab count is taken anew for each site because tabs pile up across the
                    ' loop.
                    Dim before = window.PeltetoTabControl.TabCount
                    Dim item = SiteItem(window, site)
                    item.PerformClick()
                    Assert.True(WaitFor(Function() window.WindowState = FormWindowState.Normal), site & " left the window minimised")
                    AssertNewSiteTab(window, item.Text, before)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub FullSitesOpenTheirTabAndMaximiseTheWindow()
        ' Mono reads a maximised window back as Normal, and cannot restore it, so each site gets a
        ' new window and the maximise shows in the window's size.
        For Each site In {"Behance", "Blogger", "ClassMates", "DeviantArt", "Flixster", "IMeem", "Ning", "Technorati", "Tumblr", "Vimeo", "Virb"}
            WithWindow(
                Sub(window)
                    Dim screenWidth = Screen.FromControl(window).WorkingArea.Width
                    ' A width below the working area proves the window is not yet maximised, so
                    ' reaching that width afterwards is caused by the click.
                    Assert.True(window.Width < screenWidth)
                    Dim item = SiteItem(window, site)
                    item.PerformClick()
                    Assert.True(WaitFor(Function() window.Width >= screenWidth), site & " did not maximise the window")
                    ' Each site gets a fresh window, which the first test shows starts with the
                    ' home tab alone, so one tab comes before the new one.
                    AssertNewSiteTab(window, item.Text, 1)
                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub CloseTabButtonAndMenuItemRemoveTheSelectedTab()
        WithWindow(
            Sub(window)
                Dim tabs = window.PeltetoTabControl
                window.TwitterToolStripMenuItem.PerformClick()
                Dim twitter = tabs.SelectedTab
                ' The home tab is selected so the close button is shown to remove the selected
                ' tab, not the newest one.
                tabs.SelectedTab = window.HomeTabPage
                window.CloseTabToolStripButton.PerformClick()
                Assert.Equal({twitter}, tabs.TabPages.Cast(Of TabPage)())
                Assert.True(window.HomeTabPage.IsDisposed)
                ' The browser is taken before its tab is closed so its disposal can still be
                ' checked afterwards.
                Dim browser = twitter.Controls(0)
                tabs.SelectedTab = twitter
                window.CloseTabToolStripMenuItem.PerformClick()
                Assert.Equal(0, tabs.TabCount)
                Assert.True(browser.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub BackForwardAndRefreshLeaveTheWindowAsItWas()
        WithWindow(
            Sub(window)
                Dim tabs = window.PeltetoTabControl
                ' Back, Forward and Refresh are tried in three states: home tab only, a site tab
                ' selected, and no tabs at all. Each time the tabs and the selection must stay as
                ' they were.
                Dim clickAll = Sub()
                                   window.BackToolStripButton.PerformClick()
                                   window.ForwardToolStripButton.PerformClick()
                                   window.RefreshToolStripButton.PerformClick()
                               End Sub
                clickAll()
                Assert.Equal({window.HomeTabPage}, tabs.TabPages.Cast(Of TabPage)())
                Assert.Same(window.HomeTabPage, tabs.SelectedTab)

                window.FacebookToolStripMenuItem.PerformClick()
                Dim facebook = tabs.SelectedTab
                clickAll()
                Assert.Equal({window.HomeTabPage, facebook}, tabs.TabPages.Cast(Of TabPage)())
                Assert.Same(facebook, tabs.SelectedTab)
                Assert.IsType(Of WebBrowser)(Assert.Single(facebook.Controls.Cast(Of Control)()))

                ' With every tab removed, SelectedTab is Nothing, and the three buttons must still
                ' not throw.
                tabs.TabPages.Clear()
                clickAll()
                Assert.Equal(0, tabs.TabCount)
                Assert.True(window.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub OnTopForNowTogglesTopMost()
        WithWindow(
            Sub(window)
                window.OnTopForNowToolStripMenuItem.PerformClick()
                Assert.True(window.TopMost)
                ' A second click shows the item toggles TopMost instead of only setting it.
                window.OnTopForNowToolStripMenuItem.PerformClick()
                Assert.False(window.TopMost)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickOnTheHomePageDropsTheAddTabMenuDown()
        WithWindow(
            Sub(window)
                ' OnClick is protected, so reflection raises the page's Click event as a user
                ' click would.
                GetType(Control).GetMethod("OnClick", Hidden).Invoke(window.HomeTabPage, {EventArgs.Empty})
                Assert.True(window.AddTabToolStripDropDownButton.DropDown.Visible)
                ' Closes the drop-down so it does not outlive the window.
                window.AddTabToolStripDropDownButton.HideDropDown()
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutBox()
        WithWindow(
            Sub(window)
                Dim title As String = Nothing
                Dim message As String = Nothing
                ' The About box is modal, so PerformClick blocks until it closes. This timer ticks
                ' through the modal loop on the same thread, finds the box as the open form that
                ' is not the window, records its title and text, and closes it so that
                ' PerformClick returns.
                Using closer As New Timer With {.Interval = 200}
                    AddHandler closer.Tick,
                        Sub()
                            Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot window)
                            ' The box may not be open yet at the first tick, so the timer keeps
                            ' ticking until it appears.
                            If box Is Nothing Then Return
                            ' Stopped first so that a later tick cannot act on the box while it is
                            ' closing.
                            closer.Stop()
                            title = box.Text
                            ' GetField returns Nothing if the box's type has no such private
                            ' field, and GetValue then throws.
                            message = CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box))
                            box.Close()
                        End Sub
                    closer.Start()
                    window.AboutToolStripMenuItem.PerformClick()
                End Using
                Assert.Equal("RalsaVel", title)
                Assert.StartsWith("Lite!" & vbLf & "Pelteto! Lite" & vbLf & "Copyright", message)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesEveryForm()
        WithWindow(
            Sub(window)
                window.ExitToolStripMenuItem.PerformClick()
                ' The Using block in WithWindow disposes the window again afterwards, which a
                ' disposed Form allows.
                Assert.True(window.IsDisposed)
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub

    <Fact>
    Public Sub MinimisingHidesTheWindowAndTheTrayIconBringsItBack()
        WithWindow(
            Sub(window)
                window.WindowState = FormWindowState.Minimized
                Assert.True(WaitFor(Function() Not window.Visible))
                ' The left button with a click count of 2 forms a double click.
                Dim doubleClick As New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)
                ' No real tray click can be made, so reflection raises the icon's protected
                ' OnMouseDoubleClick.
                GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", Hidden).Invoke(window.RalsaVelNotifyIcon, {doubleClick})
                ' Mono's Show raises Resize while the window still reads Minimized, so the form's
                ' Visible flag stays False; the state read back from the window manager tells.
                Assert.True(WaitFor(Function() window.WindowState = FormWindowState.Normal))
            End Sub)
    End Sub

End Class
