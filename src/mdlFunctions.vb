' Shared helpers for Office automation checks: searching PowerPoint slides in the shared arrSlide
' list, searching Word documents, paragraphs and table cells, querying Access databases over OLE
' DB, finding workbooks in the shared objExcelApplication, and comparing dates stored in text
' files. Several functions use module-level state from mdlVariables, so arrSlide and
' objExcelApplication must be assigned before the functions that read them are called. The two
' Find searches reset and fill intWordCount, so that value holds the hit count of the most recent
' search only. The two date checks switch the application culture to en-US while parsing and put
' the caller's culture back before returning.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop.Access
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.PowerPoint
Imports System.Globalization
Imports System.Resources

Module mdlFunctions
    Public Function FileExists(ByVal sPath As String) As Boolean
        FileExists = System.IO.File.Exists(sPath)
    End Function
    ''' <summary>
    ''' Returns the string "0" in place of a database null; any other value comes back unchanged.
    ''' </summary>
    Public Function CheckNull(ByVal objData As Object) As Object
        If IsDBNull(objData) Then
            objData = "0"
            Return objData
        Else
            Return objData
        End If
    End Function
    ''' <summary>
    ''' A database null becomes the text "1/1/1900"; any other value is returned as a trimmed
    ''' string, so callers always get text.
    ''' </summary>
    Public Function CheckNullDate(ByVal objData As Object) As Object
        If IsDBNull(objData) Then
            objData = "1/1/1900"
            Return objData
        Else
            Return Trim(CStr(objData))
        End If
    End Function
    ''' <summary>
    ''' The index is zero-based into arrSlide; an unset list or an index at or past Count gives
    ''' Nothing instead of an exception.
    ''' </summary>
    Public Function GetSlide(ByVal nIndex As Integer) As Slide
        If Not arrSlide Is Nothing Then
            If nIndex < arrSlide.Count Then
                Return arrSlide(nIndex)
            End If
        End If
        Return Nothing

    End Function

    Public Function GetSlideBySlideID(ByVal nID As Integer) As Slide
        Dim objSlide As Slide
        For Each objSlide In arrSlide
            If objSlide.SlideID = nID Then
                Return objSlide
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' The comparison is case-sensitive InStr on each text frame's trimmed text, and the first
    ''' containing shape on any slide ends the search.
    ''' </summary>
    Public Function FindSlideByText(ByVal sText As String) As Boolean
        Dim objSlide As Slide
        Dim objShape As PowerPoint.Shape
        For Each objSlide In arrSlide
            For Each objShape In objSlide.Shapes
                If objShape.HasTextFrame Then
                    If InStr(objShape.TextFrame.TextRange.Text.Trim, sText) > 0 Then
                        Return True
                    End If
                End If
            Next
        Next
        Return False

    End Function
    ''' <summary>
    ''' Trims first, so a paragraph holding only spaces or one character, such as a lone paragraph
    ''' mark, counts as empty: "  a " becomes "a", length 1, giving True.
    ''' </summary>
    Public Function CheckEmptyParagraphs(ByVal sText As String) As Boolean
        sText = Trim(sText)
        If Len(sText) < 2 Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function SpellWord(ByVal WDDoc As Word.Document) As Integer
        Dim intNoWords, icount As Integer
        intNoWords = WDDoc.Words.Count
        icount = WDDoc.SpellingErrors.Count
        Return icount
    End Function
    Public Function FindWordInText(ByVal sText As String, ByVal sWord As String) As Boolean
        If InStr(sText, sWord) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Pads a one-digit number with a leading zero, so 5 gives "05" and 12 stays "12".
    ''' </summary>
    Public Function GetTowDigit(ByVal nNumber As Integer) As String
        Dim sNumber As String
        sNumber = CStr(nNumber)
        If Len(sNumber) = 2 Then
            Return sNumber
        Else
            Return "0" & sNumber
        End If
    End Function
    Public Function GetParargraph(ByVal sText As String, ByVal arr As ArrayList) As Word.Paragraph
        Dim objParg As Word.Paragraph
        For Each objParg In arr
            ' With Option Strict Off the InStr position is used as a Boolean, so any match
            ' position other than zero picks this paragraph.
            If InStr(objParg.Range.Text.Trim, sText) Then
                Return objParg
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Each Execute on the Content range moves that range to the next match, so the loop walks
    ''' forward through every occurrence and ends when Execute finds nothing. It returns True if at
    ''' least one match occurred and leaves the number of matches in the shared intWordCount.
    ''' </summary>
    Public Function FindWordInDoc(ByVal doc As Microsoft.Office.Interop.Word.Document, ByVal sentword As String) As Boolean
        ' Arguments passed are the document object that needs searching and the word to be searched in the document
        Dim bolFoundWord As Boolean
        Dim objFind As Word.Find = doc.Content.Find
        intWordCount = 0
        With objFind
            .Text = sentword ' set the text property of the Find object
            .Forward = True
        End With
        Do While objFind.Execute() ' execute the Find method
            If objFind.Found Then ' As long as the word is found in the document
                bolFoundWord = True
                intWordCount += 1
            Else
                bolFoundWord = False
            End If
        Loop

        Return bolFoundWord ' return True or False based on whether the word is found or not
    End Function
    Public Function CellValue(ByVal wddoc As Word.Document, ByVal TblID As Integer, ByVal RowID As Integer, ByVal CellID As Integer, ByVal StrWord As String) As Boolean
        Dim strValue As String
        Dim arrData() As String

        ' A Word cell's range text ends with an end-of-cell marker made of a carriage return and
        ' Chr(7); removing vbCr and keeping the part before Chr(7) leaves only the cell's own text
        ' for the exact, case-sensitive comparison.
        strValue = Trim(wddoc.Tables(TblID).Rows(RowID).Cells(CellID).Range.Text)
        strValue = Replace(strValue, vbCr, "")
        arrData = Split(strValue, Chr(7))
        strValue = Trim(arrData(0))
        If strValue = StrWord Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Both sides are lowered, so the substring test ignores case; an element such as "sheet"
    ''' matches "Sheet1".
    ''' </summary>
    Public Function FindElement(ByVal arr As String(), ByVal strElement As String) As Boolean
        Dim strItem As String
        For Each strItem In arr
            If InStr(strItem.ToLower, strElement.ToLower) > 0 Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Works like FindWordInDoc but searches only paragraph ParaNo, which uses Word's one-based
    ''' numbering, and likewise leaves the hit count in intWordCount.
    ''' </summary>
    Public Function FindWordInParagraph(ByVal doc As Microsoft.Office.Interop.Word.Document, ByVal ParaNo As Integer, ByVal sentword As String) As Boolean
        ' Arguments passed are the document object that needs searching and the word to be searched in the document
        Dim bolFoundWord As Boolean
        Dim objFind As Word.Find = doc.Paragraphs(ParaNo).Range.Find
        intWordCount = 0
        With objFind
            .Text = sentword ' set the text property of the Find object
            .Forward = True
        End With
        Do While objFind.Execute() ' execute the Find method
            If objFind.Found Then ' As long as the word is found in the document
                bolFoundWord = True
                intWordCount += 1
            Else
                bolFoundWord = False
            End If
        Loop

        Return bolFoundWord ' return True or False based on whether the word is found or not
    End Function

    ''' <summary>
    ''' The adapter opens and closes the connection itself during Fill, and any failure, such as a
    ''' bad path or bad SQL, returns Nothing, so callers must check for Nothing before using the
    ''' table.
    ''' </summary>
    Public Function AccessExecuteSQL(ByVal sDBPath As String, ByVal sSQL As String) As System.Data.DataTable
        Dim MyConnection As OleDbConnection
        Dim MyCommand As OleDbDataAdapter
        Dim ds As DataSet
        Dim strAccessConnection As String
        Try


            strAccessConnection = "Data Source=" & sDBPath & ";Password=;Provider=Microsoft.Jet.OLEDB.4.0;"
            MyCommand = New OleDbDataAdapter(sSQL, strAccessConnection)
            ds = New DataSet
            MyCommand.Fill(ds, "tbl") 'Tbl name can change
            AccessExecuteSQL = ds.Tables("tbl")
        Catch
            AccessExecuteSQL = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Identical to AccessExecuteSQL except that the connection string names the ACE OLE DB
    ''' provider instead of Jet.
    ''' </summary>
    Public Function AccessExecuteSQLNewOffice(ByVal sDBPath As String, ByVal sSQL As String) As System.Data.DataTable
        Dim MyConnection As OleDbConnection
        Dim MyCommand As OleDbDataAdapter
        Dim ds As DataSet
        Dim strAccessConnection As String
        Try
            strAccessConnection = "Data Source=" & sDBPath & ";Password=;Provider=Microsoft.ACE.OLEDB.12.0;"
            MyCommand = New OleDbDataAdapter(sSQL, strAccessConnection)
            ds = New DataSet
            MyCommand.Fill(ds, "tbl") 'Tbl name can change
            AccessExecuteSQLNewOffice = ds.Tables("tbl")
        Catch : AccessExecuteSQLNewOffice = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Workbook indexes are one-based, so 0 means no open workbook has exactly that name. The call
    ''' also clears the shared bolGoToTheNextPart flag every time, whether or not a match was found.
    ''' </summary>
    Public Function GetWBID(ByVal strWBName As String) As Integer
        Dim intWB As Integer
        Dim intCount As Integer
        intCount = 0

        If objExcelApplication.Workbooks.Count > 0 Then
            For intWB = 1 To objExcelApplication.Workbooks.Count
                If objExcelApplication.Workbooks(intWB).Name = strWBName Then
                    intCount = intWB
                    Exit For
                End If
            Next
        End If
        bolGoToTheNextPart = False
        Return intCount
    End Function
    Public Function GetWorkBookSheets(ByVal objWorkBook As Workbook) As List(Of String)
        Dim arrSheets As New List(Of String)
        Dim objSheet As Worksheet
        ' Only the Worksheets collection is walked, so names come back in sheet order without
        ' chart sheets.
        For Each objSheet In objWorkBook.Worksheets
            arrSheets.Add(objSheet.Name)
        Next
        Return arrSheets
    End Function
    ''' <summary>
    ''' The culture is switched to en-US so CDate reads the text month first, and the caller's
    ''' culture is restored on every return path, including the exception path where a parse failure
    ''' lands. The result is True only when the parsed date is today, compared through the long date
    ''' string so the time of day is ignored.
    ''' </summary>
    Public Function ReadDateFromText(ByVal strFile As String, Optional ByVal bolIsAloneInFile As Boolean = True) As Boolean
        Dim CurrentCulture As CultureInfo = My.Application.Culture
        Try
            My.Application.ChangeCulture("en-us")
            My.Application.ChangeUICulture("en-us")
            Dim bol As Boolean = My.Computer.FileSystem.FileExists(strFile)
            If bol Then
                Dim strDate As String = My.Computer.FileSystem.ReadAllText(strFile)
                If bolIsAloneInFile Then
                    ' Every occurrence of this literal character is stripped before parsing.
                    strDate = strDate.Replace("�", "")
                    If strDate.Length > 0 Then
                        Dim myDate As Date = CDate(strDate)
                        If myDate.ToLongDateString = Now.ToLongDateString Then
                            My.Application.ChangeCulture(CurrentCulture.Name)
                            My.Application.ChangeUICulture(CurrentCulture.Name)

                            Return True
                        End If
                    End If
                Else
                    ' When the date is not alone in the file, only the text after the last
                    ' carriage return is parsed; if the file ends with a carriage return, that
                    ' piece is empty and the result is False.
                    Dim lines() As String = strDate.Split(vbCr)
                    Dim strLastLine As String = lines(lines.Length - 1).Replace("�", "")
                    If strLastLine.Trim.Length > 0 Then
                        Dim myDate As Date = CDate(strLastLine)
                        If myDate.ToLongDateString = Now.ToLongDateString Then
                            My.Application.ChangeCulture(CurrentCulture.Name)
                            My.Application.ChangeUICulture(CurrentCulture.Name)
                            Return True
                        End If
                    End If
                End If
            End If
            My.Application.ChangeCulture(CurrentCulture.Name)
            My.Application.ChangeUICulture(CurrentCulture.Name)

            Return False
        Catch ex As Exception
            My.Application.ChangeCulture(CurrentCulture.Name)
            My.Application.ChangeUICulture(CurrentCulture.Name)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Compares the last write date of txtFile with a date written as text inside fileName,
    ''' matching on day, month and year only. A missing file or unparsable text returns False, and
    ''' the culture is restored on each path.
    ''' </summary>
    Public Function CheckModifiedDate(ByVal fileName As String, ByVal txtFile As String) As Boolean
        Dim CurrentCulture As CultureInfo = My.Application.Culture
        Try
            My.Application.ChangeCulture("en-us")
            My.Application.ChangeUICulture("en-us")
            Dim date1, date2 As Date
            If My.Computer.FileSystem.FileExists(fileName) And My.Computer.FileSystem.FileExists(txtFile) Then
                Dim finfo As System.IO.FileInfo = New System.IO.FileInfo(txtFile)
                If IsDate(finfo.LastWriteTime()) Then
                    date1 = finfo.LastWriteTime
                End If

                ' The text is read with the system default encoding, and all occurrences of the
                ' first character whose Asc code is 63 are removed before CDate parses what
                ' remains.
                Dim strDate As String = My.Computer.FileSystem.ReadAllText(fileName, System.Text.Encoding.Default).Trim
                Dim ch As Char = Nothing
                Dim chStr() As Char = strDate.ToCharArray
                For Each chItem As Char In chStr
                    If Asc(chItem) = 63 Then
                        ch = chItem
                        Exit For
                    End If
                Next
                strDate = strDate.Replace(ch, "")
                date2 = CDate(strDate)
                CheckModifiedDate = ((date1.Day = date2.Day) And (date1.Month = date2.Month) And _
                                    (date1.Year = date2.Year))
                My.Application.ChangeCulture(CurrentCulture.Name)
                My.Application.ChangeUICulture(CurrentCulture.Name)
            Else
                My.Application.ChangeCulture(CurrentCulture.Name)
                My.Application.ChangeUICulture(CurrentCulture.Name)
                Return False
            End If
        Catch ex As Exception
            My.Application.ChangeCulture(CurrentCulture.Name)
            My.Application.ChangeUICulture(CurrentCulture.Name)
            Return False
        End Try
    End Function
End Module
