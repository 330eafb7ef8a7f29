' Edits two value-range entries of a module's settings, each made of a data source, a maximum and
' a minimum. On load, every section1 entry of ucd.EditModule is listed as "id-title" in four combo
' boxes, and the first two section2 entries are restored into the spinners and combo selections. A
' local dictionary maps a section1 id to its combo position, and the dicID field maps a position
' back to an id; both come from one loop, so they stay consistent. OK rebuilds section2 from
' panels 1 and 2 and closes, while Cancel closes without changing the module.
Imports Sunny.UI
Imports Sunny.UI.Win32

Public Class Frm_Highlight

    ''' <summary>
    ''' Owning module control. Load reads ucd.EditModule and OK writes it, so it must be assigned
    ''' before the form is shown.
    ''' </summary>
    Friend ucd As UC_Module

    Private Sub Frm_LoopRequest_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only panels 1 and 2 take part in load and save. Panels 3 and 4 are hidden, and their
        ' combo boxes are filled but never read.
        UiTitlePanel3.Visible = False
        UiTitlePanel4.Visible = False

        UiSwitch1.Style = UIStyle.Blue
        UiSwitch2.Style = UIStyle.Blue
        UiSwitch3.Style = UIStyle.Blue
        UiSwitch4.Style = UIStyle.Blue

        Linguister()
        ' For a section1 entry with id 7 and title "Temp" at position 2, ls gets "7-Temp",
        ' dicRelationship(7) becomes 2 and dicID(2) becomes 7.
        Dim ls As List(Of String) = New List(Of String)
        Dim dicRelationship As Dictionary(Of Integer, Integer) = New Dictionary(Of Integer, Integer)
        Dim i As Integer
        If ucd.EditModule.section1 IsNot Nothing Then
            For Each q As _ModSection1 In ucd.EditModule.section1
                ls.Add(q.id & "-" & q.title)
                ' A duplicate id in section1 makes Dictionary.Add throw, which aborts the load.
                dicRelationship.Add(q.id, i)
                dicID.Add(i, q.id)
                i += 1
            Next

            ' All four combo boxes get the same list in the same order, so one position means the
            ' same id in each, and dicID serves every box.
            Me.UiComboBox1.Items.AddRange(ls.ToArray)
            Me.UiComboBox4.Items.AddRange(ls.ToArray)
            Me.UiComboBox6.Items.AddRange(ls.ToArray)
            Me.UiComboBox8.Items.AddRange(ls.ToArray)

        End If
        Dim index As Integer
        'Section2
        If ucd.EditModule.section2 IsNot Nothing Then
            If ucd.EditModule.section2.Length > 0 Then
                UiIntegerUpDown1.Value = ucd.EditModule.section2(0).maxValue
                UiIntegerUpDown2.Value = ucd.EditModule.section2(0).minValue
                ' A stored id that is not in section1 leaves the combo box unselected. Its empty
                ' text then blocks OK until the user picks a source.
                If dicRelationship.ContainsKey(ucd.EditModule.section2(0).dataBlockId) Then
                    index = dicRelationship(ucd.EditModule.section2(0).dataBlockId)
                    UiComboBox1.SelectedIndex = index
                End If


                If ucd.EditModule.section2.Length > 1 Then
                    UiIntegerUpDown4.Value = ucd.EditModule.section2(1).maxValue
                    UiIntegerUpDown3.Value = ucd.EditModule.section2(1).minValue
                    If dicRelationship.ContainsKey(ucd.EditModule.section2(1).dataBlockId) Then
                        index = dicRelationship(ucd.EditModule.section2(1).dataBlockId)
                        UiComboBox4.SelectedIndex = index
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Both data sources are required. Or evaluates both sides, which has no side effect here.
        If UiComboBox1.Text = "" Or UiComboBox4.Text = "" Then
            MsgBox(GetLangString(enum_LangStr.数据来源不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Exit Sub
        End If
        ' Replaces the whole array with four elements (indices 0 to 3). Only 0 and 1 are filled,
        ' so entries 2 and 3 keep their default values and any earlier contents are discarded.
        ucd.EditModule.section2 = New _ModSection2(3) {}
        ' Turns the combo position back into the section1 id through dicID.
        ucd.EditModule.section2(0).dataBlockId = dicID(UiComboBox1.SelectedIndex)

        ucd.EditModule.section2(0).maxValue = UiIntegerUpDown1.Value
        ucd.EditModule.section2(0).minValue = UiIntegerUpDown2.Value

        ' For the second entry, UiIntegerUpDown4 holds the maximum and UiIntegerUpDown3 the
        ' minimum, the same pairing Load uses.
        ucd.EditModule.section2(1).dataBlockId = dicID(UiComboBox4.SelectedIndex)
        ucd.EditModule.section2(1).maxValue = UiIntegerUpDown4.Value
        ucd.EditModule.section2(1).minValue = UiIntegerUpDown3.Value

        Me.Close()
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Position-to-id map for the combo boxes, filled only in Load.
    ''' </summary>
    Private dicID As Dictionary(Of Integer, Integer) = New Dictionary(Of Integer, Integer)

    ''' <summary>
    ''' One handler serves all four switches. It re-derives every panel's Enabled state from its own
    ''' switch, whichever switch raised the event.
    ''' </summary>
    Private Sub UiSwitch1_ValueChanged(sender As Object, value As Boolean) Handles UiSwitch4.ValueChanged, UiSwitch3.ValueChanged, UiSwitch2.ValueChanged, UiSwitch1.ValueChanged
        Panel1.Enabled = UiSwitch1.Active
        Panel2.Enabled = UiSwitch2.Active
        Panel3.Enabled = UiSwitch3.Active
        Panel4.Enabled = UiSwitch4.Active
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the Win32 WS_EX_COMPOSITED extended style, which paints the window and its
            ' children double-buffered to reduce flicker.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property


    ''' <summary>
    ''' Sets captions for the current Language. Load calls it before filling the controls.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.Text = "表头设置"
            Me.UiTitlePanel1.Text = "表头1"
            Me.UiSwitch1.ActiveText = "开"
            Me.UiSwitch1.InActiveText = "关"
            Me.UiLabel5.Text = "数据来源"
            Me.UiLabel3.Text = "最大值"
            Me.UiLabel4.Text = "最小值"

            Me.UiTitlePanel2.Text = "表头2"
            Me.UiSwitch2.ActiveText = "开"
            Me.UiSwitch2.InActiveText = "关"
            Me.UiLabel10.Text = "数据来源"
            Me.UiLabel8.Text = "最大值"
            Me.UiLabel9.Text = "最小值"

            Me.UiTitlePanel3.Text = "表头3"
            Me.UiSwitch3.ActiveText = "开"
            Me.UiSwitch3.InActiveText = "关"
            Me.UiLabel15.Text = "数据来源"
            Me.UiLabel13.Text = "最大值"
            Me.UiLabel14.Text = "最小值"


            Me.UiTitlePanel4.Text = "表头4"
            Me.UiSwitch4.ActiveText = "开"
            Me.UiSwitch4.InActiveText = "关"
            Me.UiLabel20.Text = "数据来源"
            Me.UiLabel18.Text = "最大值"
            Me.UiLabel19.Text = "最小值"

            Me.UiSymbolButton3.Text = "确定"
            Me.UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "表頭設置"
            Me.UiTitlePanel1.Text = "表頭1"
            Me.UiSwitch1.ActiveText = "開"
            Me.UiSwitch1.InActiveText = "關"
            Me.UiLabel5.Text = "數據來源"
            Me.UiLabel3.Text = "最大值"
            Me.UiLabel4.Text = "最小值"

            Me.UiTitlePanel2.Text = "表頭2"
            Me.UiSwitch2.ActiveText = "開"
            Me.UiSwitch2.InActiveText = "關"
            Me.UiLabel10.Text = "數據來源"
            Me.UiLabel8.Text = "最大值"
            Me.UiLabel9.Text = "最小值"

            Me.UiTitlePanel3.Text = "表頭3"
            Me.UiSwitch3.ActiveText = "開"
            Me.UiSwitch3.InActiveText = "關"
            Me.UiLabel15.Text = "數據來源"
            Me.UiLabel13.Text = "最大值"
            Me.UiLabel14.Text = "最小值"


            Me.UiTitlePanel4.Text = "表頭4"
            Me.UiSwitch4.ActiveText = "開"
            Me.UiSwitch4.InActiveText = "關"
            Me.UiLabel20.Text = "數據來源"
            Me.UiLabel18.Text = "最大值"
            Me.UiLabel19.Text = "最小值"

            Me.UiSymbolButton3.Text = "確定"
            Me.UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Header Settings"
            Me.UiTitlePanel1.Text = "Header 1"
            Me.UiSwitch1.ActiveText = "ON"
            Me.UiSwitch1.InActiveText = "Off"
            Me.UiLabel5.Text = "Data"
            Me.UiLabel3.Text = "Max"
            Me.UiLabel4.Text = "Min"

            Me.UiTitlePanel2.Text = "Header 2"
            Me.UiSwitch2.ActiveText = "ON"
            Me.UiSwitch2.InActiveText = "Off"
            Me.UiLabel10.Text = "Data"
            Me.UiLabel8.Text = "Max"
            Me.UiLabel9.Text = "Min"

            Me.UiTitlePanel3.Text = "Header 3"
            Me.UiSwitch3.ActiveText = "ON"
            Me.UiSwitch3.InActiveText = "Off"
            Me.UiLabel15.Text = "Data"
            Me.UiLabel13.Text = "Max"
            Me.UiLabel14.Text = "Min"


            Me.UiTitlePanel4.Text = "Header 4"
            Me.UiSwitch4.ActiveText = "ON"
            Me.UiSwitch4.InActiveText = "Off"
            Me.UiLabel20.Text = "Data"
            Me.UiLabel18.Text = "Max"
            Me.UiLabel19.Text = "Min"

            Me.UiSymbolButton3.Text = "OK"
            Me.UiSymbolButton4.Text = "Cancel"
        End If
    End Sub
End Class
