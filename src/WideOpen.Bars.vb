' Handlers for the kiosk-style main window's buttons, speech events and timers, which load pages
' into four embedded browsers (wbLeft, wbCenter, wbRight, wbBottom), change volume, show a
' calculator, clear cookies and shut the machine down. Two UI timers poll the pointer position
' from GetMouseLoc: one shows or hides the window caption near the top edge, and the other
' recolours the divider lines after movement or long idleness. A checkbox writes the per-user
' script setting under the Internet Settings Zones\3 key, and IsJavascriptEnabled reads the same
' value back.
Imports Microsoft.Win32

Partial Public NotInheritable Class WideOpen
    Inherits System.Windows.Forms.Form

#Region "BottomBar"

    Private Sub pbMovies_Click(sender As Object, e As EventArgs) Handles pbMovies.Click
        BottomNav("Http://www.launchpad.example/Release/L3K.html")
    End Sub

    Private Sub pbSchool_Click(sender As Object, e As EventArgs) Handles pbSchool.Click
        BottomNav("Http://www.launchpad.example/Release/L3L.html")
    End Sub

    Private Sub pbMusic_Click(sender As Object, e As EventArgs) Handles pbMusic.Click
        wbRight.Navigate("Http://www.launchpad.example/Release/L3M.html")
    End Sub

    Private Sub pbOff_Click(sender As Object, e As EventArgs) Handles pbOff.Click
        ' The button is disabled first so that a second click during the countdown cannot start
        ' another shutdown process.
        pbOff.Enabled = False

        ' This runs the Windows shutdown command with forced closing of programs and a 10 second
        ' delay, and then the application exits without waiting for it.
        Process.Start("shutdown", "-s -f -t 10")

        Application.Exit()
    End Sub

#End Region

#Region "TopBar"
    Private Sub pbGes_Click(sender As Object, e As EventArgs) Handles pbGes.Click
        wbCenter.Show()

        wbCenter.Navigate("Http://www.launchpad.example/Release/GeS.html")
        wbLeft.Navigate("http://www.child-safety.example")
        wbRight.Navigate("http://www.safety-badge.example")
        ' The bottom pane is switched on before it navigates, so its page loads into a visible
        ' pane.
        SwitchBottom(True)
        wbBottom.Navigate("http://www.partner-network.example")
    End Sub

    Private Sub pbEmergency_Click(sender As Object, e As EventArgs) Handles pbEmergency.Click
        wbCenter.Show()
        wbCenter.Navigate("http://www.launchpad.example/Release/Emergency.html")
        wbLeft.Navigate("http://www.Fema.gov")
        wbRight.Navigate("http://www.noaawatch.gov")
        SwitchBottom(True)
        wbBottom.Navigate("http://www.whitehouse.gov/live")
    End Sub

    Private Sub pbFunWideWeb_Click(sender As Object, e As EventArgs) Handles pbFunWideWeb.Click
        ' Mute is called now and again 30000 ms later by a one-shot timer.
        volume.Mute(Handle)
        ' Elapsed runs on the window's thread, and once.
        Dim t As Timers.Timer = New Timers.Timer(30000) With {.AutoReset = False, .SynchronizingObject = Me}
        AddHandler t.Elapsed, Sub() volume.Mute(Handle)
        t.Start()
    End Sub
#End Region

#Region "TopBarButtons"

    Private Sub pbVolUp_Click(sender As Object, e As EventArgs) Handles pbVolUp.Click
        volume.Up(Handle)
    End Sub

    Private Sub pbVolDown_Click(sender As Object, e As EventArgs) Handles pbVolDown.Click
        volume.Down(Handle)
    End Sub

    Private Sub pbSearch_Click(sender As Object, e As EventArgs) Handles pbSearch.Click
        wbLeft.Navigate("launchpad.example/Release/Search7.html")
    End Sub

#End Region

#Region "Navigation"
    Private Sub wbBottom_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles wbBottom.Navigating
    End Sub

    Private Sub wbLeft_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles wbLeft.Navigating
    End Sub

    Private Sub wbRight_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles wbRight.Navigating
    End Sub

