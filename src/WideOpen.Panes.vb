' Runs a full-screen form with four browser panes (left, right, bottom and a center welcome pane)
' and a speech reader that shares the bottom area with the bottom browser. Load fills the channel
' list and syncs the JavaScript checkbox. Shown sizes the window, starts the timers, clears
' cookies and loads the starting pages. The click handlers then print, save, blank, refresh, move
' back and forward, or navigate a single pane. Most navigation handlers hide and blank the center
' pane first. Every path into the bottom browser goes through SwitchBottom(True), so the browser
' rather than the speech reader is visible when the page loads.
Imports System.Threading
Imports EVMENO.coder
Imports Plymouth

Partial Public NotInheritable Class WideOpen
    Inherits System.Windows.Forms.Form

    Private Sub WideOpen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Inserting at index i - 1 keeps the list in numeric order: index 0 holds "Channel 1" and
        ' index 200 holds "Channel 201". GetLink later turns this text into a page name.
        For i As Integer = 1 To 201
            lstChannels.Items.Insert(i - 1, String.Format("Channel {0}", i))
        Next
        spCenterBottom.Panel2Collapsed = False

        ' The updating flag is raised only for this programmatic assignment and cleared straight
        ' after, so later changes to the checkbox happen with the flag down.
        updating = True
        chkJavaOnOff.Checked = IsJavascriptEnabled()
        updating = False
    End Sub

    Private Sub WideOpen_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' lastCaption and lastMousePos get their starting values before TmrHideCaption and
        ' TmrLinesColor are enabled.
        lastCaption = Date.Now
        Me.WindowState = FormWindowState.Normal
        Me.TopMost = False
        Me.Location = New Point(0, 0)

        ' Width and height come from the stored screen bounds. For example, Left 0 and Right 1920
        ' give a width of 1920, placed at the origin set just above.
        Me.Size = New Size(_screenBounds.Right - _screenBounds.Left, _screenBounds.Bottom - _screenBounds.Top)

        ' The difference between the outer height and the client height is the size of the title
        ' bar and borders. It is measured after the window has been resized to the screen.
        Me.headerHeight = Me.Height - Me.ClientSize.Height
        spCenterBottom.Panel1Collapsed = False
        speech.Dock = DockStyle.Fill

        lastMousePos = GetMouseLoc()

        TmrHideCaption.Enabled = True
        TmrLinesColor.Enabled = True


        ' These six boxes are the back and forward buttons of the three panes: 17/22 for the left
        ' pane, 18/21 for the right and 9/12 for the bottom. They are made 30% opaque.
        Dim opacity As Double = 0.3
        Me.PictureBox17.BackTransparent(opacity)
        Me.PictureBox22.BackTransparent(opacity)
        Me.PictureBox18.BackTransparent(opacity)
        Me.PictureBox21.BackTransparent(opacity)
        Me.PictureBox12.BackTransparent(opacity)
        Me.PictureBox9.BackTransparent(opacity)

        ' OS-level cookies are removed before the three initial navigations, and each of those
        ' navigations also clears cookies through script.
        RemoveCookiesFromOs()
        wbLeft.NavigateAndClearCookiesWithJs("Http://www.portal.example/Release/L1A.html")
        wbRight.NavigateAndClearCookiesWithJs("Http://www.portal.example/Release/L2A.html")
        wbCenter.NavigateAndClearCookiesWithJs("http://www.portal.example/Release/WelcomeScreen.html")


    End Sub
    ''' <summary>
    ''' The bottom browser and the speech reader occupy the same area, and exactly one is visible
    ''' after this call. Reading is stopped in both directions, so showing the speech reader also
    ''' halts any reading in progress.
    ''' </summary>
    Private Sub SwitchBottom(ByVal browserVisible As Boolean)
        wbBottom.Visible = browserVisible
        speech.Visible = Not browserVisible
        speech.StopReading()

    End Sub

    ''' <summary>
    ''' The center pane is hidden and blanked, then the bottom area is switched to the browser
    ''' before the URL is loaded.
    ''' </summary>
    Sub BottomNav(ByVal url As String)
        wbCenter.Hide()
        wbCenter.Navigate("")
        SwitchBottom(True)
        wbBottom.Navigate(url)
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        wbLeft.ShowPrintDialog()
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        wbRight.ShowPrintDialog()
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        wbBottom.ShowPrintDialog()
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        wbLeft.ShowSaveAsDialog()
    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        wbRight.ShowSaveAsDialog()
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        wbBottom.ShowSaveAsDialog()
    End Sub

    ''' <summary>
    ''' Navigating to an empty string blanks the pane. The black button color marks it as shut until
    ''' pbLeft, pbRight or pbBottom turns the matching button white again.
    ''' </summary>
    Private Sub pbShutLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbShutLeft.Click
        Dim pb As PictureBox = CType(sender, PictureBox)
        pb.BackColor = Color.Black
        wbLeft.Navigate("")
    End Sub
    Private Sub pbShutRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbShutRight.Click
        Dim pb As PictureBox = CType(sender, PictureBox)
        pb.BackColor = Color.Black
        wbRight.Navigate("")
    End Sub
    Private Sub pbShutBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbShutBottom.Click
        Dim pb As PictureBox = CType(sender, PictureBox)
        pb.BackColor = Color.Black
        wbBottom.Navigate("")
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        wbLeft.GoBack()
    End Sub


    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        wbRight.GoForward()
    End Sub


    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        wbRight.GoBack()
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wbBottom.GoBack()
    End Sub
    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wbBottom.GoForward()
    End Sub
    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        wbLeft.GoForward()

    End Sub


    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        wbBottom.GoBack()
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        wbBottom.GoForward()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so either change reloads the default
    ''' pages in all three panes.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        wbLeft.Navigate("http://www.portal.example/Release/L1A.html")
        wbRight.Navigate("http://www.portal.example/Release/L2A.html")
        SwitchBottom(True)
        wbBottom.Navigate("http://www.portal.example/Release/L3A.html")
    End Sub


    ''' <summary>
    ''' The picture-box numbers do not follow pane order: 19 refreshes the left pane, 20 the right
    ''' and 23 the bottom.
    ''' </summary>
    Private Sub PictureBox19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        wbLeft.Refresh()
    End Sub
    Private Sub PictureBox20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        wbRight.Refresh()
    End Sub
    Private Sub PictureBox23_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        wbBottom.Refresh()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

    End Sub

    ''' <summary>
    ''' TopMost is cleared so the InputBox can appear above the form, then set to True afterwards.
    ''' After the first prompt the form stays topmost, unlike the False set in Shown. An empty
    ''' result, which InputBox also returns on Cancel, exits with the center pane already blanked.
    ''' </summary>
    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        wbCenter.Hide()
        wbCenter.Navigate("")
        Me.TopMost = False
        Dim strAddress As String = InputBox("Please type the address to go to", "Enter Web Address Top Left Screen.", "")
        Me.TopMost = True
        If strAddress = "" Then
            Exit Sub
        End If
        wbLeft.Navigate(strAddress)

    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        wbCenter.Hide()
        wbCenter.Navigate("")
        Me.TopMost = False
        Dim strAddress As String = InputBox("Please type the address to go to", "Enter Web Address Top Right Screen.", "")
        Me.TopMost = True
        If strAddress = "" Then
            Exit Sub
        End If

        wbRight.Navigate(strAddress)
    End Sub

    ''' <summary>
    ''' Same prompt flow as the other address buttons. The bottom area is switched back to the
    ''' browser only when an address was entered.
    ''' </summary>
    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        wbCenter.Hide()
        wbCenter.Navigate("")
        Me.TopMost = False
        Dim strAddress As String = InputBox("Please type the address to go to", "Enter Web Address Bottom Left screen.", "")
        Me.TopMost = True
        If strAddress = "" Then
            Exit Sub
        End If

        SwitchBottom(True)
        wbBottom.Navigate(strAddress)

    End Sub
    ''' <summary>
    ''' An empty term exits before the center pane is touched. The term is percent-encoded, for
    ''' example "a b&amp;c" becomes "a%20b%26c", and the address is given without a scheme.
    ''' </summary>
    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        Dim strSearchTerm As String = InputBox("Please type your search term", "What are you searching for?", "")
        If strSearchTerm = "" Then
            Exit Sub
        End If
        Dim speech As Object = CreateObject("sapi.spvoice")
        wbCenter.Hide()
        wbCenter.Navigate("")
        wbLeft.Navigate("www.bing.com/search?q=" + Uri.EscapeDataString(strSearchTerm))
    End Sub
    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        wbCenter.Hide()
        wbCenter.Navigate("")
        wbLeft.Navigate("http://portal.example/Release/WebTools.html")
    End Sub
    Private Function GetLink() As String
        Dim strLink As String = lstChannels.Text
        If Not strLink.StartsWith("Channel ") Then Return "http://" & lstChannels.Text
        strLink = strLink.Replace("Channel", "").Trim
        Return "http://portal.example/Release/Channels/" & strLink & ".html"
    End Function
    ''' <summary>
    ''' Nothing happens without a selection or typed text. Otherwise the shut button turns white to
    ''' show the pane is active again, and the center pane is cleared before loading the link.
    ''' </summary>
    Private Sub pbLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLeft.Click
        If lstChannels.Text = "" Then Exit Sub
        pbShutLeft.BackColor = Color.White
        wbCenter.Hide()
        wbCenter.Navigate("")
        wbLeft.Navigate(GetLink)
    End Sub
    Private Sub pbRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRight.Click
        If lstChannels.Text = "" Then Exit Sub
        pbShutRight.BackColor = Color.White
        wbCenter.Hide()
        wbCenter.Navigate("")
        wbRight.Navigate(GetLink)
    End Sub
    Private Sub pbBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbBottom.Click
        If lstChannels.Text = "" Then Exit Sub
        pbShutBottom.BackColor = Color.White
        wbCenter.Hide()
        wbCenter.Navigate("")
        SwitchBottom(True)
        wbBottom.Navigate(GetLink)
    End Sub


    Private Sub wbCenter_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbCenter.DocumentCompleted

    End Sub

    ''' <summary>
    ''' Each category button loads its own page into the bottom pane through BottomNav, which also
    ''' dismisses the center pane and shows the bottom browser.
    ''' </summary>
    Private Sub pbGames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbGames.Click
        BottomNav("Http://www.portal.example/Release/L3C.html")
    End Sub
    Private Sub pbSocial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSocial.Click
        BottomNav("Http://www.portal.example/Release/L3D.html")
    End Sub
    Private Sub pbSports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSports.Click
        BottomNav("Http://www.portal.example/Release/L3E.html")
    End Sub
    Private Sub pbShop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbShop.Click
        BottomNav("Http://www.portal.example/Release/L3F.html")
    End Sub
    Private Sub pbMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMail.Click
        BottomNav("Http://www.portal.example/Release/L3G.html")
    End Sub
    Private Sub pbMall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMall.Click
        BottomNav("Http://www.portal.example/Release/L3H.html")
    End Sub
    Private Sub pbXiio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbXiio.Click
        BottomNav("Http://www.portal.example/Release/L3I.html")
    End Sub
    Private Sub pbTickets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbTickets.Click
        BottomNav("Http://www.portal.example/Release/L3J.html")
    End Sub

End Class
