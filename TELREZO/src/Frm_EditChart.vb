''' <summary>
''' Lets the user edit the first curve entry of the module held by ucd, which is its display type
''' and its data source. On load, the datasets from BigConfig fill the combo box, and the stored
''' type and dataset id are shown. ucd must be set before the form loads. Clicking the picture opens
''' Frm_SelectStyle to change the type kept in icoId. OK writes icoId and the chosen dataset id back
''' into ucd.EditModule.section3, while Cancel closes without writing anything.
''' </summary>
Public Class Frm_EditChart
    Public ucd As UC_Module
    Dim icoId As Integer
    ''' <summary>
    ''' Maps a combo box position to a dataset id, so the save button can turn the selection back
    ''' into an id.
    ''' </summary>
    Dim dicID As New Dictionary(Of Integer, Integer)
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        Dim itemlist As New List(Of String)
        Dim dicindex As New Dictionary(Of Integer, Integer)
        Dim index As Integer

        If BigConfig.DataSet IsNot Nothing Then
            ' Each dataset gets the combo position index, recorded both ways. For example, ids 7
            ' and 9 give dicindex {7:0, 9:1} and dicID {0:7, 1:9}.
            For Each ds As _Dataset In BigConfig.DataSet
                itemlist.Add(ds.id & "-" & ds.title)
                dicindex.Add(ds.id, index)
                dicID.Add(index, ds.id)
                index += 1
            Next
        End If
        UiComboBox1.Items.AddRange(itemlist.ToArray)

        ' Only the first section3 entry and its first dataset id are read. If section3 is empty,
        ' icoId stays 0.
        If ucd.EditModule.section3 IsNot Nothing AndAlso ucd.EditModule.section3.Length > 0 Then
            icoId = ucd.EditModule.section3(0).type

            ' Type values 0 to 4 each pick a preview image. Any other value leaves the picture box
            ' unchanged.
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


            If UiComboBox1.Items.Count > 0 Then
                Dim idindex As Integer
                ' If the stored id is not among the loaded datasets, the first item is selected
                ' instead.
                If dicindex.ContainsKey(ucd.EditModule.section3(0).dataSetIds(0)) Then
                    idindex = dicindex(ucd.EditModule.section3(0).dataSetIds(0))
                Else
                    idindex = 0
                End If
                UiComboBox1.SelectedIndex = idindex
            End If

        End If
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click

        If Trim(UiComboBox1.Text) = "" Then
            MsgBox(GetLangString(enum_LangStr.数据来源不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            UiComboBox1.Focus()
            Exit Sub
        End If

        ' ReDim without Preserve replaces section3 with one fresh element, dropping any other
        ' entries, and the next line gives it a one-element id array.
        ReDim ucd.EditModule.section3(0)
        ReDim ucd.EditModule.section3(0).dataSetIds(0)
        ucd.EditModule.section3(0).type = icoId
        ucd.EditModule.section3(0).dataSetIds(0) = dicID(UiComboBox1.SelectedIndex)

        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The chosen type and image are copied back only when the dialog returns OK. Otherwise the
        ' previous type stays.
        Frm_SelectStyle.icoId = icoId
        If Frm_SelectStyle.ShowDialog = Windows.Forms.DialogResult.OK Then
            icoId = Frm_SelectStyle.icoId
            PictureBox1.Image = Frm_SelectStyle.selImage
        End If
        Frm_SelectStyle.Close()
    End Sub
    Private Sub Linguister()
        ' Any language other than the two Chinese variants falls back to the English texts.
        If Language = _Language.简体中文 Then
            Me.Text = "曲线设置"
            UiLabel9.Text = "类型"
            UiLabel2.Text = "数据来源"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"

        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "曲線設置"
            UiLabel9.Text = "類型"
            UiLabel2.Text = "數據來源"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"

        Else
            Me.Text = "Curve Settings"
            UiLabel9.Text = "Type"
            UiLabel2.Text = "Data"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"

        End If
    End Sub
End Class
