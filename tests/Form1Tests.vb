''' <summary>
''' One test a job, each through Form1 as the program builds it: clicks are raised on the real
''' buttons and menu items so that Form1's own Handles wiring runs, and messages are pumped while
''' the timers and the web views answer.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' The condition is checked before each pump, so a condition that already holds returns at
    ''' once. Otherwise DoEvents runs queued messages, BeginInvoke callbacks and timer ticks, with a
    ''' 5 ms sleep between rounds. After 5000 ms it returns False, so the caller's Assert.True fails
    ''' instead of the test hanging.
    ''' </summary>
    Private Shared Function PumpUntil(condition As Func(Of Boolean)) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > 5000 Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Shows a Form1 and waits until the sidebar's web view has come up at its Source.</summary>
    Private Shared Function OpenForm() As Form1
        Dim form As New Form1()
        form.Show()
        Assert.True(PumpUntil(Function() form.Label1.Text <> ""))
        Return form
    End Function

    ''' <summary>Clicks a sidebar button and waits until WebView22's navigation has completed.</summary>
    Private Shared Sub ClickAndWait(button As Button, host As String)
        Dim form = DirectCast(button.FindForm(), Form1)
        ' Cleared first so that the wait cannot pass on the previous page's host. For example,
        ' clicking x.com after youtube would otherwise find youtube's host still in the label and
        ' return before the navigation finished.
        form.Label1.Text = ""
        button.PerformClick()
        Assert.True(PumpUntil(Function() form.Label1.Text <> ""))
        Assert.Equal(host, form.Label1.Text)
        ' Checks the view's own Source as well, so the label and the sidebar view must agree on
        ' the host.
        Assert.Equal(host, form.WebView22.Source.Host)
    End Sub

    <Fact>
    Public Sub Start_ShowsTitleBarCollapsedSidebarAndFirstTab()
        ' The program's own Sub Main runs Form1; a timer inspects the form once the window
        ' manager has maximized it to fill the screen, then closes it. (Mono's WindowState reads
        ' Normal for a maximized window, so the size tells.)
        Dim state As Object() = Nothing
        Dim watch = Diagnostics.Stopwatch.StartNew()
        ' The timer is started before Form1.Main and ticks only while a message loop pumps, so its
        ' handler runs inside the program's own loop. Stopping it before reading means the state
        ' is taken once.
        Using inspect As New Timer With {.Interval = 20}
            AddHandler inspect.Tick,
                Sub()
                    Dim form = DirectCast(Application.OpenForms(0), Form1)
                    Dim area = Screen.FromControl(form).WorkingArea
                    ' Maximized means the bounds equal the working area clipped to MaximumSize.
                    ' For example, with a 1920x1040 working area at the origin and a MaximumSize
                    ' of 1600x900, the form must sit at (0,0) sized 1600x900.
                    Dim maximized = form.Bounds = Rectangle.Intersect(area, New Rectangle(area.Location, form.MaximumSize))
                    ' After 5000 ms the state is taken anyway, so a form that never maximized
                    ' fails the final assertion instead of leaving the loop running.
                    If Not maximized AndAlso watch.ElapsedMilliseconds < 5000 Then Return
                    inspect.Stop()
                    state = {form.FormBorderStyle, maximized, form.SideBarPanel.Width,
                             form.TabControlExtra1.TabPages(0) Is form.TabPage1, form.TabPage1.Controls(0) Is form.WebPage1,
                             form.WebView22.Source}
                    form.Close()
                End Sub
            inspect.Start()
            Form1.Main()
        End Using
        ' If the handler never ran, state stays Nothing and this comparison fails.
        Assert.Equal(New Object() {FormBorderStyle.None, True, 25, True, True,
                                   New Uri("https://discord.com/login")}, state)
    End Sub

    <Fact>
    Public Sub Close_XEndsTheProgram()
        Dim form = OpenForm()
        form.SiticoneCircleButton1.PerformClick()
        ' Waits for disposal, not just hiding. There is no Using block because the click is
        ' expected to dispose the form itself.
        Assert.True(PumpUntil(Function() form.IsDisposed))
    End Sub

    <Fact>
    Public Sub Minimize_DashMinimizesTheWindow()
        Using form = OpenForm()
            form.SiticoneCircleButton2.PerformClick()
            Assert.True(PumpUntil(Function() form.WindowState = FormWindowState.Minimized))
        End Using
    End Sub

    <Fact>
    Public Sub SidebarToggle_OpensToFullWidthThenShutsAndStopsEachTimer()
        Using form = OpenForm()
            form.SiticoneCircleButton3.PerformClick()
            ' Waits for each timer to switch itself off, then checks the width it stopped at, so a
            ' timer that stops early or overshoots fails.
            Assert.True(PumpUntil(Function() Not form.TimerPanelIncrease.Enabled))
            Assert.Equal(1400, form.SideBarPanel.Width)

            form.SiticoneCircleButton3.PerformClick()
            Assert.True(PumpUntil(Function() Not form.TimerPanelDecrease.Enabled))
            Assert.Equal(25, form.SideBarPanel.Width)
        End Using
    End Sub

    <Fact>
    Public Sub SidebarBrowsing_LabelShowsTheHostOfTheDesignerSource()
        Using form = OpenForm()
            Assert.Equal("discord.com", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SidebarShortcuts_SendTheSidebarViewToEachSite()
        Using form = OpenForm()
            ClickAndWait(form.SiticoneCircleButton9, "www.instagram.com")
            ClickAndWait(form.SiticoneCircleButton10, "www.youtube.com")
            ClickAndWait(form.SiticoneCircleButton11, "www.x.com")
            ClickAndWait(form.SiticoneCircleButton12, "www.tiktok.com")
            ClickAndWait(form.SiticoneCircleButton5, "discord.com")
        End Using
    End Sub

    <Fact>
    Public Sub SidebarBackForwardReload_MoveThroughWhatTheShortcutsVisited()
        Using form = OpenForm()
            ClickAndWait(form.SiticoneCircleButton10, "www.youtube.com")
            ClickAndWait(form.SiticoneCircleButton11, "www.x.com")
            ' The history runs: login page, youtube, x. Back lands on youtube, forward returns to
            ' x, and reload keeps x; each still raises a completed navigation that refills the
            ' cleared label.
            ClickAndWait(form.SiticoneCircleButton6, "www.youtube.com")
            ClickAndWait(form.SiticoneCircleButton7, "www.x.com")
            ClickAndWait(form.SiticoneCircleButton8, "www.x.com")
        End Using
    End Sub

    <Fact>
    Public Sub NewTab_AddsATabHoldingItsOwnPage()
        Using form = OpenForm()
            form.SiticoneCircleButton4.PerformClick()
            ' Counted without pumping, so the new tab must be added synchronously during the
            ' click.
            Assert.Equal(2, form.TabControlExtra1.TabCount)
            Dim page = Assert.IsType(Of WebPage)(Assert.Single(form.TabControlExtra1.TabPages(1).Controls.Cast(Of Control)))
            Assert.Equal(DockStyle.Fill, page.Dock)
            Assert.NotSame(form.WebPage1, page)
        End Using
    End Sub

    <Fact>
    Public Sub Favourites_MenuOpensBelowTheStarAndItemsMoveTheFirstTab()
        Using form = OpenForm()
            Dim view = form.WebPage1.WebView21
            ' The first tab's core must exist before the menu is used, so the items' navigations
            ' reach a live view rather than one still starting up.
            Assert.True(PumpUntil(Function() view.CoreWebView2 IsNot Nothing))
            form.SiticoneCircleButton4.PerformClick()
            ' With the second tab selected, the items must still move the first tab's view, not
            ' the selected one.
            form.TabControlExtra1.SelectedIndex = 1

            form.SiticoneCircleButton13.PerformClick()
            Assert.True(form.ContextMenuStrip1.Visible)
            form.RobloxToolStripMenuItem.PerformClick()
            ' Read straight after the click with no pumping, so Source must change during the
            ' click itself.
            Assert.Equal(New Uri("https://www.roblox.com"), view.Source)
            form.PeacockToolStripMenuItem.PerformClick()
            Assert.Equal(New Uri("https://www.peacocktv.com/"), view.Source)
            Dim otherView = DirectCast(form.TabControlExtra1.TabPages(1).Controls(0), WebPage).WebView21
            ' The new tab's view still holds about:blank, so the items touched only the first tab.
            Assert.Equal(New Uri("about:blank"), otherView.Source)
        End Using
    End Sub

End Class
