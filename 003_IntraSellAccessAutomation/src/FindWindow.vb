' Moves a top-level window into a form, or shows one form and places it inside another, through
' Win32 calls; the window is looked up by its title once, at construction.
Imports System.Runtime.InteropServices

Class FindWindow
    Private hWnd As IntPtr

    Public Sub New()

        ' Passing Nothing as the class name matches by title alone; if no window has this title,
        ' the handle is zero.
        hWnd = FindWindowByCaption(Nothing, "Calculator")

    End Sub

    <DllImport("user32.dll", EntryPoint:="FindWindow", SetLastError:=True)> _
    Private Shared Function FindWindowByCaption(ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    End Function

    <DllImport("user32.dll", SetLastError:=True)> _
    Private Shared Function MoveWindow(ByVal hWnd As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Boolean) As Boolean
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SetParent(ByVal hWndChild As IntPtr, ByVal hWndNewParent As IntPtr) As IntPtr
    End Function

    Public Sub Move(ByVal parent As System.Windows.Forms.Form)

        ' Position and size are set before SetParent.
        MoveWindow(hWnd, 100, 200, 300, 400, True)
        SetParent(hWnd, parent.Handle)

    End Sub

    Public Sub Move(ByVal child As System.Windows.Forms.Form, ByVal parent As System.Windows.Forms.Form)

        child.Show()
        MoveWindow(child.Handle, 300, 300, 500, 500, True)
        SetParent(child.Handle, parent.Handle)

    End Sub

End Class
