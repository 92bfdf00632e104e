Imports System
Imports Microsoft
Imports System.Windows.Forms
Imports System.Environment
Imports System.Reflection
Imports System.IO

Public Module AppRun
    <STAThread>
    Sub Main()
        ' The emulation value is written under both the plain and the Wow6432Node path of the
        ' current user, so it exists in either registry view.
        SetIeVersion(False)
        SetIeVersion(True)
        ' Runs after both registry writes and before any form exists, so the first browser
        ' control starts in a fresh session.
        IeEndBrowserSession()
        Application.Run(Welcome)
    End Sub

    '=================================================================================


    ''' <summary>
    ''' Ensures windows registry setting effects on embedded browser emulation of imported web pages
    ''' so they are rendered at browser equivilant and not document mode.
    ''' </summary>
    ''' <param name="wow32Node"></param>
    ''' <remarks>
    ''' Based on concepts here:
    ''' http://www.xda-developers.com/ie-developers/ie-9-document-modes-vs-browser-modes/
    ''' </remarks>
    Private Sub SetIeVersion(wow32Node As Boolean)
        'http://msdn.microsoft.com/en-us/library/ee330730(v=vs.85).aspx#browser_emulation
        'name of executable program, assuming called directly from here
        Dim strExeToAllow As String = Path.GetFileName(Assembly.GetExecutingAssembly.Location)
        Dim rkAppBrowEmulation As Microsoft.Win32.RegistryKey
        'creates if necessary, else returns existing for current user
        If wow32Node Then
            ' CreateSubKey opens the key when it already exists, so repeated runs do not fail
            ' here.
            rkAppBrowEmulation =
                Microsoft.Win32.Registry.CurrentUser.CreateSubKey _
                ("SOFTWARE\Wow6432Node\Microsoft\Internet Explorer\MAIN\FeatureControl\FEATURE_BROWSER_EMULATION")
        Else
            rkAppBrowEmulation =
            Microsoft.Win32.Registry.CurrentUser.CreateSubKey _
            ("SOFTWARE\Microsoft\Internet Explorer\MAIN\FeatureControl\FEATURE_BROWSER_EMULATION")
        End If
        'clear old iteration, just in case
        Try
            ' DeleteValue throws when the value is absent, as on a first run; the empty Catch
            ' lets that pass.
            rkAppBrowEmulation.DeleteValue(strExeToAllow)
        Catch ex As Exception
        End Try

        'examine os version
        Dim osvVersion = Environment.OSVersion.Version

        'set appropriate value for machine environment
        'while version contains more information, idea is to act on major version number
        'Windows XP is 5 (5.1.2600 = Windows XP), pre-XP is 4 or less
        'Vista is 6 (6.0.6000), Windows 7 is (6.1.7600)
        Try
            ' Major version 5 or lower gets 9000, anything newer 11000; Windows 7 (6.1) gets
            ' 11000. A failed write is swallowed and startup continues.
            If osvVersion.Major <= 5 Then
                rkAppBrowEmulation.SetValue(strExeToAllow, 9000)
            Else
                rkAppBrowEmulation.SetValue(strExeToAllow, 11000)
            End If
        Catch ex As Exception
        End Try
        rkAppBrowEmulation.Close()
    End Sub

End Module
