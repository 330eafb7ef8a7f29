''' <summary>
''' Sets the shared caption strings of the Sunny.UI library, namely the OK and Cancel texts and the
''' weekday names, for simplified Chinese, traditional Chinese or English. Each call overwrites the
''' same static fields, so the last call decides the texts the library shows from then on. The two
''' Chinese sets differ only in the OK text.
''' </summary>
Public Class UILocalizeHelper
    Public Shared Sub SetCH()
        Sunny.UI.UILocalize.OK = "确定"
        Sunny.UI.UILocalize.Cancel = "取消"
        Sunny.UI.UILocalize.Monday = "一"
        Sunny.UI.UILocalize.Tuesday = "二"
        Sunny.UI.UILocalize.Wednesday = "三"
        Sunny.UI.UILocalize.Thursday = "四"
        Sunny.UI.UILocalize.Friday = "五"
        Sunny.UI.UILocalize.Saturday = "六"
        Sunny.UI.UILocalize.Sunday = "日"
    End Sub
    Public Shared Sub SetTW()
        Sunny.UI.UILocalize.OK = "確定"
        Sunny.UI.UILocalize.Cancel = "取消"
        Sunny.UI.UILocalize.Monday = "一"
        Sunny.UI.UILocalize.Tuesday = "二"
        Sunny.UI.UILocalize.Wednesday = "三"
        Sunny.UI.UILocalize.Thursday = "四"
        Sunny.UI.UILocalize.Friday = "五"
        Sunny.UI.UILocalize.Saturday = "六"
        Sunny.UI.UILocalize.Sunday = "日"
    End Sub
    Public Shared Sub SetEN()
        Sunny.UI.UILocalize.OK = "OK"
        Sunny.UI.UILocalize.Cancel = "Cancel"
        Sunny.UI.UILocalize.Monday = "Mon"
        Sunny.UI.UILocalize.Tuesday = "Tue"
        Sunny.UI.UILocalize.Wednesday = "Wed"
        Sunny.UI.UILocalize.Thursday = "Thur"
        Sunny.UI.UILocalize.Friday = "Fri"
        Sunny.UI.UILocalize.Saturday = "Sat"
        Sunny.UI.UILocalize.Sunday = "Sun"
    End Sub
End Class
