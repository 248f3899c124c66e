Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Text

Namespace NotifyBalloon
Public Class NotifyIcon

#Region "General Declarations"

    '//' The shell_notifyIcon function takes ByRef the NotifyIconData structure
    <DllImport("shell32.dll", EntryPoint:="Shell_NotifyIcon")> _
    Public Shared Function _
      Shell_NotifyIcon(ByVal cmd As NotifyCommand, ByRef data _
      As NotifyIconData) As Integer
    End Function

    '//' Retrieves the thread identifier of the calling thread.
    <CLSCompliant(False), DllImport("kernel32.dll", _
      EntryPoint:="GetCurrentThreadId")> _
    Public Shared Function GetCurrentThreadId() As UInt32
    End Function

    '//' Do we need EnumCallBack function or we make use of an existing 
    '//' Data type .. limiting our way of seeing things.
    <CLSCompliant(False)> _
    Public Delegate Function EnumThreadWndProc(ByVal hWnd As IntPtr, _
      ByVal lParam As UInt32) As Integer

    '//' Enumerates all nonchild windows associated with a thread by  
    '//' passing the handle to each window, in turn, to an  
    '//' application-defined callback function.
    <CLSCompliant(False), DllImport("user32.dll", EntryPoint:="EnumThreadWindows")> _
    Public Shared Function EnumThreadWindows(ByVal threadId As UInt32, _
      ByVal callback As EnumThreadWndProc, ByVal param As UInt32) As Integer
    End Function

    'Retrieves the name of the class to which the specified window belongs.
    <DllImport("user32.dll", EntryPoint:="GetClassName")> _
    Public Shared Function GetClassName(ByVal hWnd As IntPtr, _
       ByVal className As StringBuilder, ByVal maxCount As Integer) As Integer
    End Function


    ' Vb.net Declaration of NotifyIconData struct
    ' It can be very dangerous to marhsal a string as LPTStr
    ' so it is better to marshal it as ByValTStr but in this case, we are making
    ' sure that the fixed size buffer is always passed

    <StructLayout(LayoutKind.Sequential)> _
    Public Structure NotifyIconData
        <CLSCompliant(False)> Public cbSize As UInt32
        Public hWnd As IntPtr
        <CLSCompliant(False)> Public uID As UInt32
        Public uFlags As NotifyFlags
        <CLSCompliant(False)> Public uCallbackMessage As UInt32
        Public hIcon As IntPtr
        ''' <summary>
        ''' ByValTStr buffers have a fixed size, so longer tip, info and title strings are truncated
        ''' to fit.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=128)> _
      Public szTip As String
        <CLSCompliant(False)> Public dwState As UInt32
        <CLSCompliant(False)> Public dwStateMask As UInt32
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)> _
      Public szInfo As String
        <CLSCompliant(False)> Public uTimeoutOrVersion As UInt32
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=64)> _
      Public szInfoTitle As String
        <CLSCompliant(False)> Public dwInfoFlags As UInt32
    End Structure

    Public Enum NotifyFlags As Integer
        Message = 1
        Icon = 2
        Tip = 4
        State = 8
        Info = 16
        Guid = 32
    End Enum

    Public Enum NotifyCommand As Integer
        Add = 0
        Modify = 1
        Delete = 2
        SetFocus = 3
        SetVersion = 4
    End Enum

#End Region

#Region "ShowBalloon"
    '//' The ShowBalloon encapsulates a public sub procedure

    Private Function FindNotifyWindowCallback(ByVal hWnd As IntPtr, _
    ByVal lParam As UInt32) As Integer

        '//' Create a string that can hold the class name 
        '//' once the API hits one of the iconized vb.net windows
        Dim sbClassName As New StringBuilder(256)

        ' The buffer holds 256 characters; a longer class name is cut short, which still leaves
        ' the prefix checked below intact.
        GetClassName(hWnd, sbClassName, sbClassName.Capacity)

        '//' Does the window belong to System.Windows.Forms?
        If (sbClassName.ToString.StartsWith("WindowsForms10.Window.0.app")) Then
            '' Fill in a string 
            m_notifyWindow = hWnd
            m_foundNotifyWindow = True

            '' Empty the holding pad and return
            sbClassName = Nothing
            ' Returning 0 stops the enumeration, so the first Windows Forms window on the thread
            ' is the one used; returning 1 lets it continue.
            Return 0
        End If

        '//' Empty the holding pad and return
        sbClassName = Nothing
        Return 1

    End Function

    Public Sub ShowBalloon(ByVal title As String, ByVal text As String)
        ' Defaults to icon ID 1 and a 10000 millisecond timeout.
        ShowBalloon(1, title, text, 10000)
    End Sub

    '//' use the Info icon as default
    Public Sub ShowBalloon(ByVal iconId As Integer, _
      ByVal title As String, ByVal text As String)
        ShowBalloon(iconId, title, text, 10000)
    End Sub

    Public Sub ShowBalloon(ByVal title As String, _
        ByVal text As String, ByVal timeout As Integer)
        ' use the Info icon as icon default
        ShowBalloon(1, title, text, timeout)
    End Sub

    Public Sub ShowBalloon(ByVal iconId As Integer, _
      ByVal title As String, ByVal text As String, _
      ByVal timeout As Integer)
        '//' create a delegate object out of the 
        '//' EnumCallBack function defined above
        Dim callback As EnumThreadWndProc = _
        AddressOf FindNotifyWindowCallback

        If threadId.ToString.Length = 0 Then
            threadId = GetCurrentThreadId()
        End If

        '//' Call FindNotifyWindow
        m_foundNotifyWindow = False
        EnumThreadWindows(threadId, callback, uint.Parse(0))

        '//' We found the window. Parse Strings for NotifyIconData
        If (m_foundNotifyWindow) Then
            Dim notifyData As New NotifyIconData
            ' The shell reads cbSize to tell which layout of the structure it was given, so it
            ' must be the marshalled size.
            notifyData.cbSize = uint.Parse(Marshal.SizeOf(GetType(NotifyIconData)))
            notifyData.hWnd = m_notifyWindow
            ' uint.Parse throws OverflowException for a negative iconId or timeout, before any
            ' shell call is made.
            notifyData.uID = uint.Parse(iconId.ToString)
            ' Only the Info flag is set, so the icon, tip and state stay as they are and only the
            ' balloon fields are read.
            notifyData.uFlags = NotifyFlags.Info
            notifyData.uTimeoutOrVersion = uint.Parse(timeout.ToString)
            notifyData.szInfo = text
            notifyData.szInfoTitle = title
            ' Modify changes an icon already added for this window and ID; if none exists, no
            ' balloon appears.
            Shell_NotifyIcon(NotifyCommand.Modify, notifyData)
        End If

        '//' Since we are outside the System.Windows.Forms scope
        '//' Garbage Collect the two uncollected objects.
        Try
            System.GC.Collect()
        Catch excep As Exception
        End Try

    End Sub

    Public Sub New()
        ' The thread is captured at construction, so windows are searched on the creating thread,
        ' not the caller's.
        threadId = GetCurrentThreadId()
    End Sub

    Private m_notifyWindow As IntPtr
    Private m_foundNotifyWindow As Boolean
    Private threadId As UInteger

#End Region


End Class
End Namespace