#End Region

    Private Sub pbCalc_Click(sender As Object, e As EventArgs) Handles pbCalc.Click
        SharedMod.ShowCalculator()
    End Sub

    Private Sub pbSonicBooster_Click(sender As Object, e As EventArgs) Handles pbSonicBooster.Click
        SwitchBottom(False)
    End Sub

    Private Sub speech_OnCalculator(sender As Object, e As EventArgs) Handles speech.OnCalculator
        SharedMod.ShowCalculator()
    End Sub

    Private Sub speech_OnClose(sender As Object, e As EventArgs) Handles speech.OnClose
        SwitchBottom(True)
    End Sub


    Private Sub WideOpen_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        speech.StopReading()
    End Sub

    Private Sub pbTheFun_Click(sender As Object, e As EventArgs) Handles pbTheFun.Click
        wbBottom.Navigate("http://www.games-site.example")
    End Sub


    Private Function GetMouseLoc() As Point
        ' The result is in client coordinates, so it is negative or larger than the client size
        ' whenever the cursor lies outside the form.
        Return PointToClient(Cursor.Position)
    End Function

    Private Sub TmrHideCaption_Tick(sender As Object, e As EventArgs) Handles TmrHideCaption.Tick

        Dim mousePos As Point = GetMouseLoc()

        ' The hot zone spans the client width and runs from headerHeight above the client area
        ' down to 10 px into it. Once the border is shown, the caption sits at negative client Y,
        ' so a pointer resting on the caption keeps the caption visible.
        If mousePos.X >= 0 And mousePos.X <= Me.ClientSize.Width And mousePos.Y >= -headerHeight And mousePos.Y <= 10 Then

            ' This is refreshed on every tick while the pointer stays in the zone, so the 1.5
            ' second hide delay counts only from the moment the pointer leaves.
            lastCaption = Date.Now

            If Not captionShown Then
                FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                captionShown = True
                ' Changing FormBorderStyle changes the window frame, so the form is pinned back to
                ' the origin and sized to _screenBounds. For example, bounds of Left 0, Right
                ' 1920, Top 0 and Bottom 1080 give a size of 1920x1080.
                Me.Location = New Point(0, 0)
                Me.Size =
                    New Size(_screenBounds.Right - _screenBounds.Left, _screenBounds.Bottom - _screenBounds.Top)
            End If
        ElseIf Date.Now.Subtract(lastCaption).TotalSeconds >= 1.5 _
        AndAlso captionShown Then

            ' This branch runs only when the caption is shown, so repeated ticks away from the
            ' edge do not reset the border and size each time.
            captionShown = False
            FormBorderStyle = Windows.Forms.FormBorderStyle.None

            Me.Location = New Point(0, 0)
            Me.Size =
                New Size(_screenBounds.Right - _screenBounds.Left, _screenBounds.Bottom - _screenBounds.Top)

        End If

    End Sub


    Private Sub TmrLinesColor_Tick(sender As Object, e As EventArgs) Handles TmrLinesColor.Tick

        Dim mousePos As Point = GetMouseLoc()

        ' Movement means more than 3 px on either axis since the last tick. For example, a move
        ' from (100,100) to (102,104) changes Y by 4, so the lines turn orange.
        If Math.Abs(mousePos.X - lastMousePos.X) > 3 Or _
            Math.Abs(mousePos.Y - lastMousePos.Y) > 3 Then

            spGen.BackColor = Color.DarkOrange
            spUp.BackColor = spGen.BackColor
            lastMouseMove = Date.Now
        ElseIf spGen.BackColor <> Color.Black _
            And Date.Now.Subtract(lastMouseMove).TotalSeconds >= 60 Then

            spGen.BackColor = Color.Black
            spUp.BackColor = spGen.BackColor
        End If
        ' "Movement" means a change since this timer's last tick.
        lastMousePos = mousePos

    End Sub

    Private Sub chkAdsOnOff_CheckedChanged(sender As Object, e As EventArgs) Handles chkAdsOnOff.CheckedChanged
    End Sub

    Private Sub chkJavaOnOff_CheckedChanged(sender As Object, e As EventArgs) Handles chkJavaOnOff.CheckedChanged
        ' While updating is set, the handler returns before touching the registry or showing the
        ' prompt.
        If updating Then Exit Sub

        EnableDisableJavaScript(chkJavaOnOff.Checked)

        Dim ans As Windows.Forms.DialogResult =
            MessageBox.Show("This change requires the application to restart. Do you want to restart?",
                            "Change requires restart",
                            MessageBoxButtons.YesNo,
                            MessageBoxIcon.Question)

        If ans = Windows.Forms.DialogResult.Yes Then
            ' Declining the prompt leaves the registry already changed, so the new setting applies
            ' at the next start.
            Application.Restart()
        End If

    End Sub


    Private Function IsJavascriptEnabled() As Boolean
        Dim regKey As RegistryKey
        Dim value As Integer
        Try
            regKey =
         Registry.CurrentUser.OpenSubKey _
           ("Software\Microsoft\Windows\CurrentVersion\Internet " + _
            "Settings\Zones\3", True)

            ' A missing value reads as 0 and so counts as enabled.
            value =
                regKey.GetValue("1400", 0)
            regKey.Close()

            Return value = 0

        Catch ex As Exception
            ' Any failure while opening or reading the key, including a key that does not exist,
            ' is reported as enabled.
            Return True

        End Try
    End Function


    Private Sub EnableDisableJavaScript(ByVal enable As Boolean)
        Dim regKey As RegistryKey

        regKey =
            Registry.CurrentUser.OpenSubKey _
              ("Software\Microsoft\Windows\CurrentVersion\Internet " + _
               "Settings\Zones\3", True)


        If enable Then
            '1400 value is 0 if javascript is enabled
            regKey.SetValue _
                ("1400", "0", RegistryValueKind.DWord)
        Else
            'it is 3 if javascript is disabled
            regKey.SetValue _
                ("1400", "3", RegistryValueKind.DWord)
        End If

        regKey.Close()
    End Sub

    Private Sub pbVolMute_Click(sender As Object, e As EventArgs) Handles pbVolMute.Click
        volume.Mute(Handle)
    End Sub

    Private Sub pbCookies_Click(sender As Object, e As EventArgs) Handles pbCookies.Click

        SharedMod.RemoveCookiesFromOs()

        ' After the operating system cookie store is cleared, each of the three side and centre
        ' browsers also clears its own cookies through script.
        wbLeft.ClearCookiesWithJs()
        wbRight.ClearCookiesWithJs()
        wbCenter.ClearCookiesWithJs()

        ' The beep plays in the background, so the click handler returns without waiting for the
        ' sound to finish.
        My.Computer.Audio.Play _
                (My.Resources.beep, AudioPlayMode.Background)
    End Sub

End Class
