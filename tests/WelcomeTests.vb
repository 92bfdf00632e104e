Imports Calculator
Imports SonicBooster.Forms

Public Class WelcomeTests
    <Fact>
    Public Sub EachButtonOpensItsWindow()
        OnUi(Sub()
                 ' Welcome is created and shown directly, without going through Main.
                 Dim start As New Welcome()
                 start.Show()
                 Click(start.btnFunWideWeb)
                 Click(start.btnSonicBooster)
                 Click(start.btnCalculator)
                 Click(start.btnF9)
                 Click(start.btnOrderKit)
                 ' Each button was clicked once, and each must leave exactly one window of its own
                 ' type.
                 Assert.Single(OpenForms(Of WideOpen)())
                 Assert.Single(OpenForms(Of FrmWriter)())
                 Assert.Single(OpenForms(Of Calculator.Calculator)())
                 ' Assert.Single returns the one open F9, whose browser must have loaded the fixed
                 ' page address.
                 Assert.Equal("http://www.gamepad-portal.example/Release/F9.html", Assert.Single(OpenForms(Of F9)()).WebBrowser1.Url.ToString())
                 Assert.Single(OpenForms(Of OrderKit1)())
                 ' Closing every form, including Welcome, leaves nothing open for later tests on
                 ' the shared UI thread.
                 CloseAll(Of Form)()
             End Sub)
    End Sub

    <Fact>
    Public Sub OpenersKeepOneWindowEach()
        OnUi(Sub()
                 SharedMod.ShowCalculator()
                 Dim first As Calculator.Calculator = OpenForms(Of Calculator.Calculator)().Single()
                 ' Each opener is called twice in a row. A second call must not add a window.
                 SharedMod.ShowCalculator()
                 SharedMod.ShowWideOpen()
                 SharedMod.ShowWideOpen()
                 SharedMod.ShowSonicBooster()
                 SharedMod.ShowSonicBooster()
                 ' Assert.Same shows that the second call brought back the first calculator rather
                 ' than a new one of the same type.
                 Assert.Same(first, OpenForms(Of Calculator.Calculator)().Single())
                 Assert.Single(OpenForms(Of WideOpen)())
                 Assert.Single(OpenForms(Of FrmWriter)())
                 ' A window closed is opened anew on the next call.
                 CloseAll(Of Calculator.Calculator)()
                 SharedMod.ShowCalculator()
                 ' NotSame shows that the closed instance was not reused.
                 Assert.NotSame(first, OpenForms(Of Calculator.Calculator)().Single())
                 CloseAll(Of Form)()
             End Sub)
    End Sub
End Class
