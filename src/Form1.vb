''' <summary>
''' Hosts a Flash player control that streams race videos. On load it builds shared FlashVars (a
''' skin path from the working directory and a preview image) and shows one video paused. It then
''' switches the stored flag to autostart, so later button choices play at once. Each button passes
''' a race name to loadGP, which puts the file URL in front and reloads the movie. A timer tick
''' prompts the user and then ends the program.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim glowPath As String = System.Environment.CurrentDirectory + "\glow.zip"
        ' flashVars leaves out the file parameter, so loadGP can put any video in front of it.
        flashVars = "autostart=false&skin=" + glowPath + "&image=http://media.f1tvplayer.example/images/2011-chinese-gp.jpg"

        AxShockwaveFlash1.AllowFullScreen = True
        AxShockwaveFlash1.FlashVars = flashVars + "&file=http://www.f1tvplayer.example/videos/chinese.flv"
        AxShockwaveFlash1.Movie = System.Environment.CurrentDirectory + "\player.swf"
        ' This runs after the first movie is assigned, so only videos chosen by a button
        ' autostart.
        flashVars = Replace(flashVars, "autostart=false", "autostart=true")
    End Sub

    Private Sub loadGP(gp)
        AxShockwaveFlash1.FlashVars = "file=http://www.f1tvplayer.example/videos/" + gp + ".flv&" + flashVars
        ' Setting Movie to another value and then back means the same path is assigned as a
        ' change, so the player is loaded again with the new FlashVars.
        AxShockwaveFlash1.Movie = "a"
        AxShockwaveFlash1.Movie = System.Environment.CurrentDirectory + "\player.swf"

    End Sub
    Private flashVars = ""
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        loadGP("australian")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        loadGP("malaysian")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        loadGP("chinese")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        loadGP("turkish")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is disabled first so the prompt appears once, and End exits whichever answer
        ' is given.
        Timer1.Enabled = False
        If MsgBox("Please visit http://www.f1tvplayer.example to obtain a license for F1TV software to watch Formula One races without time limitation." & vbCrLf & vbCrLf & "Would you like to do that now. Click No to exit the program.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start("http://www.f1tvplayer.example")
        End If
        End
    End Sub
End Class
