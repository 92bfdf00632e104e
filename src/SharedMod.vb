' Keeps at most one open form each for the calculator, WideOpen and FrmWriter. The first request
' creates and shows the form, and later requests bring it to the front. Each Closed handler clears
' its field, so the next request builds a new form. The writer's OnCalculator event opens the
' shared calculator, and a Start.rtf file found beside the executable is opened in the writer. The
' module also ends the wininet browser session, deletes files from the user's cookie folder and
' exposes a per-user registry key.
Imports System.IO
Imports System.Windows.Forms

Module SharedMod
    Private frmCalc As Calculator.Calculator
    Public Sub ShowCalculator()
        If frmCalc Is Nothing Then
            frmCalc = New Calculator.Calculator()
            frmCalc.TopMost = True
            frmCalc.Show()
            ' The field is cleared on close because a closed modeless form is disposed and cannot
            ' be shown again.
            AddHandler frmCalc.Closed, Sub(sender1, e1)
                                           frmCalc = Nothing
                                       End Sub
        Else 'already has an instance
            frmCalc.BringToFront()
        End If
    End Sub

    'A new browser
    Private frmWideOpen As WideOpen
    Public Sub ShowWideOpen()
        If frmWideOpen Is Nothing Then
            frmWideOpen = New WideOpen()
            frmWideOpen.Show()
            AddHandler frmWideOpen.Closed, Sub(sender1, e1)
                                               frmWideOpen = Nothing
                                           End Sub
        Else 'already has browser instance
            frmWideOpen.BringToFront()
        End If
    End Sub

    Private frmSpeech As SonicBooster.Forms.FrmWriter
    Public Sub ShowSonicBooster()
        If frmSpeech Is Nothing Then
            frmSpeech = New SonicBooster.Forms.FrmWriter
            frmSpeech.TopMost = False
            frmSpeech.Show()
            AddHandler frmSpeech.Closed, Sub(sender1, e1)
                                             frmSpeech = Nothing
                                         End Sub
            AddHandler frmSpeech.OnCalculator, Sub(sender1, e1)
                                                   ShowCalculator()
                                               End Sub
            ' Start.rtf is looked up in the executable's folder, not in the current directory.
            Dim appPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            Dim speechFilePath = Path.Combine(appPath, "Start.rtf")
            If File.Exists(speechFilePath) Then
                frmSpeech.OpenFile(speechFilePath)
            End If
        Else 'already has an instance
            frmSpeech.BringToFront()
        End If
    End Sub

    'Browser Engine
    Private Declare Auto Function InternetSetOption Lib "wininet.dll" (ByVal hInternet As IntPtr, ByVal dwOption As Integer, ByVal lpBuffer As IntPtr, ByVal dwBufferLength As Integer) As Boolean
    Private Const INTERNET_OPTION_END_BROWSER_SESSION As Integer = 42

    ''' <summary>
    ''' This passes a null handle and an empty buffer and returns the success flag from wininet.
    ''' Main calls it before the first form runs.
    ''' </summary>
    Public Function IeEndBrowserSession() As Boolean
        Return InternetSetOption(IntPtr.Zero,
                                 INTERNET_OPTION_END_BROWSER_SESSION,
                                 IntPtr.Zero, 0)
    End Function

    Public Function RemoveCookiesFromOs() As Integer
        Dim cookieFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Cookies)
        ' If the OS reports no cookie folder, 0 is returned without touching the disk.
        If cookieFolder = "" Then Return 0 ' no cookie folder on this OS
        ' Count's predicate deletes each top-level file, so the result is the number of files
        ' actually removed. Subfolders are left alone.
        Return (Directory.GetFiles(cookieFolder).Count(Function(cf As String) SafeRemoveFile(cf)))
    End Function

    Public ReadOnly Property AppRegKey() As Microsoft.Win32.RegistryKey
        Get
            ' CreateSubKey creates the key if it is missing, and every get returns a new
            ' RegistryKey that the caller owns.
            Return Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\MIROVIA")
        End Get
    End Property
End Module
