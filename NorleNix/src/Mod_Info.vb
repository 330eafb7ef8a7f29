''' <summary>The dialogs' messages, in the current Language.</summary>
Public Module Mod_Info
    ''' <summary>
    ''' Each member's position, 0 to 3, indexes the three message arrays below, so a new message
    ''' needs an entry at that position in every array.
    ''' </summary>
    Public Enum info_Text
        提示
        请选择打印机
        请输入曲线名称
        该点的坐标不能小于前一个坐标点
    End Enum

    Private ReadOnly Info_C As String() = {"提示", "请选择打印机", "请输入曲线名称", "该点的坐标不能小于前一个坐标点"}
    Private ReadOnly Info_TW As String() = {"提示", "請選擇打印機", "請輸入曲綫名稱", "該點的坐標不能小於前一個坐標點"}
    Private ReadOnly Info_E As String() = {"Tip", "Please select a printer", "Please enter the curve name", "A point must not be less than the point before it"}

    Public Function Info(text As info_Text) As String
        Select Case Language
            Case _Language.简体中文
                Return Info_C(text)
            Case _Language.繁体中文
                Return Info_TW(text)
            ' English and any Language value outside the three named ones both get the English
            ' texts.
            Case Else
                Return Info_E(text)
        End Select
    End Function
End Module
