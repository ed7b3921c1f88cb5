' Stand-in for Microsoft.Office.Core (office.dll, the shared part of the Office object model).
' Office is a host program that is not available here and is not rebuilt: this file holds only
' the members the program uses (MsoTriState, MsoOrientation, command bars), plus two small
' helpers that the other Office stand-ins (stubs/Office/*.vb) share: a collection base class and
' plain-file helpers.

Namespace Global.Microsoft.Office.Core

    Public Enum MsoTriState
        msoTrue = -1
        msoFalse = 0
    End Enum

    Public Enum MsoOrientation
        msoOrientationHorizontal = 1
    End Enum

    ''' <summary>Application.CommandBars: the program's menus. The stand-in has no menus, so the
    ''' collection stays empty.</summary>
    Public Class CommandBars
        Inherits StandInCollection(Of CommandBar)
    End Class

    Public Class CommandBar
        Public ReadOnly Property Controls As New CommandBarControls
    End Class

    Public Class CommandBarControls
        Inherits StandInCollection(Of CommandBarControl)
        Protected Overrides Function KeyOf(ByVal item As CommandBarControl) As String
            Return item.Caption
        End Function
    End Class

    Public Class CommandBarControl
        Public Property Id As Integer
        Public Property Caption As String = ""
        Public Property Enabled As Boolean = True
        Public ReadOnly Property Controls As New CommandBarControls
    End Class

    ''' <summary>
    ''' Shared base of the stand-ins' collections: a list indexed directly through the default
    ''' property Item, by number (1-based like Office, 0-based for DAO) or by name (case-insensitive).
    ''' </summary>
    Public MustInherit Class StandInCollection(Of T)
        Implements IEnumerable

        Protected ReadOnly Items As New List(Of T)

        Protected Overridable ReadOnly Property FirstIndex As Integer
            Get
                Return 1
            End Get
        End Property

        ''' <summary>The name an item is found by when Item is given a string.</summary>
        Protected Overridable Function KeyOf(ByVal item As T) As String
            Return Nothing
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Object) As T
            Get
                If TypeOf index Is String Then
                    For Each it As T In Items
                        If String.Equals(KeyOf(it), CStr(index), StringComparison.OrdinalIgnoreCase) Then Return it
                    Next
                    Throw New ArgumentException("The item """ & CStr(index) & """ was not found in the collection.")
                End If
                Dim i As Integer = CInt(index) - FirstIndex
                If i < 0 OrElse i >= Items.Count Then
                    Throw New ArgumentOutOfRangeException("index", "The index into the specified collection is out of bounds.")
                End If
                Return Items(i)
            End Get
        End Property

        Friend Sub AddItem(ByVal item As T)
            Items.Add(item)
        End Sub

        Friend Sub RemoveItem(ByVal item As T)
            Items.Remove(item)
        End Sub

        ''' <summary>Position of an item counted from FirstIndex, or FirstIndex - 1 when absent.</summary>
        Friend Function IndexOfItem(ByVal item As T) As Integer
            Return Items.IndexOf(item) + FirstIndex
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.ToArray().GetEnumerator()
        End Function
    End Class

    ''' <summary>Plain-file helpers shared by the Office stand-ins.</summary>
    Public NotInheritable Class StandInFile
        Private Sub New()
        End Sub

        ''' <summary>The file name part of a path written with either slash (Windows paths stay
        ''' Windows paths here, so System.IO.Path would not split them on Linux).</summary>
        Public Shared Function FileName(ByVal fullName As String) As String
            If fullName Is Nothing Then Return ""
            Dim i As Integer = Math.Max(fullName.LastIndexOf("\"c), fullName.LastIndexOf("/"c))
            Return fullName.Substring(i + 1)
        End Function

        Public Shared Function ReadLines(ByVal path As String) As List(Of String)
            Dim text As String = System.IO.File.ReadAllText(path, System.Text.Encoding.UTF8)
            Dim lines As New List(Of String)(text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ChrW(10)))
            If lines.Count > 1 AndAlso lines(lines.Count - 1) = "" Then lines.RemoveAt(lines.Count - 1)
            Return lines
        End Function

        ''' <summary>Writes the file; a drive path also gets its literal names (README, Paths): each
        ''' name in "drive files.txt" (the drive files that the program tests, listed by setup.sh)
        ''' that is this path but for case, as on Windows, is made a link to the file written.</summary>
        Public Shared Sub WriteLines(ByVal path As String, ByVal lines As IEnumerable(Of String))
            System.IO.File.WriteAllText(path, String.Join(vbCrLf, lines) & vbCrLf, New System.Text.UTF8Encoding(False))
            For Each literal As String In System.IO.File.ReadAllLines("drive files.txt")
                If String.Equals(literal, path, StringComparison.OrdinalIgnoreCase) Then symlink(path.Replace("\", "/"), literal)
            Next
        End Sub

        ''' <summary>Drops each of those names whose file is gone: an Office application starts
        ''' after the part's folder was cleared, so a save from an earlier run no longer counts.</summary>
        Friend Shared Sub DropStaleLinks()
            For Each literal As String In System.IO.File.ReadAllLines("drive files.txt")
                If access(literal, 0) <> 0 Then System.IO.File.Delete(literal)
            Next
        End Sub

        <System.Runtime.InteropServices.DllImport("libc")>
        Private Shared Function symlink(ByVal target As String, ByVal linkPath As String) As Integer
        End Function

        ''' <summary>0 when the path, followed through links, exists (mode 0).</summary>
        <System.Runtime.InteropServices.DllImport("libc")>
        Private Shared Function access(ByVal path As String, ByVal mode As Integer) As Integer
        End Function

        ''' <summary>Escapes a value for one tab-separated field: \ tab CR LF.</summary>
        Public Shared Function Escape(ByVal s As String) As String
            If s Is Nothing Then Return ""
            Return s.Replace("\", "\\").Replace(vbTab, "\t").Replace(vbCr, "\r").Replace(vbLf, "\n")
        End Function

        Public Shared Function Unescape(ByVal s As String) As String
            Dim sb As New System.Text.StringBuilder
            Dim i As Integer = 0
            While i < s.Length
                Dim ch As Char = s(i)
                If ch = "\"c AndAlso i + 1 < s.Length Then
                    i += 1
                    Select Case s(i)
                        Case "t"c : sb.Append(vbTab)
                        Case "r"c : sb.Append(vbCr)
                        Case "n"c : sb.Append(vbLf)
                        Case Else : sb.Append(s(i))
                    End Select
                Else
                    sb.Append(ch)
                End If
                i += 1
            End While
            Return sb.ToString()
        End Function

        ''' <summary>Splits a layout line into its tab-separated, unescaped fields.</summary>
        Public Shared Function Fields(ByVal line As String) As String()
            Dim parts() As String = line.Split(ChrW(9))
            For i As Integer = 0 To parts.Length - 1
                parts(i) = Unescape(parts(i))
            Next
            Return parts
        End Function

        Public Shared Function Join(ParamArray fields() As String) As String
            Return String.Join(vbTab, fields.Select(Function(f) Escape(f)))
        End Function
    End Class

End Namespace
