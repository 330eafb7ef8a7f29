' Edits the list of data set entries held in BigConfig.DataSet, shown as a column of UC_DataSet
' controls. Each time the page becomes visible, Linguister sets the button labels for the current
' language and ReadValue rebuilds the panel from the stored array. When the Finalize event fires
' and SystemCloseFlag is not set, WriteValue copies each control's dataset back into a freshly
' sized array. The loadFailed flag links the two, so a failed load never overwrites the stored
' entries.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class Frm_DataSet
    Implements BaseFrm

    Private loadFailed As Boolean

    Private Sub Frm_PortSet_Load(sender As Object, e As EventArgs) Handles Me.Load
        UiFlowLayoutPanel1.RectSides = ToolStripStatusLabelBorderSides.None
    End Sub

    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            Linguister()

            ReadValue()
        End If
    End Sub

    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles Me.Finalize
        If Not SystemCloseFlag Then
            WriteValue()
        End If
    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click

        Dim uc As New UC_DataSet
        uc.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)

        ' A new entry takes an id one above the last control's id, not the highest id. With
        ' entries 0 and 3 the new one gets 4, and an empty panel starts at 0.
        If UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count = 0 Then
            uc.dataset.id = 0
        Else
            Dim s As UC_DataSet = UiFlowLayoutPanel1.FlowLayoutPanel.Controls(UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count - 1)

            uc.dataset.id = s.dataset.id + 1
        End If
        UiFlowLayoutPanel1.Add(uc)
    End Sub

    Public Sub ReadValue() Implements BaseFrm.ReadValue
        Try
            ' Any exception below, such as a stored type outside a combo box's item range, leaves
            ' the panel with no entries, and the stored entries are kept when the page is left.
            loadFailed = False
            ClearControls(UiFlowLayoutPanel1.FlowLayoutPanel.Controls)

            If BigConfig.DataSet Is Nothing Then Exit Sub
            If BigConfig.DataSet.Length = 0 Then Exit Sub

            Dim temp As New List(Of UC_DataSet)

            For i = 0 To BigConfig.DataSet.Length - 1

                Dim uc As New UC_DataSet
                uc.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
                uc.UiTextBox1.Text = BigConfig.DataSet(i).title
                uc.UiComboBox1.SelectedIndex = BigConfig.DataSet(i).type
                uc.UiComboBox2.SelectedIndex = BigConfig.DataSet(i).dataType
                ' The control keeps the stored record itself, and WriteValue later writes back
                ' whatever this field holds.
                uc.dataset = BigConfig.DataSet(i)
                temp.Add(uc)
            Next

            ' Scrolling is turned off while all the controls are added in one call. Timer1 then
            ' resets the scroll position to the top and turns scrolling back on.
            UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = False
            UiFlowLayoutPanel1.FlowLayoutPanel.Controls.AddRange(temp.ToArray)

            Timer1.Enabled = True
        Catch ex As Exception
            loadFailed = True
            MsgBox("LoadData Error", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False

        UiFlowLayoutPanel1.FlowLayoutPanel.VerticalScroll.Value = 0
        UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = True
    End Sub

    Public Sub WriteValue() Implements BaseFrm.WriteValue
        If loadFailed Then Exit Sub
        Try

            ' With no controls this gives an empty array, so leaving the page after Delete All
            ' stores no entries.
            ReDim BigConfig.DataSet(UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count - 1)
            Dim i As Integer
            For Each o In UiFlowLayoutPanel1.FlowLayoutPanel.Controls
                If TypeOf (o) Is UC_DataSet Then
                    Dim uc = CType(o, UC_DataSet)
                    BigConfig.DataSet(i) = uc.dataset
                    i += 1
                End If
            Next
        Catch ex As Exception
            MsgBox("WriteValue Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds WS_EX_COMPOSITED, so the window and its children are painted double-buffered,
            ' which reduces flicker while many controls are drawn.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        Dim res = MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示))

        If res = MsgBoxResult.Ok Then

            ' Only the panel is cleared here. The stored array changes when WriteValue runs.
            ClearControls(UiFlowLayoutPanel1.FlowLayoutPanel.Controls)
        End If
    End Sub

    Private Sub Linguister()
        ' Any language other than the two Chinese ones falls back to the English labels.
        If Language = _Language.简体中文 Then
            uiSymbolButton1.Text = "添加数据库"
            UiSymbolButton2.Text = "删除全部"

        ElseIf Language = _Language.繁体中文 Then
            uiSymbolButton1.Text = "添加數據庫"
            UiSymbolButton2.Text = "刪除全部"

        Else
            uiSymbolButton1.Text = "  Add"
            UiSymbolButton2.Text = "Delete All"

        End If

    End Sub
End Class
