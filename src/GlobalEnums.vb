''' <summary>
''' The candidate's language. The numbers are stored in the data: part_lang_id and
''' que_language hold 1 for Arabic and 2 for English.
''' </summary>
Public Enum Language
    Arabic = 1
    English = 2
End Enum

''' <summary>
''' The language GetKey shows a key in; [Nothing] means the candidate's language.
''' </summary>
Public Enum TORVATECLanguage
    [Nothing] = 0
    Arabic = Language.Arabic
    English = Language.English
End Enum

''' <summary>
''' The candidate's level: Foundation reads the exams of exam_lvl_id 2, any other level those of 1.
''' </summary>
Public Enum Level
    Advanced = 1
    Foundation = 2
End Enum

''' <summary>
''' The program an exam runs in. 1 to 4 are the Office programs, as ExamForms compares them.
''' </summary>
Public Enum AGCAExams
    Excel = 1
    Word = 2
    Access = 3
    PowerPoint = 4
    Internet = 5
    Windows = 6
    IT = 7
End Enum

''' <summary>
''' The browser action stored with each visited address.
''' </summary>
Public Enum eURLAction
    NoAction = 0
    Back = 1
    Forward = 2
    Favorites = 3
End Enum

''' <summary>
''' How the compose window was opened. Callers pass [New], Reply or Forwared and Send
''' tests Forward, Replay and Normal, so each pair shares one value.
''' </summary>
Public Enum eMessageState
    [New] = 0
    Forward = 0
    Forwared = 1
    Normal = 1
    Reply = 2
    Replay = 2
End Enum
