' Shared helpers that lock down the exam desktop through user32 calls and Office late binding.
' SetLocationsOnScreen is the main path. It strips the close entry from the given form, disables
' one command bar control in the Office application, and docks the form along the bottom of the
' screen. It then waits for the Office window to appear by title, removes its close entries and
' sizes it above the form. Which application is handled comes from the shared
' objGlobalCurrentExam, so GlobalSetCurrentExam must run first. Other helpers restyle marked
' Krypton buttons, re-enable the command bar control and replace a Print Screen capture on the
' clipboard.
Imports System.Runtime.InteropServices

Public Class ExamForms

    Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Integer

    Private Declare Function GetSystemMenu Lib "user32" ( _
             ByVal hwnd As Integer, _
             ByVal revert As Integer _
           ) As Integer

    Private Declare Function GetMenuItemCount Lib "user32" ( _
             ByVal menu As Integer _
           ) As Integer

    Private Declare Function RemoveMenu Lib "user32" ( _
             ByVal menu As Integer, _
             ByVal position As Integer, _
             ByVal flags As Integer _
           ) As Integer

    Private Declare Function DrawMenuBar Lib "user32" ( _
             ByVal hwnd As Integer _
           ) As Integer

    ''' <summary>
    ''' With MF_BYPOSITION, RemoveMenu reads its position argument as a zero-based index rather than
    ''' a command ID.
    ''' </summary>
    Private Const MF_BYPOSITION As Integer = &H400
    Private Const MF_DISABLED As Integer = &H2

    Private Declare Function FormatMessageA Lib "kernel32" ( _
             ByVal flags As Integer, _
             ByRef source As Object, _
             ByVal messageID As Integer, _
             ByVal languageID As Integer, _
             ByVal buffer As String, _
             ByVal size As Integer, _
             ByRef arguments As Integer _
           ) As Integer

    Declare Function GetForegroundWindow Lib "user32" () As Integer
    Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hWnd As Integer, ByVal lpString As String, ByVal nMaxCount As Integer) As Integer
    Declare Function GetWindow Lib "user32" (ByVal hWnd As Integer, ByVal uCmd As Integer) As Integer
    Declare Function SetWindowPos Lib "user32.dll" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, _
    ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer

    ''' <summary>
    ''' Removes the last entry of the form's current system menu, which on a standard window menu is
    ''' Close, so the title-bar close button becomes unavailable. DrawMenuBar runs only when the
    ''' removal succeeded, so the title bar repaints.
    ''' </summary>
    Public Shared Sub DisableCloseButton(ByVal form As Form)
        Dim iHandle As Integer = GetSystemMenu(form.Handle.ToInt32, 0)
        Dim itemCount As Integer = GetMenuItemCount(iHandle)
        If RemoveMenu(iHandle, itemCount - 1, (MF_DISABLED Or MF_BYPOSITION)) <> 0 Then
            DrawMenuBar(form.Handle.ToInt32)
        End If

    End Sub

    ''' <summary>
    ''' Applies the same last-entry removal to every window, at or below the foreground one, whose
    ''' title contains strName; with no match the loop does nothing.
    ''' </summary>
    Public Shared Sub DisableMsCloseButton(Optional ByVal strName As String = "Microsoft")

        Dim arrMsWindowsHwnd As ArrayList
        arrMsWindowsHwnd = ObtainWindowHandle(strName)
        For Each winHandle As Integer In arrMsWindowsHwnd

            Dim iHandle As Integer = GetSystemMenu(winHandle, 0)
            Dim itemCount As Integer = GetMenuItemCount(iHandle)
            If RemoveMenu(iHandle, itemCount - 1, (MF_DISABLED Or MF_BYPOSITION)) <> 0 Then
                DrawMenuBar(winHandle)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Asks the system (flag 4096, FORMAT_MESSAGE_FROM_SYSTEM) for the text of an error code in a
    ''' 999-character buffer, strips line breaks and keeps the text before the terminating null.
    ''' </summary>
    Private Shared Function FormatMessage(ByVal [error] As Integer) As String
        Dim buffer As String = Space(999)
        FormatMessageA(4096, 0, [error], 0, buffer, 999, 0)
        buffer = Replace(Replace(buffer, vbCr, ""), vbLf, "")
        Return buffer.Substring(0, buffer.IndexOf(vbNullChar))
    End Function

    ''' <summary>
    ''' Walks windows in Z order starting from the foreground window, stepping with GetWindow
    ''' command 2 (GW_HWNDNEXT) until it returns 0, so windows above the foreground one are never
    ''' visited. Each title is read into a 255-character buffer of spaces. Handles whose title
    ''' contains lpstrCaption are collected, and an empty list means no match.
    ''' </summary>
    Private Shared Function ObtainWindowHandle(ByVal lpstrCaption As String) As ArrayList
        Dim arrListWindowsHandels As New ArrayList
        Dim lInPosX As Double = 0
        Dim lInPosY As Double = 0
        Dim LineCount, ReturnLen, CurWindowHandle As Integer
        Dim RetStr As String

        LineCount = 255
        CurWindowHandle = GetForegroundWindow
        Do Until CurWindowHandle = 0
            RetStr = Space(LineCount)
            ReturnLen = GetWindowText(CurWindowHandle, RetStr, LineCount)
            ' An empty title leaves a null character at the start of the buffer, so checking both
            ' the trimmed length and the first character code skips untitled windows.
            If Not Len(Trim(RetStr)) = 0 And Not Asc(Trim(RetStr)) = 0 Then
                ' Only the first ReturnLen characters are searched, so leftover padding never
                ' matches; InStr returns a position, and any nonzero position counts as found.
                If InStr(Left$(RetStr, ReturnLen), lpstrCaption) Then
                    arrListWindowsHandels.Add(CurWindowHandle)
                End If
            End If
            CurWindowHandle = GetWindow(CurWindowHandle, 2)

        Loop

        Return arrListWindowsHandels
    End Function

    Public Shared Sub SetLocationsOnScreen(ByVal objForm As Form, Optional ByVal objMicrosoftWindow As Object = Nothing)

        DisableCloseButton(objForm)

        Dim intTaskBarHeight As Integer
        Dim intScreenHeight, intScreenWidth As Integer

        If Not objMicrosoftWindow Is Nothing Then
            DeactivateCmdBar(objMicrosoftWindow)
        End If

        intScreenWidth = My.Computer.Screen.Bounds.Width
        intScreenHeight = My.Computer.Screen.Bounds.Height
        ' intTaskBarHeight holds the form's own height. The form is stretched to the screen width
        ' and placed so its bottom sits 30 pixels above the screen's bottom edge; for a 1024x768
        ' screen and a 100-pixel form, the top lands at 768 - 130 = 638.
        intTaskBarHeight = objForm.Height
        objForm.Width = intScreenWidth
        objForm.Location = New Point(0, intScreenHeight - (objForm.Height + 30))
        Dim strMyOfficeHwnd As String = ""
        Dim strMyOfficeCaption As String = ""
        If Not objMicrosoftWindow Is Nothing Then
            ' The numeric exam kind picks the application. Case 3 sizes the Access window at once
            ' through SetWindowPos, using full width and the height above the form (638 in the
            ' example). Cases 1, 4 and 2 only restore the window state so the window can be moved
            ' later. Any other value returns here and leaves the application window untouched.
            Select Case CInt(objGlobalCurrentExam)
                Case 3
                    SetWindowPos(objMicrosoftWindow.hWndAccessApp, 0, 0, 0, intScreenWidth, intScreenHeight - (intTaskBarHeight + 30), 0)
                    strMyOfficeCaption = "Microsoft Access"
                    strMyOfficeHwnd = "قواعد بيانات"
                Case 1
                    objMicrosoftWindow.WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlNormal
                    strMyOfficeCaption = "Microsoft Excel"
                    strMyOfficeHwnd = "أوراق العمل"
                Case 4
                    objMicrosoftWindow.WindowState = Microsoft.Office.Interop.PowerPoint.PpWindowState.ppWindowNormal
                    strMyOfficeCaption = "Microsoft PowerPoint"
                    strMyOfficeHwnd = "عروض تقديمية"
                Case 2
                    objMicrosoftWindow.WindowState = Microsoft.Office.Interop.Word.WdWindowState.wdWindowStateNormal
                    strMyOfficeCaption = "Microsoft Word"
                    strMyOfficeHwnd = "معالج النصوص"
                Case Else
                    Return
            End Select
            If strMyOfficeCaption <> "" Or strMyOfficeHwnd = "" Then
                Dim arrMsWindowsCaption, arrMsWindowsHwnd As ArrayList
                arrMsWindowsCaption = ObtainWindowHandle(strMyOfficeCaption)
                arrMsWindowsHwnd = ObtainWindowHandle(strMyOfficeHwnd)
                ' Polls without pausing until a window titled with either the product caption or
                ' the Arabic caption exists, so the call does not return until the application
                ' window has appeared.
                Do While arrMsWindowsCaption.Count + arrMsWindowsHwnd.Count = 0
                    arrMsWindowsCaption = ObtainWindowHandle(strMyOfficeCaption)
                    arrMsWindowsHwnd = ObtainWindowHandle(strMyOfficeHwnd)
                Loop
                ' Both captions are scanned again, and every matching window loses its close
                ' entry.
                DisableMsCloseButton(strMyOfficeHwnd)
                DisableMsCloseButton(strMyOfficeCaption)
            End If
            ' Access was already sized through SetWindowPos. The others are placed at the top-left
            ' and given three quarters of the free area, e.g. 638 x 0.75 = 478.5 high and 1024 x
            ' 0.75 = 768 wide.
            If objGlobalCurrentExam <> AGCAExams.Access Then
                objMicrosoftWindow.Left = 0
                objMicrosoftWindow.Top = 0
                objMicrosoftWindow.Height = (intScreenHeight - (intTaskBarHeight + 30)) * 0.75
                objMicrosoftWindow.Width = intScreenWidth * 0.75
            End If
        End If

    End Sub

    ''' <summary>
    ''' Styles only buttons marked with AccessibleDescription "Custom", applying the shared palette
    ''' from frmLogin. A control with children is only descended into through CustomMyButtons2,
    ''' which recurses to any depth, and is never styled itself.
    ''' </summary>
    Public Shared Sub CustomMyButtons(ByVal frmForm As Form)

        For Each iControl As Control In frmForm.Controls
            If iControl.HasChildren Then
                CustomMyButtons2(iControl)
            Else
                If TypeOf (iControl) Is ComponentFactory.Krypton.Toolkit.KryptonButton Then
                    If CType(CType(iControl, ComponentFactory.Krypton.Toolkit.KryptonButton), Control).AccessibleDescription = "Custom" Then
                        CType(iControl, ComponentFactory.Krypton.Toolkit.KryptonButton).ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.InputControl
                        CType(iControl, ComponentFactory.Krypton.Toolkit.KryptonButton).Palette = frmLogin.PaletteCustomButton
                    End If
                End If
            End If
        Next

    End Sub

    Private Shared Sub CustomMyButtons2(ByVal iControl As Control)

        For Each iControl2 As Control In iControl.Controls
            If iControl2.HasChildren Then
                CustomMyButtons2(iControl2)
            Else
                If TypeOf (iControl2) Is ComponentFactory.Krypton.Toolkit.KryptonButton Then
                    If CType(CType(iControl2, ComponentFactory.Krypton.Toolkit.KryptonButton), Control).AccessibleDescription = "Custom" Then
                        CType(iControl2, ComponentFactory.Krypton.Toolkit.KryptonButton).ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.InputControl
                        CType(iControl2, ComponentFactory.Krypton.Toolkit.KryptonButton).Palette = frmLogin.PaletteCustomButton
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' On Error Resume Next makes any failed late-bound call, such as a missing bar or control,
    ''' continue with the next statement, so the method does not raise. The bar index is 2 by
    ''' default, 1 for Excel and 41 for Word. The first control of that bar is searched for a
    ''' sub-control with Id 752, and only the first match is disabled.
    ''' </summary>
    Private Shared Sub DeactivateCmdBar(ByVal objApp As Object, Optional ByVal AppType As String = "")
        On Error Resume Next

        Dim cbCommandBar As Microsoft.Office.Core.CommandBarControl
        Dim lngEXP As Integer = 2
        If objGlobalCurrentExam = AGCAExams.Excel Then
            lngEXP = 1
        End If
        If objGlobalCurrentExam = AGCAExams.Word Then
            lngEXP = 41
        End If
        Dim strControlCaption As String = ""
        For Each cbCommandBar In objApp.CommandBars(lngEXP).controls(1).controls
            If cbCommandBar.Id = 752 Then
                cbCommandBar.Enabled = False
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Works like DeactivateCmdBar but re-enables the Id 752 control, then blocks the calling
    ''' thread for two seconds before returning; if no such control is found it returns at once.
    ''' </summary>
    Public Shared Sub ActivateCmdBar(ByVal objApp As Object, Optional ByVal AppType As String = "")
        On Error Resume Next
        Dim cbCommandBar As Microsoft.Office.Core.CommandBarControl
        Dim lngEXP As Integer = 2
        If objGlobalCurrentExam = AGCAExams.Excel Then
            lngEXP = 1
        End If
        If objGlobalCurrentExam = AGCAExams.Word Then
            lngEXP = 41
        End If
        Dim strControlCaption As String
        For Each cbCommandBar In objApp.CommandBars(lngEXP).Controls(1).controls
            strControlCaption = cbCommandBar.Caption
            If cbCommandBar.Id = 752 Then
                cbCommandBar.Enabled = True
                System.Threading.Thread.Sleep(2000)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Scans virtual-key codes 32 to 255 and stops at the first one that GetAsyncKeyState reports
    ''' as down or pressed since the last query. Only when that first key is Print Screen is the
    ''' clipboard overwritten with images\logo.jpg from the application folder, replacing any
    ''' captured screen. If a lower-coded key is reported, the scan ends there and the clipboard is
    ''' left as it is. The True flag keeps the data on the clipboard after the program exits, and
    ''' errors such as a missing image are ignored.
    ''' </summary>
    Public Shared Sub DisablePrintScreenAndInternetExplorer()

        On Error Resume Next
        Dim intKey As Int32 = 32
        While intKey <= 255
            If GetAsyncKeyState(intKey) <> 0 Then
                If intKey = Keys.PrintScreen Then
                    Dim tmpImgInsert As Bitmap = System.Drawing.Image.FromFile(AppDomain.CurrentDomain.BaseDirectory & "images\logo.jpg", True)
                    Clipboard.SetDataObject(tmpImgInsert, True)
                    tmpImgInsert.Dispose()
                End If
                Exit While
            End If
            intKey = intKey + 1
        End While

    End Sub

End Class
