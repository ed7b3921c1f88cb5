'------------------------------------------------------------------------------
' My.Resources: strongly typed access to the entries of My/Resources.resx
' (embedded as JalriRix.Resources.resources). Written by hand in the shape the
' resource designer generates; every image entry is the one blank placeholder
' Resources/blank.png, the text entries are documented in the .resx.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("JalriRix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Actual_Size_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actual_Size_1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Actual_Size_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actual_Size_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Add1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Add2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AddToFavorites() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AddToFavorites", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Admin_Tested_Form() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Admin_Tested_Form", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Administrator_Screen2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Administrator_Screen2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Answered_Icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Answered_Icon", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Back() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Back", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BugReportScreen_Tile_Line() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BugReportScreen_Tile_Line", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Close_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close_1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Close_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ContactAction() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ContactAction", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ContactDelete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ContactDelete", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ContactFindPeople() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ContactFindPeople", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ContactNew() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ContactNew", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ContactProperties() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ContactProperties", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ContactsPrint() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ContactsPrint", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageAlginCenter() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageAlginCenter", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageAlginLeft() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageAlginLeft", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageAlginToRghit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageAlginToRghit", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageAttach() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageAttach", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageBold() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageBold", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageBullets() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageBullets", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageCc() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageCc", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageCheck() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageCheck", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageCopy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageCopy", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageCut() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageCut", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageDecrease() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageDecrease", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageEncrypt() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageEncrypt", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageFontColor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageFontColor", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageHyperlink() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageHyperlink", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageIncrease() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageIncrease", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageInsertPicture() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageInsertPicture", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageItalic() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageItalic", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageJustify() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageJustify", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageLTR() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageLTR", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageLine() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageLine", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageNumbers() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageNumbers", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageOffline() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageOffline", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessagePaste() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessagePaste", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessagePriority() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessagePriority", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageRTL() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageRTL", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageSign() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageSign", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageSpelling() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageSpelling", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageStyle() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageStyle", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageTo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageTo", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageUnderline() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageUnderline", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreateMessageUndo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CreateMessageUndo", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Discuss() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Discuss", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Email() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Email", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Exclamation_sm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Exclamation_sm", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Favorites() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Favorites", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Finish_Exam_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Finish_Exam_1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Finish_Exam_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Finish_Exam_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Flag_Icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Flag_Icon", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Footer_BG_Line() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Footer_BG_Line", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Forward_Internet() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Forward_Internet", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Go() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Go", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Header_BG_Line() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Header_BG_Line", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Header_L() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Header_L", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property History() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("History", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Horizantal() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Horizantal", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HorizontalLine() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HorizontalLine", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ITFinish_Exam_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ITFinish_Exam_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L_Q() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L_Q", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Login_Page_Arabic() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Login_Page_Arabic", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Login_Page_English() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Login_Page_English", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Login_Shadow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Login_Shadow", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MainPage() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MainPage", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Media() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Media", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MediaPanel() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MediaPanel", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Next_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Next_1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Next_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Next_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Next_Part_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Next_Part_1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Next_Part_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Next_Part_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoteScreen_L() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NoteScreen_L", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoteScreen_R() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NoteScreen_R", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoteScreen_Tile_Line() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NoteScreen_Tile_Line", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenMessageAddressBook() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenMessageAddressBook", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenMessageDelete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenMessageDelete", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenMessageForward() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenMessageForward", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenMessageNext() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenMessageNext", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenMessagePrevious() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenMessagePrevious", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenMessagePrint() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenMessagePrint", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenMessageReply() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenMessageReply", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenMessageReplyAll() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenMessageReplyAll", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OrganizeFavorites() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OrganizeFavorites", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Previous_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Previous_1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Previous_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Previous_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Print() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Print", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuestionsBGLine() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuestionsBGLine", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuestionsCandidatesInfos() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuestionsCandidatesInfos", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuestionsLogos() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuestionsLogos", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuestionsLowerPanel1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuestionsLowerPanel1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuestionsLowerPanel2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuestionsLowerPanel2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Questions_BG_Line() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Questions_BG_Line", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Questions_Table() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Questions_Table", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Questions_Table_Ar() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Questions_Table_Ar", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Q() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Q", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Refresh() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Refresh", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Remove1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Remove1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Remove2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Remove2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Research() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Research", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Result_Screen_Eng() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Result_Screen_Eng", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Search() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Search", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SearchNext() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SearchNext", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SearchPanel() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SearchPanel", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Set_Flag_Icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Set_Flag_Icon", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Shadow_BG() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Shadow_BG", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Switch_Language_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Switch_Language_1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Switch_Language_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Switch_Language_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TBG() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TBG", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Un_Answered_Icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Un_Answered_Icon", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vertical() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Vertical", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Zoom_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Zoom_1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Zoom_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Zoom_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _07() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_07", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _08() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_08", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _09() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_09", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_10", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_11", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_12", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _stop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_stop", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loading() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loading", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property send() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("send", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property webPage() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("webPage", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property strFooter() As String
            Get
                Return ResourceManager.GetString("strFooter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strHeader() As String
            Get
                Return ResourceManager.GetString("strHeader", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strHeaderEn() As String
            Get
                Return ResourceManager.GetString("strHeaderEn", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strNewLine() As String
            Get
                Return ResourceManager.GetString("strNewLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property style() As String
            Get
                Return ResourceManager.GetString("style", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
