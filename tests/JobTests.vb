''' <summary>
''' Checks the form in two ways: by building Form1 in-process and reading the player control's
''' Movie, FlashVars and Text after showing it or clicking its buttons, and by running the built
''' program under mono and driving its prompt window with xdotool. The last test times the program
''' from launch, so the prompt must appear between 120 seconds and the helper's 180-second limit.
''' </summary>
Public Class JobTests
    Private Shared ReadOnly Dir As String = System.Environment.CurrentDirectory
    ''' <summary>
    ''' Both the start load and race loads end with this tail, so its skin path depends on the
    ''' directory the tests run in.
    ''' </summary>
    Private Shared ReadOnly SkinAndImage As String = "skin=" & Dir & "\glow.zip&image=http://media.f1tvplayer.example/images/2011-chinese-gp.jpg"

    <Fact>
    Public Sub StartLoadsTheChineseRacePaused()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            Dim player As AxShockwaveFlash = form.Controls("AxShockwaveFlash1")
            Assert.Equal(Dir & "\player.swf", player.Movie)
            Assert.Equal("autostart=false&" & SkinAndImage & "&file=http://www.f1tvplayer.example/videos/chinese.flv", player.FlashVars)
            Assert.True(player.AllowFullScreen)
        End Using
    End Sub

    <Fact>
    Public Sub PickingARaceLoadsItsVideoAndPlaysIt()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            Dim player As AxShockwaveFlash = form.Controls("AxShockwaveFlash1")
            Dim races = form.Controls("GroupBox1").Controls
            ' The stand-in shows what the player last loaded with: a race counts only once it is loaded.
            Dim loadedWith = Function(race As String) Dir & "\player.swf" & vbCrLf & "file=http://www.f1tvplayer.example/videos/" & race & ".flv&autostart=true&" & SkinAndImage
            ' Race buttons sit inside GroupBox1, not on the form itself, so they are looked up in
            ' that box's controls.
            CType(races("Button2"), Button).PerformClick()
            Assert.Equal(loadedWith("malaysian"), player.Text)
            CType(races("Button4"), Button).PerformClick()
            Assert.Equal(loadedWith("turkish"), player.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TrialEndsAfterTwoMinutesWhenThePromptIsAnsweredNo()
        Dim watch = Stopwatch.StartNew()
        Using program = Process.Start(New ProcessStartInfo("mono", "WindowsApplication1.exe") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
            Try
                ' The --sync flag makes the search wait for a window titled exactly
                ' WindowsApplication1, and it prints that window's id.
                Dim prompt = Xdotool("search --sync --name ^WindowsApplication1$")
                Assert.True(watch.Elapsed.TotalSeconds >= 120, "prompt after " & watch.Elapsed.ToString())
                Xdotool("windowfocus " & prompt)
                ' Tab moves focus off the first button and space presses the focused one, which
                ' gives the No answer this test depends on.
                Xdotool("key Tab space")
                Assert.True(program.WaitForExit(20000), "the program did not end")
            Finally
                ' This runs even when an assertion fails, so the launched program is not left
                ' running.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    ' Runs xdotool, given at most three minutes, and returns what it printed.
    Private Shared Function Xdotool(ByVal arguments As String) As String
        Using tool = Process.Start(New ProcessStartInfo("timeout", "180 xdotool " & arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Reading all output before waiting avoids a hang if the pipe fills; if timeout stops
            ' xdotool, the exit code is not zero and the assertion fails.
            Dim output = tool.StandardOutput.ReadToEnd().Trim()
            tool.WaitForExit()
            Assert.Equal(0, tool.ExitCode)
            Return output
        End Using
    End Function
End Class
