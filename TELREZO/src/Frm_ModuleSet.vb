''' <summary>
''' Shows the modules in BigConfig.Modules as a column of UC_Module controls and lets the user edit
''' them. ReadValue runs each time the form becomes visible: it clears the panel and builds one
''' control per configured module. WriteValue runs on Finalize unless SystemCloseFlag is set, and
''' rebuilds the array from the controls in panel order. Adding a module gives it the next id above
''' the largest one present, and deleting all only clears the panel. A failed load sets loadFailed,
''' so the later save leaves the stored array untouched.
''' </summary>
Public Class Frm_ModuleSet
    Implements BaseFrm

    Private loadFailed As Boolean

    Private Sub Frm_PortSet_Load(sender As Object, e As EventArgs) Handles Me.Load

        UiFlowLayoutPanel1.RectSides = ToolStripStatusLabelBorderSides.None

    End Sub

    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            Linguister()
            Me.ReadValue()
        End If
    End Sub

    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize
        If SystemCloseFlag = False Then Me.WriteValue()
    End Sub


    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click

        Dim MyUC As New UC_Module
        MyUC.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
        MyUC.EditModule.status.computationId = -1
        ' Ids come only from controls now in the panel: with ids 1, 4 and 7 shown the new one gets
        ' 8, and on an empty panel it gets 1.
        MyUC.EditModule.id = GetMaxId() + 1

        UiFlowLayoutPanel1.Add(MyUC)
    End Sub

    Private Function GetMaxId() As Integer
        ' Because the scan starts at 0, the result is never below 0, so a new id is always at
        ' least 1.
        Dim id As Integer = 0
        For Each item In UiFlowLayoutPanel1.FlowLayoutPanel.Controls()
            If TypeOf (item) Is UC_Module Then
                With DirectCast(item, UC_Module)
                    If .EditModule.id > id Then
                        id = .EditModule.id
                    End If
                End With
            End If
        Next
        Return id
    End Function

    Public Sub ReadValue() Implements BaseFrm.ReadValue
        ' This is reset before each load so that an earlier failure does not block every later
        ' save.
        loadFailed = False
        Try
            ClearControls(UiFlowLayoutPanel1.FlowLayoutPanel.Controls)

            ' With no modules the panel stays empty after clearing, and Timer1 is not started.
            If BigConfig.Modules Is Nothing Then Return
            If BigConfig.Modules.Length = 0 Then Return

            ' The controls are collected first, then added to the panel in one AddRange call.
            Dim tmp_list As New List(Of UC_Module)
            For i As Integer = 0 To BigConfig.Modules.Length - 1
                Dim m_UC_Channel As New UC_Module
                m_UC_Channel.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
                m_UC_Channel.UiSwitch1.Active = BigConfig.Modules(i).enable
                m_UC_Channel.UiTextBox1.Text = BigConfig.Modules(i).title
                ' WriteValue later reads id, icoId, status and the three sections back from
                ' EditModule, while enable and title come from the switch and the text box.
                m_UC_Channel.EditModule = BigConfig.Modules(i)
                m_UC_Channel.PictureBox1.Image = Common.GetIcoByIcoId(BigConfig.Modules(i).icoId)
                tmp_list.Add(m_UC_Channel)
            Next

            ' AutoScroll stays off while the controls are added, and Timer1_Tick turns it back on
            ' after moving the scroll to the top.
            UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = False
            UiFlowLayoutPanel1.FlowLayoutPanel.Controls.AddRange(tmp_list.ToArray)

            Timer1.Enabled = True
        Catch ex As Exception
            loadFailed = True
            MsgBox("LoadData Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer disables itself on its first tick, so the scroll reset runs once per load.
        Timer1.Enabled = False
        UiFlowLayoutPanel1.FlowLayoutPanel.VerticalScroll.Value = 0
        UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = True
    End Sub


    Public Sub WriteValue() Implements BaseFrm.WriteValue
        ' Skipping the save after a failed load keeps BigConfig.Modules from being replaced by
        ' whatever the panel partly holds.
        If loadFailed Then Exit Sub
        Dim n As Integer
        Try
            ' The array gets one slot per panel control, and n advances only for UC_Module
            ' controls, filling slots in panel order.
            ReDim BigConfig.Modules(UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count - 1)
            For Each item In UiFlowLayoutPanel1.FlowLayoutPanel.Controls()
                If TypeOf (item) Is UC_Module Then
                    With DirectCast(item, UC_Module)
                        BigConfig.Modules(n).enable = .UiSwitch1.Active
                        BigConfig.Modules(n).id = .EditModule.id
                        BigConfig.Modules(n).title = Trim(.UiTextBox1.Text)
                        BigConfig.Modules(n).icoId = .EditModule.icoId
                        BigConfig.Modules(n).status = .EditModule.status
                        BigConfig.Modules(n).section1 = .EditModule.section1
                        BigConfig.Modules(n).section2 = .EditModule.section2
                        BigConfig.Modules(n).section3 = .EditModule.section3
                        n += 1
                    End With
                End If
            Next

        Catch ex As Exception
            MsgBox("WriteValue Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim parameters As CreateParams = MyBase.CreateParams
            ' &H2000000 is WS_EX_COMPOSITED, which paints the form and its child controls
            ' double-buffered.
            parameters.ExStyle = parameters.ExStyle Or &H2000000
            Return parameters
        End Get
    End Property

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ' Only the panel is cleared here; BigConfig.Modules changes when WriteValue next runs.
            ClearControls(UiFlowLayoutPanel1.FlowLayoutPanel.Controls)
        End If
    End Sub

    ''' <summary>
    ''' Button captions follow the Language setting on every show, and any language other than the
    ''' two Chinese ones gets English.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            uiSymbolButton1.Text = "添加模块"
            UiSymbolButton2.Text = "删除全部"
        ElseIf Language = _Language.繁体中文 Then
            uiSymbolButton1.Text = "添加模塊"
            UiSymbolButton2.Text = "刪除全部"
        Else
            uiSymbolButton1.Text = "  Add"
            UiSymbolButton2.Text = "Delete All"
        End If
    End Sub


End Class
