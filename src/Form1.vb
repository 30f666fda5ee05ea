Public Class Form1

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        PickFLV()
        ' AxShockwaveFlash2 was added to the panel first, so it covers AxShockwaveFlash1 in the
        ' same filled area until it is hidden, once the player plays.
        If Me.AxShockwaveFlash1.Playing Then Me.AxShockwaveFlash2.Visible = False


    End Sub

    Private Sub AxShockwaveFlash1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash1.Enter

    End Sub


    Private Sub ToolStripContainer1_ContentPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripContainer1.ContentPanel.Load

    End Sub


    ''' <summary>
    ''' Builds the same player URL that OpenURL builds, with the local path as the media to play.
    ''' </summary>
    Private Sub OpenFLV(ByVal strFile As String)

        Dim strAPP As String = "file:///" +
        My.Application.Info.DirectoryPath +
        "\player.swf?file="

        ' Given C:\v\a.flv, this first becomes C:/v/a.flv and is then escaped to C%3A%2Fv%2Fa.flv.
        ' That escaped value is one query value, so its colon and slashes cannot break the player
        ' URL.
        strAPP += Uri.EscapeDataString(Replace(strFile, "\", "/"))
        strAPP = Replace(strAPP, "\", "/")

        With AxShockwaveFlash1

            ' The player is stopped before it is reloaded, so the old movie does not keep playing
            ' while the new one loads.
            .Stop()
            .Visible = True
            .AllowFullScreen = True
            .Menu = False
            ' These settings are read by player.swf: it starts on its own, may go full screen and
            ' uses the given colours.
            .FlashVars = "showstop=true&autostart=true&allowfullscreen=true&overstretch=false&searchbar=false&backcolor=0x112200&frontcolor=0xffffff&lightcolor=0x88BB00"
            ' Level 0 is the base movie, so loading there replaces whatever was playing.
            .LoadMovie(0, strAPP)
            .Play()

        End With

    End Sub

    Private Sub PickFLV()

        ' The final * pattern lets files of any extension be chosen, not just swf and flv.
        OpenFileDialog1.Filter = "All Media |*.swf;*.flv;*"
        ' If the dialog is cancelled, the method returns and the current playback is left as it
        ' is.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        AxShockwaveFlash1.Movie = OpenFileDialog1.FileName
        AxShockwaveFlash1.Play()
        OpenFLV(OpenFileDialog1.FileName)

    End Sub


    Private Sub OpenURL()


        ' InputBox gives an empty string both on Cancel and on blank input, so either one ends
        ' here.
        Dim strURL As String = InputBox("URL to YouTube or MP3 File:")
        If strURL = "" Then Return

        Dim strAPP As String = "file:///" +
        My.Application.Info.DirectoryPath +
        "\player.swf?file="



        ' The whole address is escaped, so its own ? and & stay inside the file value and are not
        ' read as player parameters.
        strAPP += Uri.EscapeDataString(Replace(strURL, "\", "/"))
        strAPP = Replace(strAPP, "\", "/")

        With AxShockwaveFlash1

            .Stop()
            .Visible = True
            .AllowFullScreen = True
            .Menu = False

            ' The only difference from OpenFLV's settings is showdownload=true.
            .FlashVars = "showstop=true&autostart=true&allowfullscreen=true&overstretch=false&showdownload=true&searchbar=false&backcolor=0x112200&frontcolor=0xffffff&lightcolor=0x88BB00"

            .LoadMovie(0, strAPP)
            .Play()

        End With

    End Sub

    Private Sub OpenUrlToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenUrlToolStripButton.Click

        OpenURL()
        ' As with opening a file, the cover control is hidden only if the player reports it is
        ' playing.
        If Me.AxShockwaveFlash1.Playing Then Me.AxShockwaveFlash2.Visible = False


    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        AboutBox1.Show()


    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click

        AboutBox1.Show()


    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        ' Shell starts the executable as a separate process and returns without waiting for it.
        Shell("Flash  Player FLV Show.exe", vbMinimizedFocus)


    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Minimizing also hides the form, leaving only the tray icon, so the form must be shown
        ' again before restoring. A hidden form may report Normal, so it counts as minimized.
        If WindowState = FormWindowState.Minimized Or Not Me.Visible Then
            Me.Show()
            WindowState = FormWindowState.Normal
            Me.Show()
        Else
            WindowState = FormWindowState.Minimized
            Me.Hide()
        End If
    End Sub

    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        Me.Show()
        WindowState = FormWindowState.Normal
        Me.Show()
    End Sub

    Private Sub MinimizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click
        WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Disposing the tray icon first removes it from the notification area at once. End then
        ' stops the program without raising the form's closing events.
        NotifyIcon1.Dispose()
        End
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The start-up animation is loaded from the application directory into the covering
        ' control.
        AxShockwaveFlash2.Movie = My.Application.Info.DirectoryPath + "\desktop.swf"

        AxShockwaveFlash2.Play()

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The URL handler of url.dll opens the address in the default browser.
        Shell("rundll32.exe url.dll,FileProtocolHandler http://cyvaza.com/shop_en.html", vbMaximizedFocus)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Shell("rundll32.exe url.dll,FileProtocolHandler http://cyvaza.com/", vbMaximizedFocus)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' This does the same as the tray menu's Minimize item, so the tray icon's double-click
        ' will later restore the window.
        WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub
End Class
