Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>The Windows calls that find the emulator's window and reach its process memory.</summary>
Public Class NativeMethods
    ''' <summary>A top-level window: its handle, title and owning process.</summary>
    Public Class Window
        Public Handle As IntPtr
        Public Title As String
        Public ProcessId As UInteger
    End Class

    ''' <summary>
    ''' EnumWindows calls this once per top-level window. Returning True continues the enumeration,
    ''' and False stops it.
    ''' </summary>
    Private Delegate Function EnumWindowsProc(hWnd As IntPtr, lParam As IntPtr) As Boolean
    <DllImport("user32.dll")> Private Shared Function EnumWindows(callback As EnumWindowsProc, lParam As IntPtr) As Boolean
    End Function
    ''' <summary>
    ''' maxCount includes the terminating null, so a capacity of 256 keeps at most 255 characters of
    ''' a title.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetWindowTextA", CharSet:=CharSet.Ansi)> Private Shared Function GetWindowText(hWnd As IntPtr, text As StringBuilder, maxCount As Integer) As Integer
    End Function
    ''' <summary>
    ''' The process id comes back through the ByRef parameter. The return value, the thread id, is
    ''' not used.
    ''' </summary>
    <DllImport("user32.dll")> Private Shared Function GetWindowThreadProcessId(hWnd As IntPtr, ByRef processId As UInteger) As UInteger
    End Function
    <DllImport("user32.dll")> Public Shared Function GetQueueStatus(flags As UInteger) As UInteger
    End Function
    ' "kernel32" without ".dll": Mono maps "kernel32.dll" into its own runtime, which has none of these.
    <DllImport("kernel32")> Friend Shared Function OpenProcess(access As UInteger, inherit As Boolean, processId As UInteger) As IntPtr
    End Function
    ''' <summary>
    ''' The sizes and counts are IntPtr so they match the pointer width of the process.
    ''' </summary>
    <DllImport("kernel32")> Friend Shared Function ReadProcessMemory(process As IntPtr, address As IntPtr, buffer As Byte(), size As IntPtr, ByRef read As IntPtr) As Boolean
    End Function
    <DllImport("kernel32")> Friend Shared Function WriteProcessMemory(process As IntPtr, address As IntPtr, buffer As Byte(), size As IntPtr, ByRef written As IntPtr) As Boolean
    End Function
    <DllImport("kernel32")> Friend Shared Function CloseHandle(handle As IntPtr) As Boolean
    End Function

    ''' <summary>Every top-level window with its title.</summary>
    Public Shared Function GetWindows() As List(Of Window)
        Dim windows As New List(Of Window)
        ' The lambda is only needed during this call, because EnumWindows calls it before
        ' returning. The Boolean result of EnumWindows is ignored.
        EnumWindows(Function(hWnd As IntPtr, lParam As IntPtr)
                        Dim title As New StringBuilder(256)
                        ' A window without a title, or a failed call, leaves the title empty, and
                        ' that window is still added.
                        GetWindowText(hWnd, title, title.Capacity)
                        Dim w As New Window With {.Handle = hWnd, .Title = title.ToString}
                        ' VB passes the field w.ProcessId itself ByRef, so the call fills it in
                        ' directly.
                        GetWindowThreadProcessId(hWnd, w.ProcessId)
                        windows.Add(w)
                        Return True
                    End Function, IntPtr.Zero)
        Return windows
    End Function
End Class
