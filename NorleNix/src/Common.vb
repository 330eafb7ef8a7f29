''' <summary>
''' The language the dialogs show. The host sets Language; the numbering is the host's stored
''' setting: 0 simplified Chinese, 1 English, 2 traditional Chinese.
''' </summary>
Public Module Common
    Public Enum _Language
        简体中文 = 0
        英文 = 1
        繁体中文 = 2
    End Enum

    Public Language As _Language = _Language.简体中文
End Module
