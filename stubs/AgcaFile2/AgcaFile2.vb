' Stand-in for the maker's AgcaFile2 library (AgcaFile2.AgcaFile2 and TextCompressor), which
' cannot be had. It decodes nothing: texts pass through unchanged, so the program's own data is
' stored plain; keys are fresh random strings; an exam file is copied from "AGCA Files" beside
' the program to where DecompressFile is asked to put it; a zip is extracted for real.
Imports System.IO
Imports System.IO.Compression

Namespace Global.AgcaFile2

    Public Class AgcaFile2

        Public Function Encode(ByVal strText As Object, ByVal strKey As Object) As String
            Return CStr(strText)
        End Function

        Public Function Decode(ByVal strText As Object, ByVal strKey As Object) As String
            Return CStr(strText)
        End Function

        Public Function GenerateKey() As String
            Return Guid.NewGuid().ToString("N")
        End Function

    End Class

End Namespace

Namespace Global

    Public Class TextCompressor

        Public Function CompressText(ByVal objText As Object, ByVal strKey As String) As String
            Return CStr(objText)
        End Function

        Public Function DecompressText(ByVal objText As Object, ByVal objKey As Object) As String
            Return CStr(objText)
        End Function

        Public Function GenerateDataKey() As String
            Return Guid.NewGuid().ToString("N")
        End Function

        ''' <summary>
        ''' Puts the exam file "AGCA Files\name.dat" (name: the target's file name up to its first
        ''' dot) at strTarget. False when it is missing or cannot be written.
        ''' </summary>
        Public Function DecompressFile(ByVal strTarget As String) As Boolean
            Try
                Dim strName As String = Path.GetFileName(strTarget.Replace("\", "/")).Split("."c)(0)
                Dim strSource As String = Path.Combine(System.Windows.Forms.Application.StartupPath, "AGCA Files", strName & ".dat")
                Directory.CreateDirectory(Path.GetDirectoryName(strTarget))
                File.Copy(strSource, strTarget, True)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Sub Decompress(ByVal strZipFile As String, ByVal strTargetDirectory As String, ByVal strPassword As String)
            ZipFile.ExtractToDirectory(strZipFile, strTargetDirectory)
        End Sub

    End Class

End Namespace
