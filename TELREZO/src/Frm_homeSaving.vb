''' <summary>
''' Edits the one entry of BigConfig.Home.section2 chosen by savingID, which the caller must set
''' before showing the form. On load, the fields are filled from that entry when the array exists.
''' The icon and variable pickers update the fields. OK writes the fields back and returns
''' DialogResult.OK, while Cancel closes without writing.
''' </summary>
Public Class Frm_homeSaving
    Public savingID As Integer
    ''' <summary>
    ''' Holds the chosen icon from load, through the picker, to save, since PictureBox1 keeps only
    ''' the image and not its ID.
    ''' </summary>
    Dim icoId As Integer
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles Me.Load
        '初始化语言
        Linguister()
        UiComboBox1.Items.AddRange(CommUnit)
        If BigConfig.Home.section2 IsNot Nothing Then
            '回显
            icoId = BigConfig.Home.section2(savingID).iconId
            PictureBox1.Image = GetIcoByIcoId(icoId)
            UiTextBox1.Text = BigConfig.Home.section2(savingID).title
            txtVarbID.Text = BigConfig.Home.section2(savingID).computationId
            ' The variable name is looked up from the ID text, and Val turns non-numeric or empty
            ' text into 0.
            txtVarbName.Text = GetVarStrById(CInt(Val(txtVarbID.Text)))
            UiComboBox1.Text = BigConfig.Home.section2(savingID).unit
        End If

    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        If Trim(UiTextBox1.Text) = "" Then
            MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            UiTextBox1.Focus()
            Exit Sub
        End If
        '确定
        If BigConfig.Home.section2 Is Nothing Then
            ' ReDim with upper bound 3 creates four entries, indices 0 to 3, so savingID must fall
            ' in that range.
            ReDim BigConfig.Home.section2(3)
        End If
        With BigConfig.Home.section2(savingID)
            .iconId = icoId
            .title = UiTextBox1.Text
            ' Val keeps only the leading number of the text, so "12abc" gives 12 and empty text
            ' gives 0.
            .computationId = Val(txtVarbID.Text)
            .unit = UiComboBox1.Text

        End With
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The picker starts on the current icon, and its results are read before it is closed.
        Frm_SelectIco.icoId = icoId
        If Frm_SelectIco.ShowDialog = DialogResult.OK Then
            icoId = Frm_SelectIco.icoId
            PictureBox1.Image = Frm_SelectIco.selImage
        End If
        Frm_SelectIco.Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If Frm_SelectVariable.ShowDialog() = DialogResult.OK Then
            txtVarbID.Text = Frm_SelectVariable.selectVarb.id
            txtVarbName.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    ''' <summary>
    ''' Any Language other than the two Chinese values falls back to the English captions.
    ''' </summary>
    Private Sub Linguister()

        '语言
        If Language = _Language.简体中文 Then
            Text = "节能信息"
            UiLabel9.Text = "图标"
            UiLabel7.Text = "名称"
            UiLabel2.Text = "计算量"
            UiLabel1.Text = "单位"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Text = "節能信息"
            UiLabel9.Text = "圖標"
            UiLabel7.Text = "名稱"
            UiLabel2.Text = "計算量"
            UiLabel1.Text = "單位"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            Text = "Energy saving information"
            UiLabel9.Text = "Icon"
            UiLabel7.Text = "Name"
            UiLabel2.Text = "Computation"
            UiLabel1.Text = "Unit"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub

End Class
