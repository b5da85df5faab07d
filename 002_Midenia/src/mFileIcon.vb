' Turns a file path into a bitmap of the icon the Windows shell shows for it. GetFileIcon asks
' SHGetFileInfo for an icon handle, converts it to a managed Bitmap, then releases both the Icon
' wrapper and the native handle.
Imports System.Drawing
Imports System.Runtime.InteropServices

Module mFileIcon
#Region "Declaration"
    ''' <summary>
    ''' Field order and fixed string sizes must match the native SHFILEINFO layout, because
    ''' Marshal.SizeOf of this structure is passed as the buffer size.
    ''' </summary>
    Private Structure SHFILEINFO
        Dim hIcon As IntPtr
        Dim iIcon As IntPtr
        Dim dwAttributes As Integer
        <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=260)>
        Dim szDisplayName As String
        <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=80)>
        Dim szTypeName As String
    End Structure

    <DllImport("shell32.dll", EntryPoint:="SHGetFileInfo", ExactSpelling:=True, charset:=CharSet.Ansi, SetLastError:=True)>
    Private Function SHGetFileInfo(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef pszPath As String, dwFileAttributes As Integer, ByRef psfi As SHFILEINFO, cbFileInfo As Integer, uFlags As Integer) As IntPtr
    End Function

    <DllImport("user32.dll", SetLastError:=True)>
    Private Function DestroyIcon(hIcon As IntPtr) As Boolean
    End Function

    Const SHGFI_ICON As Integer = &H100
    Const SHGFI_SMALLICON As Integer = &H1
    Const SHGFI_LARGEICON As Integer = &H0
#End Region

#Region "Method"
    Function GetFileIcon(file As String) As Drawing.Image
        Try
            Dim finfo As SHFILEINFO
            finfo = New SHFILEINFO()

            ' Only SHGFI_ICON is passed; since SHGFI_LARGEICON is zero, the large icon is
            ' returned.
            If SHGetFileInfo(file, 0, finfo, Marshal.SizeOf(finfo), SHGFI_ICON).Equals(IntPtr.Zero) = False Then
                Dim icn As Icon
                icn = Icon.FromHandle(finfo.hIcon)
                Try
                    Return icn.ToBitmap()
                Finally
                    icn.Dispose()
                    DestroyIcon(finfo.hIcon)
                End Try
            Else
                ' A failed lookup gives a blank 32 by 32 bitmap, whereas an exception gives
                ' Nothing.
                Return New Bitmap(32, 32)
            End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region
End Module
