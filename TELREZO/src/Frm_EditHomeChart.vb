''' <summary>
''' Edits one home-page curve section held in ucd, which must be set before the form loads. On load
''' it fills the combo box with every configured dataset, shows the section's title and style
''' picture, and preselects the section's first dataset. The combo holds only display strings, so
''' two dictionaries map dataset ids and combo indexes in each direction. Clicking the picture opens
''' a style picker that may change icoId. OK checks the selection, writes type, title and a single
''' dataset id back into the section, then calls ucd.ReadValue and closes.
''' </summary>
Public Class Frm_EditHomeChart
    Friend ucd As UC_homeCurve
    Dim icoId As Integer
    ''' <summary>
    ''' Maps combo index to dataset id; filled on load and read on OK to turn the selection back
    ''' into an id.
    ''' </summary>
    Dim dicID As New Dictionary(Of Integer, Integer)
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        Dim dataSetItems As New List(Of String)
        Dim des As New Dictionary(Of Integer, Integer)
        If BigConfig.DataSet IsNot Nothing Then
            Dim index As Integer
            For Each _d As _Dataset In BigConfig.DataSet
                dataSetItems.Add(_d.id & "-" & _d.title)
                ' A duplicate dataset id makes Add throw and ends the load. For example, datasets
                ' with ids 7 then 3 give des {7→0, 3→1} and dicID {0→7, 1→3}.
                des.Add(_d.id, index)
                dicID.Add(index, _d.id)
                index += 1
            Next
        End If
        UiComboBox1.Items.AddRange(dataSetItems.ToArray)
        UiTextBox1.Text = ucd.homeSection3.title
        ' A type outside 0 to 4 keeps the designer's default picture.
        icoId = ucd.homeSection3.type
        Select Case icoId
            Case 0
                PictureBox1.Image = My.Resources.cure_qx
            Case 1
                PictureBox1.Image = My.Resources.cure_zz
            Case 2
                PictureBox1.Image = My.Resources.cure_sxzz
            Case 3
                PictureBox1.Image = My.Resources.cure_yh
            Case 4
                PictureBox1.Image = My.Resources.cure_bt
        End Select
        If (ucd.homeSection3.dataSetIds IsNot Nothing) Then
            If UiComboBox1.Items.Count > 0 Then
                Dim defaultID As Integer
                ' Only the first stored id is used. If that dataset is no longer configured, index
                ' -1 leaves nothing selected, so OK will refuse until one is chosen.
                If des.ContainsKey(ucd.homeSection3.dataSetIds(0)) Then
                    defaultID = des(ucd.homeSection3.dataSetIds(0))
                Else
                    defaultID = -1
                End If
                UiComboBox1.SelectedIndex = defaultID
            End If

        End If
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Blank text, or an index with no entry in dicID (such as -1 when nothing is chosen),
        ' counts as no data source.
        If Trim(Me.UiComboBox1.Text) = "" OrElse Not dicID.ContainsKey(Me.UiComboBox1.SelectedIndex) Then
            MsgBox(GetLangString(enum_LangStr.数据来源不能为空), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, GetLangString(enum_LangStr.提示))
            Me.UiComboBox1.Focus()
        Else
            ' ReDim to upper bound 0 replaces any earlier array with exactly one slot, so extra
            ' ids are dropped.
            ReDim ucd.homeSection3.dataSetIds(0)
            ucd.homeSection3.type = icoId
            ucd.homeSection3.title = UiTextBox1.Text
            ucd.homeSection3.dataSetIds(0) = dicID(UiComboBox1.SelectedIndex)
            ucd.ReadValue()
            Me.Close()
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The current style is handed to the picker and is replaced only when it returns OK; it is
        ' closed afterwards whatever the result.
        Frm_SelectStyle.icoId = icoId
        If Frm_SelectStyle.ShowDialog() = DialogResult.OK Then
            icoId = Frm_SelectStyle.icoId
            PictureBox1.Image = Frm_SelectStyle.selImage
        End If
        Frm_SelectStyle.Close()
    End Sub
    ''' <summary>
    ''' Any language other than the two Chinese variants gets the English captions.
    ''' </summary>
    Private Sub Linguister()
        Select Case Language
            Case _Language.简体中文
                Me.Text = "曲线设置"

                UiLabel9.Text = "类型"
                UiLabel5.Text = "名称"
                UiLabel2.Text = "数据来源"
                UiSymbolButton3.Text = "确定"
                UiSymbolButton4.Text = "取消"

            Case _Language.繁体中文
                Me.Text = "曲線設置"

                UiLabel9.Text = "類型"
                UiLabel5.Text = "名稱"
                UiLabel2.Text = "數據來源"
                UiSymbolButton3.Text = "確定"
                UiSymbolButton4.Text = "取消"

            Case Else
                Me.Text = "Curve Settings"

                UiLabel9.Text = "Type"
                UiLabel5.Text = "Name"
                UiLabel2.Text = "Data"
                UiSymbolButton3.Text = "OK"
                UiSymbolButton4.Text = "Cancel"
        End Select
    End Sub
End Class
