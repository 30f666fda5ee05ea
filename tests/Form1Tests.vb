Imports System.IO
Imports System.Windows.Forms
Imports Flash__Player_FLV_Show
Imports Xunit

' Each test drives Form1 as the program creates it, My.Forms' default instance, under an X display.
Public Class Form1Tests

    ' Mono's forms keep to one thread, as in the program: every test runs on this one's message loop.
    Private Shared ReadOnly ui As Control = StartUiThread()

    ''' <summary>
    ''' Starts a message loop on a background thread and returns a control that lives on that
    ''' thread, so that Invoke calls on the control run on that loop.
    ''' </summary>
    Private Shared Function StartUiThread() As Control
        Dim ready As New Threading.ManualResetEvent(False)
        Dim c As Control = Nothing
        Dim t As New Threading.Thread(Sub()
                                          c = New Control()
                                          ' Invoke needs a created window handle to marshal to, so
                                          ' the handle is made here, before the control is
                                          ' published.
                                          c.CreateControl()
                                          ready.Set()
                                          Application.Run()
                                      End Sub)
        ' Application.Run never returns, so as a background thread it cannot keep the test process
        ' alive.
        t.IsBackground = True
        t.Start()
        ' Blocks until c has been assigned, so the shared field never holds Nothing.
        ready.WaitOne()
        Return c
    End Function

    ' Shows the form, runs the test and disposes the form, on the forms' thread.
    Private Shared Sub WithForm(ByVal test As Action(Of Form1))
        ' Invoke runs the whole test synchronously on the forms' thread, and an assertion that
        ' fails there is thrown back to the caller.
        ui.Invoke(Sub()
                      ' The default instance is created on first access after being set to
                      ' Nothing, so each test gets a newly loaded form, and Show raises its Load.
                      Dim frm As Form1 = Flash__Player_FLV_Show.My.MyProject.Forms.Form1
                      Try
                          frm.Show()
                          test(frm)
                      Finally
                          ' This is in Finally so that a failing test still leaves a fresh form
                          ' for the next one.
                          Flash__Player_FLV_Show.My.MyProject.Forms.Form1 = Nothing
                      End Try
                  End Sub)
    End Sub

    ' Answers the next modal dialog: types the text into its text box, if one is given, and presses its
    ' default button, or its cancel button.
    Private Shared Sub Answer(ByVal text As String, Optional ByVal cancel As Boolean = False)
        ' A Windows Forms timer ticks on the forms' thread, and the modal loop of the dialog keeps
        ' pumping its ticks, so it has to be started before the click that opens the dialog
        ' blocks.
        Dim t As New Timer() With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each dlg As Form In Application.OpenForms
                                   ' Modal singles out the dialog from the main form and other
                                   ' open forms, and a tick that finds no modal form waits for the
                                   ' next 200 ms.
                                   If dlg.Modal Then
                                       ' Stopping on the first modal form means one call answers
                                       ' exactly one dialog.
                                       t.Stop()
                                       ' Only direct children are searched, so a text box nested
                                       ' in a container would keep its text.
                                       For Each c As Control In dlg.Controls
                                           If TypeOf c Is TextBox AndAlso text IsNot Nothing Then c.Text = text
                                       Next
                                       ' If the dialog sets no AcceptButton or CancelButton,
                                       ' button is Nothing here.
                                       Dim button As IButtonControl = If(cancel, dlg.CancelButton, dlg.AcceptButton)
                                       button.PerformClick()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    Private Shared Function NewFolder() As String
        ' A random name under the temp folder gives each caller a new, empty folder, and FullName
        ' returns it as an absolute path.
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    ' Waits up to ten seconds for a condition that another process brings about.
    Private Shared Function Eventually(ByVal condition As Func(Of Boolean)) As Boolean
        ' There are 50 tries at 200 ms, about ten seconds, with one last check after the final
        ' sleep, so the condition is checked 51 times.
        For i As Integer = 1 To 50
            If condition() Then Return True
            Threading.Thread.Sleep(200)
        Next
        Return condition()
    End Function

    <Fact>
    Public Sub StartPlaysTheStartUpMovieFromTheApplicationFolderWithItsSkin()
        WithForm(Sub(frm)
            Dim strFolder As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
            ' The expected path is the assembly's folder with "\desktop.swf" appended as text, so
            ' the assertion needs that exact string.
            Assert.Equal(strFolder & "\desktop.swf", frm.AxShockwaveFlash2.Movie)
            Assert.True(frm.AxShockwaveFlash2.Playing)
            Assert.True(frm.AxShockwaveFlash2.Visible)
            Assert.Equal("RedLine copia.vssf", frm.VisualStyler1.StyleName)
        End Sub)
    End Sub

    <Fact>
    Public Sub OpenPlaysTheChosenFileThroughThePlayerAndHidesTheStartUpMovie()
        WithForm(Sub(frm)
            ' A folder of its own keeps the file dialog's listing short.
            Dim strFile As String = Path.Combine(NewFolder(), "clip.flv")
            ' An empty file is enough because the stub player reads nothing, but the file has to
            ' exist because the file dialog checks this by default.
            File.WriteAllText(strFile, "")
            frm.OpenFileDialog1.FileName = strFile
            ' The first round cancels the dialog, which must load nothing and leave the start-up
            ' movie showing.
            Answer(Nothing, cancel:=True)
            frm.OpenToolStripButton.PerformClick()
            Assert.Equal("", frm.AxShockwaveFlash1.Movie)
            Assert.True(frm.AxShockwaveFlash2.Visible)
            Answer(Nothing)
            frm.OpenToolStripButton.PerformClick()
            Assert.StartsWith("file:///", frm.AxShockwaveFlash1.Movie)
            ' EscapeDataString also escapes the slashes, so for example /tmp/x/clip.flv becomes
            ' %2Ftmp%2Fx%2Fclip.flv after file=.
            Assert.EndsWith("/player.swf?file=" & Uri.EscapeDataString(strFile), frm.AxShockwaveFlash1.Movie)
            Assert.Contains("autostart=true", frm.AxShockwaveFlash1.FlashVars)
            Assert.True(frm.AxShockwaveFlash1.Playing)
            Assert.False(frm.AxShockwaveFlash2.Visible)
            Directory.Delete(Path.GetDirectoryName(strFile), True)
        End Sub)
    End Sub

    <Fact>
    Public Sub OpenUrlPlaysTheAddressThroughThePlayerButABlankAnswerLoadsNothing()
        WithForm(Sub(frm)
            ' An empty string, unlike Nothing, is typed into the box, which tests the blank
            ' answer.
            Answer("")
            frm.OpenUrlToolStripButton.PerformClick()
            Assert.Equal("", frm.AxShockwaveFlash1.Movie)
            Assert.True(frm.AxShockwaveFlash2.Visible)
            Answer("http://localhost/song.mp3")
            frm.OpenUrlToolStripButton.PerformClick()
            Assert.EndsWith("/player.swf?file=http%3A%2F%2Flocalhost%2Fsong.mp3", frm.AxShockwaveFlash1.Movie)
            Assert.False(frm.AxShockwaveFlash2.Visible)
            Assert.Contains("showdownload=true", frm.AxShockwaveFlash1.FlashVars)
            Assert.True(frm.AxShockwaveFlash1.Playing)
        End Sub)
    End Sub

    <Fact>
    Public Sub NewWindowStartsAnotherCopyOfTheProgram()
        WithForm(Sub(frm)
            ' Finds the program's processes by reading /proc/<id>/cmdline for the executable name,
            ' so this test relies on Linux.
            Dim copies = Function() Process.GetProcesses().Where(
                Function(p) File.Exists("/proc/" & p.Id & "/cmdline") AndAlso
                    File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("Flash  Player FLV Show.exe")).Select(Function(p) p.Id).ToList()
            ' The snapshot taken before the click keeps copies that were already running from
            ' being counted or killed.
            Dim before = copies()
            frm.NewToolStripButton.PerformClick()
            Dim started As New List(Of Integer)
            Dim found As Boolean = Eventually(Function()
                                                  started = copies().Except(before).ToList()
                                                  Return started.Count > 0
                                              End Function)
            ' The new copies are killed before the assertion, so they do not outlive the test.
            started.ForEach(Sub(id) Process.GetProcessById(id).Kill())
            Assert.True(found)
        End Sub)
    End Sub

    <Fact>
    Public Sub TrayIconAndItsMenuHideAndRestoreTheWindowInTurn()
        WithForm(Sub(frm)
            ' OnMouseDoubleClick is protected and NotifyIcon has no public way to raise it, so it
            ' is called through reflection with a left-button double click.
            Dim doubleClick = Sub() GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(frm.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
            ' ToolStripButton3 is expected to hide the window, after which each double click on
            ' the tray icon switches between shown, in the normal state, and hidden.
            frm.ToolStripButton3.PerformClick()
            Assert.False(frm.Visible)
            doubleClick()
            Assert.True(frm.Visible)
            Assert.Equal(FormWindowState.Normal, frm.WindowState)
            doubleClick()
            Assert.False(frm.Visible)
            frm.RestoreToolStripMenuItem.PerformClick()
            Assert.True(frm.Visible)
            Assert.Equal(FormWindowState.Normal, frm.WindowState)
            frm.MinimizeToolStripMenuItem.PerformClick()
            Assert.False(frm.Visible)
            doubleClick()
            Assert.True(frm.Visible)
        End Sub)
    End Sub

    <Fact>
    Public Sub HomePageAndShopOpenTheirAddressesThroughRundll32()
        WithForm(Sub(frm)
            Dim strFolder As String = NewFolder()
            Dim strLog As String = Path.Combine(strFolder, "opened.txt")
            ' The fake rundll32.exe is a shell script that appends its arguments, joined by
            ' spaces, as one line to the log, so each opened address adds one line.
            File.WriteAllText(Path.Combine(strFolder, "rundll32.exe"), "#!/bin/sh" & vbLf & "echo ""$@"" >> '" & strLog & "'" & vbLf)
            Process.Start("chmod", "+x """ & Path.Combine(strFolder, "rundll32.exe") & """").WaitForExit()
            ' Putting the folder first in PATH makes the lookup by name find the fake before any
            ' real one, and the change lasts for the rest of the test process.
            Environment.SetEnvironmentVariable("PATH", strFolder & ":" & Environment.GetEnvironmentVariable("PATH"))
            frm.ToolStripButton2.PerformClick()
            ' The log only exists after the first write, and waiting for one line and then two
            ' checks the order: ToolStripButton2 opens the home page and ToolStripButton1 opens
            ' the shop.
            Assert.True(Eventually(Function() File.Exists(strLog) AndAlso File.ReadAllLines(strLog).Length = 1))
            frm.ToolStripButton1.PerformClick()
            Assert.True(Eventually(Function() File.ReadAllLines(strLog).Length = 2))
            Assert.Equal({"url.dll,FileProtocolHandler http://cyvaza.com/", "url.dll,FileProtocolHandler http://cyvaza.com/shop_en.html"}, File.ReadAllLines(strLog))
            Directory.Delete(strFolder, True)
        End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsTheAboutBoxWithTheTitle()
        WithForm(Sub(frm)
            ' PerformClick returns without any answered dialog, so the about box must be shown
            ' without blocking, as the default AboutBox1 instance that is read below.
            frm.HelpToolStripButton.PerformClick()
            Dim about As AboutBox1 = Flash__Player_FLV_Show.My.MyProject.Forms.AboutBox1
            Assert.True(about.Visible)
            Assert.StartsWith("Flash  Player FLV Show" & vbCrLf, about.LabelInfo.Text)
            about.OKButton.PerformClick()
            ' Closing a form that was shown modelessly disposes it.
            Assert.True(about.IsDisposed)
        End Sub)
    End Sub

End Class
