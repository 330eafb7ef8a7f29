''' <summary>
''' Settings dialog for the remote IP address, port and interface language. Loading labels the form,
''' fills the language list and shows the values held in Mod_Define. OK copies the edits back,
''' reapplies the language to FrmMain only if it changed, saves everything to My.Settings and sets
''' LoadPLCFlag, while Cancel just closes.
''' </summary>
Public Class Frm_SoftSet
    Friend device As Mod_Structs._Device
    Public uidg As Sunny.UI.UIDataGridView
    Public editFlag As Boolean = False
    Public editRow As DataGridViewRow

    Friend options As String()
    Dim EditVarb As Mod_Structs._Computation
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        ' The list order must match _Language, because SelectedIndex and the enum value are
        ' converted into each other directly.
        Mod_Language.UICboAddItems(UiComboBox1, Mod_ParaSet.LangStr_C, Mod_ParaSet.LangStr_TW, Mod_ParaSet.LangStr_E)
        UiipTextBox1.Text = Mod_Define.RemoteIP
        UiTextBox1.Text = Mod_Define.RemotePort
        UiComboBox1.SelectedIndex = Mod_Language.Language
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        Mod_Define.RemoteIP = UiipTextBox1.Text
        Mod_Define.RemotePort = UiTextBox1.Text
        ' Comparing first means FrmMain's page and labels are redone only when a different
        ' language was picked.
        If Mod_Language.Language <> CType(UiComboBox1.SelectedIndex, Mod_Language._Language) Then
            Mod_Language.Language = CType(UiComboBox1.SelectedIndex, Mod_Language._Language)
            FrmMain.CurrentPageWriteValue()
            FrmMain.Linguister()
        End If
        ' Runs after the language update, so the saved settings hold the newly chosen values.
        My.Settings.RemoteIP = Mod_Define.RemoteIP
        My.Settings.RemotePort = Mod_Define.RemotePort
        My.Settings.Language = CType(Mod_Language.Language, Int32)
        My.Settings.Save()
        ' Set on every OK, even when nothing was changed.
        Mod_Define.LoadPLCFlag = True
        Me.Close()
    End Sub
    Private Sub Linguister()
        ' Any language other than the two Chinese values falls through to English.
        If Mod_Language.Language = Mod_Language._Language.简体中文 Then
            Me.Text = "设置"
            UiLabel4.Text = "端口号"
            Label1.Text = "语言"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Mod_Language.Language = Mod_Language._Language.繁体中文 Then
            Me.Text = "設置"
            UiLabel4.Text = "端口號"
            Label1.Text = "語言"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Set"
            UiLabel4.Text = "Port Number"
            Label1.Text = "Language"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub

End Class
