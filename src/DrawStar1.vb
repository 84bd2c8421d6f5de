Public Module DrawStar1
    ''' <summary>The window title of the start screen and the drawing windows.</summary>
    Public Const SoftTitle As String = "DrawStar"
    ''' <summary>UI culture name for new windows, such as "zh-TW"; empty keeps the system culture.</summary>
    Public LanguageID As String = ""
    ''' <summary>ProgID of the CorelDRAW application to draw in; starts as that of the default setting, CorelDraw X4.</summary>
    Public CorelVer As String = "CorelDRAW.Application.14"
End Module
