Imports Microsoft.Win32

Public Class StartTests
    Private Const Emulation As String = "\Microsoft\Internet Explorer\MAIN\FeatureControl\FEATURE_BROWSER_EMULATION"

    <Fact>
    Public Sub MainSetsEmulationEndsSessionAndShowsWelcome()
        OnUi(Sub()
                 ' The keys in both registry views are deleted first, so the later reads prove
                 ' that Main wrote them. False means no error if a key is absent.
                 Registry.CurrentUser.DeleteSubKeyTree("SOFTWARE" & Emulation, False)
                 Registry.CurrentUser.DeleteSubKeyTree("SOFTWARE\Wow6432Node" & Emulation, False)
                 Dim shown As Boolean = False
                 ' Main must keep handling messages while Welcome is open. Each tick records
                 ' whether Welcome was visible, then closes it so Main can return.
                 Dim closer As New Timer With {.Interval = 50}
                 AddHandler closer.Tick, Sub()
                                             For Each start In OpenForms(Of Welcome)()
                                                 shown = start.Visible
                                                 start.Close()
                                             Next
                                         End Sub
                 closer.Start()
                 ' Standard error is captured at the descriptor level for the whole run of Main.
                 Dim errors As String = NativeOutput(2, Sub() AppRun.Main())
                 closer.Dispose()
                 Assert.True(shown)
                 Assert.Contains("InternetSetOption(0, 42, 0, 0)", errors)
                 ' The value is 9000 when the OS major version is 5 or lower, otherwise 11000.
                 ' Both registry views must hold it under the name EVMENO.exe.
                 Dim expected As Integer = If(Environment.OSVersion.Version.Major <= 5, 9000, 11000)
                 For Each view In {"SOFTWARE", "SOFTWARE\Wow6432Node"}
                     Using key = Registry.CurrentUser.OpenSubKey(view & Emulation)
                         Assert.Equal(expected, key.GetValue("EVMENO.exe"))
                     End Using
                 Next
             End Sub)
    End Sub
End Class
