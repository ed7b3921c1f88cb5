''' <summary>
''' Program-wide shared state kept as public module fields: Office application, document, workbook
''' and worksheet handles, the slide and paragraph lists, counters, flags, and message, folder,
''' contact and internet-option settings. Fields without initializers start empty, so code that
''' reads a handle such as objExcelApplication or the arrSlide list must run after something assigns
''' it. mdlFunctions reads arrSlide and objExcelApplication, writes intWordCount during its Find
''' searches and clears bolGoToTheNextPart in GetWBID. strProvider ends with "Data Source=", so a
''' database path is appended to form a connection string, and objOptions and objResizeWindow are
''' created by their field initializers.
''' </summary>
Module mdlVariables


    Public strDBPath As String
    Public strDBPath2 As String
    'Power point
    Public objPowerApplication As Microsoft.Office.Interop.PowerPoint.Application
    Public objPresentation As Microsoft.Office.Interop.PowerPoint.Presentation
    Public objSlide As Microsoft.Office.Interop.PowerPoint.Slide
    Public arrSlide As ArrayList

    Public objWordApplication As Microsoft.Office.Interop.Word.Application
    Public objWordDocument As Microsoft.Office.Interop.Word.Document
    Public objWordParagraph As Microsoft.Office.Interop.Word.Paragraph
    Public objWordLine As Microsoft.Office.Interop.Word.Line
    Public arrParagraphs As ArrayList

    Public intWordCount As Integer

    Public objAccessApplication As Microsoft.Office.Interop.Access.Application

    Public objExcelApplication As Microsoft.Office.Interop.Excel.Application
    Public objWorkbookOne As Microsoft.Office.Interop.Excel.Workbook
    Public objWorkbookTow As Microsoft.Office.Interop.Excel.Workbook
    Public objWorkbookThree As Microsoft.Office.Interop.Excel.Workbook

    Public objWorkbookOneSheetOne As Microsoft.Office.Interop.Excel.Worksheet
    Public objWorkbookOneSheetTow As Microsoft.Office.Interop.Excel.Worksheet
    Public objWorkbookOneSheetThree As Microsoft.Office.Interop.Excel.Worksheet

    Public objWorkbookTowSheetOne As Microsoft.Office.Interop.Excel.Worksheet
    Public objWorkbookTowSheetTow As Microsoft.Office.Interop.Excel.Worksheet
    Public objWorkbookTowSheetThree As Microsoft.Office.Interop.Excel.Worksheet

    Public objWorkbookThreeSheetOne As Microsoft.Office.Interop.Excel.Worksheet
    Public objWorkbookThreeSheetTow As Microsoft.Office.Interop.Excel.Worksheet
    Public objWorkbookThreeSheetThree As Microsoft.Office.Interop.Excel.Worksheet


    Public objMainRange As Microsoft.Office.Interop.Excel.Range
    Public bolGoToTheNextPart As Boolean
    Public strOpenURL As String
    Public intPageID As Object
    Public intParentFolder As Integer
    Public intMessageID As Integer
    Public strMessageTo As String
    Public strMessageBCC As String
    Public strMessageCC As String
    Public Const chrSemicolon As Char = ";"c
    Public strFolderName As String
    Public intFolderID As Integer
    Public intGroupID As Integer
    Public intContactID As Integer
    Public MessageState As eMessageState
    Public fOutlookMain As frmOutlookExpress
    #Region "Find Contact Directory"
    Public strProvider As String = "Password=;Provider=Microsoft.ACE.OLEDB.12.0;Data Source="

    #End Region
    #Region "Internet Properties"
    Public strInternetFilePath As String = ""
    Public strFavoriteName As String = ""
    Public strFavoriteURL As String = ""

    Public objOptions As New clsInternetOptions

    Public intMessageFolder As Integer = 0
    Public strMessageToID As String
    Public intNodeID As Integer
    Public intMsgId As Integer
    Public strGroupeName As String

    Public strEditCase As String = ""
    Public bolIsHide As Boolean = False
    Public objResizeWindow As New frmResizeWindow
    Public ptWindowSize As Size
    #End Region
End Module
