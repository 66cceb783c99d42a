' Runs a browser window: buttons close or minimize the app, a sidebar slides open and shut through
' two timers, and buttons and menu items send one of two WebView2 views to fixed sites. Circle
' buttons 5 through 12 act on WebView22, while the context menu items act on WebView21 inside
' WebPage1. The sidebar toggle only starts a timer. The tick handlers then change the width in
' steps and turn their own timer off once a size limit is reached.
Imports System.Drawing.Drawing2D
Imports Microsoft.Web.WebView2
Public Class Form1
    ''' <summary>
    ''' Builds a new tab with an empty caption and a docked WebPage filling it, then appends it
    ''' after the existing tabs without selecting it.
    ''' </summary>
    Private Sub createTab()
        Dim PageTab As New WebPage With {
            .Dock = DockStyle.Fill
        }

        Dim TabPageControl As New TabPage With {
            .Text = ""
        }

        TabPageControl.Controls.Add(PageTab)

        TabPageControl.SendToBack()

        TabControlExtra1.TabPages.Add(TabPageControl)

    End Sub
    Private Sub SiticoneCircleButton1_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton1.Click
        ' Ends the whole application, not just this form.
        Application.Exit()
    End Sub

    Private Sub SiticoneCircleButton2_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton2.Click
        ' The form has no border, so this button is the only built-in way to minimize it.
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub SiticoneCircleButton3_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton3.Click
        ' This is true whenever the sidebar is open at all.
        If SideBarPanel.Width > SideBarPanel.MinimumSize.Width Then
            ' Only one of the two timers is switched on per click, so the sidebar moves in a
            ' single direction until that timer stops itself.
            TimerPanelDecrease.Enabled = True
        Else
            TimerPanelIncrease.Enabled = True
        End If

    End Sub

    Private Sub TimerPanelIncrease_Tick(sender As Object, e As EventArgs) Handles TimerPanelIncrease.Tick
        ' Each tick adds one step while the width is below MaximumSize.Width. The first tick that
        ' finds it at or past that width disables the timer, so it costs one extra tick.
        If SideBarPanel.Width < SideBarPanel.MaximumSize.Width Then
            SideBarPanel.Width += 500000000
        Else
            TimerPanelIncrease.Enabled = False
        End If
    End Sub

    Private Sub TimerPanelDecrease_Tick(sender As Object, e As EventArgs) Handles TimerPanelDecrease.Tick
        ' Mirrors the increase timer, shrinking toward MinimumSize.Width and disabling itself once
        ' the width is no longer above it.
        If SideBarPanel.Width > SideBarPanel.MinimumSize.Width Then
            SideBarPanel.Width -= 500000000
        Else
            TimerPanelDecrease.Enabled = False
        End If
    End Sub

    Private Sub WebView22_NavigationCompleted(sender As Object, e As Microsoft.Web.WebView2.Core.CoreWebView2NavigationCompletedEventArgs) Handles WebView22.NavigationCompleted
        Label1.Text = WebView22.Source.Host
    End Sub

    Private Sub SiticoneCircleButton6_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton6.Click
        WebView22.GoBack()
    End Sub

    Private Sub SiticoneCircleButton7_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton7.Click
        WebView22.GoForward()
    End Sub

    Private Sub SiticoneCircleButton8_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton8.Click
        WebView22.Reload()
    End Sub

    Private Sub SiticoneCircleButton5_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton5.Click
        ' CoreWebView2 is null until the control has finished initializing, so these quick links
        ' need WebView22 to be ready before they are clicked.
        WebView22.CoreWebView2.Navigate("https://discord.com/login")
    End Sub

    Private Sub SiticoneCircleButton9_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton9.Click
        WebView22.CoreWebView2.Navigate("Https://www.instagram.com")
    End Sub

    Private Sub SiticoneCircleButton10_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton10.Click
        WebView22.CoreWebView2.Navigate("Https://www.youtube.com")
    End Sub

    Private Sub SiticoneCircleButton11_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton11.Click
        WebView22.CoreWebView2.Navigate("Https://www.x.com")
    End Sub

    Private Sub SiticoneCircleButton12_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton12.Click
        WebView22.CoreWebView2.Navigate("Https://www.tiktok.com")
    End Sub

    Private Sub SiticoneCircleButton4_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton4.Click
        createTab()
    End Sub

    Private Sub RobloxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RobloxToolStripMenuItem.Click
        ' The menu items steer WebPage1's view, not WebView22, so they leave the main view's page
        ' and its Label1 host text unchanged.
        WebPage1.WebView21.CoreWebView2.Navigate("Https://www.roblox.com")
    End Sub

    Private Sub SiticoneCircleButton13_Click(sender As Object, e As EventArgs) Handles SiticoneCircleButton13.Click
        ' Opens the site menu 15 pixels below the top-left corner of the button, in the button's
        ' own coordinates.
        ContextMenuStrip1.Show(SiticoneCircleButton13, 0, 15)
    End Sub

    Private Sub PeacockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PeacockToolStripMenuItem.Click
        WebPage1.WebView21.CoreWebView2.Navigate("https://www.peacocktv.com/")
    End Sub

    Private Sub YoutubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YoutubeToolStripMenuItem.Click
        WebPage1.WebView21.CoreWebView2.Navigate("Https://www.youtube.com")
    End Sub

    Private Sub DiscordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscordToolStripMenuItem.Click
        WebPage1.WebView21.CoreWebView2.Navigate("https://discord.com/login")
    End Sub

    Private Sub InstagramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InstagramToolStripMenuItem.Click
        WebPage1.WebView21.CoreWebView2.Navigate("Https://www.instagram.com")
    End Sub

End Class
