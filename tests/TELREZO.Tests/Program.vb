Public Module Program
    ''' <summary>The main window, as the application framework starts it: My.Forms' default instance, shown.</summary>
    Public Function StartMain() As FrmMain
        Return [Get](Function()
                         Dim f = TELREZO.My.MyProject.Forms.FrmMain
                         If f.Visible Then Return f
                         ' Settings left by an earlier run must not change how the program starts, and no
                         ' test may reach the controller address the program names: port 1 here answers nothing.
                         TELREZO.My.Settings.Language = 0
                         TELREZO.My.Settings.RemoteIP = "127.0.0.1"
                         TELREZO.My.Settings.RemotePort = 1
                         SystemCloseFlag = False
                         f.Show()
                         Return f
                     End Function)
    End Function

End Module
