Imports System.IO
Imports System.Reflection
Imports SonicBooster.Forms

Public Class SonicBoosterTests
    <Fact>
    Public Sub WriterReadsStartRtfAloudAndStops()
        OnUi(Sub()
                 ' Start.rtf sits beside the assembly that holds Welcome. Finally deletes it even
                 ' if opening throws, so later tests never see it.
                 Dim startFile As String = Path.Combine(Path.GetDirectoryName(GetType(Welcome).Assembly.Location), "Start.rtf")
                 File.WriteAllText(startFile, "{\rtf1\ansi Hello from the writer.\par}")
                 Try
                     SharedMod.ShowSonicBooster()
                 Finally
                     File.Delete(startFile)
                 End Try
                 ' The rich text box must hold only the plain text, with the RTF markup gone.
                 Dim writer As Plymouth.Joan = OpenForms(Of FrmWriter)().Single().writer
                 Assert.Equal("Hello from the writer.", writer.rtbText.Text.Trim())
                 ' Stopping before any reading writes nothing to standard output.
                 Assert.Equal("", Output(Sub() writer.StopReading()))
                 ' Output captures standard output only while the click runs, so each assertion
                 ' sees only what that one button wrote.
                 Assert.Contains("SpVoice says: Hello from the writer.", Output(Sub() Click(writer.btnRead)))
                 Assert.Contains("SpVoice purge", Output(Sub() Click(writer.btnStop)))
                 ' Closing the window stops the reading.
                 Assert.Contains("SpVoice purge", Output(Sub() Click(writer.btnClose)))
                 ' Clicking Close removes the writer from the open forms.
                 Assert.Empty(OpenForms(Of FrmWriter)())
             End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorRequestsOpenTheOneCalculator()
        OnUi(Sub()
                 SharedMod.ShowSonicBooster()
                 ' The writer and the browser's speech pane each have a Calculator button. One
                 ' calculator after both clicks shows that they reuse the same window.
                 Click(OpenForms(Of FrmWriter)().Single().writer.btnCalculator)
                 Dim browser As WideOpen = OpenBrowser()
                 Click(browser.speech.btnCalculator)
                 Assert.Single(OpenForms(Of Calculator.Calculator)())
                 ' Closing every form leaves nothing open for the next test on the shared UI
                 ' thread.
                 CloseAll(Of Form)()
             End Sub)
    End Sub

    <Fact>
    Public Sub SpeechPaneReplacesTheBottomBrowser()
        OnUi(Sub()
                 Dim browser As WideOpen = OpenBrowser()
                 ' The picture box shows the speech pane and hides the bottom browser. Closing the
                 ' pane reverses both.
                 Click(browser.pbSonicBooster)
                 Assert.True(browser.speech.Visible)
                 Assert.False(browser.wbBottom.Visible)
                 browser.speech.rtbText.Text = "Read me"
                 Assert.Contains("SpVoice says: Read me", Output(Sub() Click(browser.speech.btnRead)))
                 Assert.Contains("SpVoice purge", Output(Sub() Click(browser.speech.btnClose)))
                 Assert.False(browser.speech.Visible)
                 Assert.True(browser.wbBottom.Visible)
                 browser.Close()
             End Sub)
    End Sub
End Class
