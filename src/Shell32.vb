Imports System
Imports System.Drawing
Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' Looks up file-type icons through Shell32.
''' </summary>
Public Class Shell32

    '
    ' Shell32 declaration
    '
    <DllImport("Shell32.dll")> _
    Private Shared Function SHGetFileInfo(pszPath As String, dwFileAttributes As UInteger, ByRef psfi As SHFILEINFO, _
                                          cbFileInfo As UInteger, uFlags As UInteger) As IntPtr
    End Function
    Private Const SHGFI_ICON As Integer = &H100
    Private Const SHGFI_SMALLICON As Integer = &H1
    Private Const SHGFI_USEFILEATTRIBUTES As Integer = &H10
    Private Const FILE_ATTRIBUTE_NORMAL As UInteger = &H80

    ''' <summary>
    ''' Retrieves the icon for the specified file type.
    ''' </summary>
    ''' <param name="filePath">The file for which to retrieve the icon.</param>
    Public Shared Function GetIcon(filePath As String) As Icon

        ' Only the extension is passed, and SHGFI_USEFILEATTRIBUTES means no file has to exist.
        ' The icon reflects the file type, not the file itself.
        Dim extension As String = Path.GetExtension(filePath)

        '
        ' Get the icon via the Shell32
        ' 
        Dim shfio As New SHFILEINFO()
        SHGetFileInfo(extension, FILE_ATTRIBUTE_NORMAL, shfio, _
                      Convert.ToUInt32(Marshal.SizeOf(shfio)), Convert.ToUInt32(SHGFI_ICON Or SHGFI_USEFILEATTRIBUTES Or SHGFI_SMALLICON))
        ' If the lookup fails, hIcon is zero and a plain icon stands in. The returned Icon does not
        ' own the native handle.
        If shfio.hIcon = IntPtr.Zero Then Return SystemIcons.Application
        Dim fileIcon As Icon = Icon.FromHandle(shfio.hIcon)

        Return fileIcon
    End Function


    ''' <summary>
    ''' SHFILEINFO api structure.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure SHFILEINFO
        ''' <summary>
        ''' Field order and the fixed sizes 260 and 80 must match the native SHFILEINFO layout,
        ''' because Marshal.SizeOf of this struct is passed as cbFileInfo.
        ''' </summary>
        Public hIcon As IntPtr
        ''' : icon
        Public iIcon As Integer
        ''' : icoIndex
        Public dwAttributes As UInteger
        ''' : SFGAO_ flags
        <MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, sizeconst:=MAX_PATH)> _
        Public szDisplayName As String
        <MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, sizeconst:=80)> _
        Public szTypeName As String
    End Structure


    ''' <summary>
    ''' The szDisplayName marshal size depends on this, so changing it changes the struct size.
    ''' </summary>
    Private Const MAX_PATH As Integer = 260
End Class
