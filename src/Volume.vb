''' <summary>
''' Sends WM_APPCOMMAND to the given window handle to turn the volume down, turn it up or mute it.
''' Each command code is multiplied by &amp;H10000 so that it sits in the high word of lParam, where
''' the message reads it.
''' </summary>
Public Class Volume
    Private Const WM_APPCOMMAND As UInt32 = &H319
    Private Const APPCOMMAND_VOLUME_UP As UInt32 = &HA
    Private Const APPCOMMAND_VOLUME_DOWN As UInt32 = &H9
    Private Const APPCOMMAND_VOLUME_MUTE As UInt32 = 8

    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As UInt32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    Public Sub Down(ByVal handle As IntPtr)
        SendMessage(handle, WM_APPCOMMAND, &H30292, APPCOMMAND_VOLUME_DOWN * &H10000)
    End Sub
    Public Sub Up(ByVal handle As IntPtr)
        SendMessage(handle, WM_APPCOMMAND, &H30292, APPCOMMAND_VOLUME_UP * &H10000)
    End Sub
    Public Sub Mute(ByVal handle As IntPtr)
        SendMessage(handle, WM_APPCOMMAND, &H200EB0, APPCOMMAND_VOLUME_MUTE * &H10000)
    End Sub
End Class
