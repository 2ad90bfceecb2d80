' Holds shared fields that any form can reach without an instance, plus the Windows API calls that
' open, close, find and show or hide a console window for the program.
Imports System
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Public Class MyGlobalVariables

    Public Shared globalForm As frmMainMDI
    Public Shared frameUIDInfoReceived As Boolean
    Public Shared uidSearchResult As Integer

    Public Shared lastPartitionIndexMessageTypeSent As Integer

End Class

Public Class Win32
    ''' <summary>
    ''' SW_HIDE and SW_SHOWNORMAL are nCmdShow values for ShowWindow, which takes the handle that
    ''' GetConsoleWindow returns.
    ''' </summary>
    Public Const SW_HIDE As Integer = 0
    Public Const SW_SHOWNORMAL As Integer = 1
    <DllImport("kernel32.dll")>
    Public Shared Function AllocConsole() As Boolean
    End Function
    <DllImport("kernel32.dll")>
    Public Shared Function FreeConsole() As Boolean
    End Function
    <DllImport("user32.dll")>
    Public Shared Function ShowWindow(ByVal hWnd As IntPtr,
       ByVal nCmdShow As Integer) As Boolean
    End Function
    <DllImport("kernel32.dll")>
    Public Shared Function GetConsoleWindow() As IntPtr
    End Function
End Class
