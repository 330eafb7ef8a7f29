''' <summary>
''' A dialog that edits the home-module settings held in ucd.homemodule: the bound module, the icon,
''' and ten computation ids stored in blocks 0 to 9. On load it fills the module combo from
''' BigConfig.Modules and selects the current module. It also shows the icon and each block's id
''' with its name. Each picker button opens Frm_SelectVariable and fills one id/name text box pair,
''' and the icon box opens Frm_SelectIco. Nothing is written back until OK, which copies the icon,
''' module id and ten ids into ucd.homemodule, calls ucd.ReadValue and closes. The caller must set
''' ucd before the form loads.
''' </summary>
Public Class Frm_EditHomeModule
    ''' <summary>
    ''' Dereferenced in Load and on OK without a null check, so it must be assigned before the form
    ''' is shown.
    ''' </summary>
    Friend ucd As UC_homeModule
    ''' <summary>
    ''' Icon chosen in this dialog, held here and written to ucd.homemodule only on OK, so Cancel
    ''' leaves the stored icon unchanged.
    ''' </summary>
    Dim icoId As Integer
    ''' <summary>
    ''' Maps a combo index to a module id, the reverse of dicPos in Load; OK reads the selection
    ''' through it.
    ''' </summary>
    Dim dicID As Dictionary(Of Integer, Integer) = New Dictionary(Of Integer, Integer)

    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs first so the labels are set in the current language before the data is filled in.
        Linguister()
        '加载模块
        Dim m As New List(Of String)
        ' Example: modules with ids 5 and 9 give combo rows 0 and 1, dicPos {5:0, 9:1} and dicID
        ' {0:5, 1:9}. A repeated module id makes Dictionary.Add throw.
        Dim dicPos As New Dictionary(Of Integer, Integer)
        Dim i As Integer
        ' With no module list the combo stays empty and nothing can be selected, so OK saves
        ' module id -1.
        If BigConfig.Modules IsNot Nothing Then
            For Each mm In BigConfig.Modules
                m.Add(mm.title)
                dicPos.Add(mm.id, i)
                dicID.Add(i, mm.id)
                i += 1
            Next
        End If
        UiComboBox1.Items.AddRange(m.ToArray)
        ' An id not in the list, such as -1, leaves the combo with no selection.
        If dicPos.ContainsKey(ucd.homemodule.moduleId) Then
            UiComboBox1.SelectedIndex = dicPos(ucd.homemodule.moduleId)
        End If

        ' The icon and block fields load only when blocks exist, and indexes 0 to 9 are read
        ' directly, so blocks must hold at least ten entries.
        If ucd.homemodule.blocks IsNot Nothing Then
            icoId = ucd.homemodule.iconId
            Me.PictureBox1.Image = GetIcoByIcoId(icoId)

            ' A computation id of -1 means unbound and shows as an empty id box; the name box
            ' still gets GetVarStrById's result for that id.
            Me.txtVarbID.Text = IIf(ucd.homemodule.blocks(0).computationId = -1, "", ucd.homemodule.blocks(0).computationId)
            Me.txtVarbName.Text = GetVarStrById(ucd.homemodule.blocks(0).computationId)

            Me.UiTextBox7.Text = IIf(ucd.homemodule.blocks(1).computationId = -1, "", ucd.homemodule.blocks(1).computationId)
            Me.UiTextBox8.Text = GetVarStrById(ucd.homemodule.blocks(1).computationId)

            Me.UiTextBox9.Text = IIf(ucd.homemodule.blocks(2).computationId = -1, "", ucd.homemodule.blocks(2).computationId)
            Me.UiTextBox10.Text = GetVarStrById(ucd.homemodule.blocks(2).computationId)

            Me.UiTextBox11.Text = IIf(ucd.homemodule.blocks(3).computationId = -1, "", ucd.homemodule.blocks(3).computationId)
            Me.UiTextBox12.Text = GetVarStrById(ucd.homemodule.blocks(3).computationId)

            Me.UiTextBox1.Text = IIf(ucd.homemodule.blocks(4).computationId = -1, "", ucd.homemodule.blocks(4).computationId)
            Me.UiTextBox2.Text = GetVarStrById(ucd.homemodule.blocks(4).computationId)

            Me.UiTextBox3.Text = IIf(ucd.homemodule.blocks(5).computationId = -1, "", ucd.homemodule.blocks(5).computationId)
            Me.UiTextBox4.Text = GetVarStrById(ucd.homemodule.blocks(5).computationId)

            Me.UiTextBox5.Text = IIf(ucd.homemodule.blocks(6).computationId = -1, "", ucd.homemodule.blocks(6).computationId)
            Me.UiTextBox6.Text = GetVarStrById(ucd.homemodule.blocks(6).computationId)

            Me.UiTextBox13.Text = IIf(ucd.homemodule.blocks(7).computationId = -1, "", ucd.homemodule.blocks(7).computationId)
            Me.UiTextBox14.Text = GetVarStrById(ucd.homemodule.blocks(7).computationId)

            Me.UiTextBox15.Text = IIf(ucd.homemodule.blocks(8).computationId = -1, "", ucd.homemodule.blocks(8).computationId)
            Me.UiTextBox16.Text = GetVarStrById(ucd.homemodule.blocks(8).computationId)

            Me.UiTextBox17.Text = IIf(ucd.homemodule.blocks(9).computationId = -1, "", ucd.homemodule.blocks(9).computationId)
            Me.UiTextBox18.Text = GetVarStrById(ucd.homemodule.blocks(9).computationId)

        End If

    End Sub

    ''' <summary>
    ''' Closes without touching ucd.homemodule, so every edit made in the dialog is dropped.
    ''' </summary>
    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ucd.homemodule.iconId = icoId
        ' No combo selection is saved as -1, the same value that Load leaves unselected.
        If UiComboBox1.SelectedIndex = -1 Then
            ucd.homemodule.moduleId = -1
        Else
            ucd.homemodule.moduleId = dicID(UiComboBox1.SelectedIndex)
        End If

        ' Val reads the leading number of the text, so "12abc" gives 12 and empty or non-numeric
        ' text gives 0. A result of 0 is stored as -1, which means id 0 cannot be stored and
        ' reloads as an empty box.
        ucd.homemodule.blocks(0).computationId = IIf(Val(Me.txtVarbID.Text) = 0, -1, Val(Me.txtVarbID.Text))
        ucd.homemodule.blocks(1).computationId = IIf(Val(Me.UiTextBox7.Text) = 0, -1, Val(Me.UiTextBox7.Text))
        ucd.homemodule.blocks(2).computationId = IIf(Val(Me.UiTextBox9.Text) = 0, -1, Val(Me.UiTextBox9.Text))
        ucd.homemodule.blocks(3).computationId = IIf(Val(Me.UiTextBox11.Text) = 0, -1, Val(Me.UiTextBox11.Text))
        ucd.homemodule.blocks(4).computationId = IIf(Val(Me.UiTextBox1.Text) = 0, -1, Val(Me.UiTextBox1.Text))
        ucd.homemodule.blocks(5).computationId = IIf(Val(Me.UiTextBox3.Text) = 0, -1, Val(Me.UiTextBox3.Text))
        ucd.homemodule.blocks(6).computationId = IIf(Val(Me.UiTextBox5.Text) = 0, -1, Val(Me.UiTextBox5.Text))
        ucd.homemodule.blocks(7).computationId = IIf(Val(Me.UiTextBox13.Text) = 0, -1, Val(Me.UiTextBox13.Text))
        ucd.homemodule.blocks(8).computationId = IIf(Val(Me.UiTextBox15.Text) = 0, -1, Val(Me.UiTextBox15.Text))
        ucd.homemodule.blocks(9).computationId = IIf(Val(Me.UiTextBox17.Text) = 0, -1, Val(Me.UiTextBox17.Text))

        ' Called after every field is written, so it sees the updated homemodule values.
        ucd.ReadValue()
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Seeds the picker with the current icon; only an OK result replaces icoId and the
        ' preview, and any other result keeps both.
        Frm_SelectIco.icoId = icoId
        If Frm_SelectIco.ShowDialog() = DialogResult.OK Then
            icoId = Frm_SelectIco.icoId
            Me.PictureBox1.Image = Frm_SelectIco.selImage
        End If
        ' Runs on the default form instance whatever the dialog result.
        Frm_SelectIco.Close()
    End Sub
    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        ' Each picker button fills one id/name pair. OK reads only the id box, so the name box is
        ' for display only.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.txtVarbID.Text = Frm_SelectVariable.selectVarb.id
            Me.txtVarbName.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub UiSymbolButton6_Click(sender As Object, e As EventArgs) Handles UiSymbolButton6.Click
        ' Fills the pair for block 1.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox7.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox8.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub
    Private Sub UiSymbolButton7_Click(sender As Object, e As EventArgs) Handles UiSymbolButton7.Click
        ' Fills the pair for block 2.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox9.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox10.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub UiSymbolButton8_Click(sender As Object, e As EventArgs) Handles UiSymbolButton8.Click
        ' Fills the pair for block 3.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox11.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox12.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub
    Private Sub Linguister()
        ' Any language value other than the two Chinese options falls through to the English
        ' texts.
        Dim index = Language
        If index = _Language.简体中文 Then
            Me.Text = "编辑模块"
            UiLabel9.Text = "图标"
            UiLabel2.Text = "模块状态"
            UiLabel6.Text = "电量状态"
            UiLabel14.Text = "绑定模块"
            UiGroupBox1.Text = "模块重点数据"

            UiLabel4.Text = "计算量1"
            UiLabel11.Text = "计算量2"
            UiLabel1.Text = "计算量3"
            UiLabel3.Text = "计算量4"
            UiLabel5.Text = "计算量5"
            UiLabel7.Text = "计算量6"
            UiLabel8.Text = "计算量7"
            UiLabel10.Text = "计算量8"

            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"

        ElseIf index = _Language.繁体中文 Then
            Me.Text = "編輯模塊"
            UiLabel9.Text = "圖標"
            UiLabel2.Text = "模塊狀態"
            UiLabel6.Text = "電量狀態"
            UiLabel14.Text = "綁定模塊"
            UiGroupBox1.Text = "模塊重點數據"

            UiLabel4.Text = "計算量1"
            UiLabel11.Text = "計算量2"
            UiLabel1.Text = "計算量3"
            UiLabel3.Text = "計算量4"
            UiLabel5.Text = "計算量5"
            UiLabel7.Text = "計算量6"
            UiLabel8.Text = "計算量7"
            UiLabel10.Text = "計算量8"

            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"

        Else
            Me.Text = "Edit"
            UiLabel9.Text = "Icon"
            UiLabel2.Text = "Module Status"
            UiLabel6.Text = "State of charge"
            UiLabel14.Text = "Binding module"
            UiGroupBox1.Text = "Key data "

            UiLabel4.Text = "Computation 1"
            UiLabel11.Text = "Computation 2"
            UiLabel1.Text = "Computation 3"
            UiLabel3.Text = "Computation 4"
            UiLabel5.Text = "Computation 5"
            UiLabel7.Text = "Computation 6"
            UiLabel8.Text = "Computation 7"
            UiLabel10.Text = "Computation 8"

            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub
    Private Sub UiSymbolButton1_Click(sender As Object, e As EventArgs) Handles UiSymbolButton1.Click
        ' Fills the pair for block 4.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox1.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox2.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub UiSymbolButton5_Click(sender As Object, e As EventArgs) Handles UiSymbolButton5.Click
        ' Fills the pair for block 5.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox3.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox4.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub UiSymbolButton9_Click(sender As Object, e As EventArgs) Handles UiSymbolButton9.Click
        ' Fills the pair for block 6.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox5.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox6.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub UiSymbolButton10_Click(sender As Object, e As EventArgs) Handles UiSymbolButton10.Click
        ' Fills the pair for block 7.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox13.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox14.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub UiSymbolButton11_Click(sender As Object, e As EventArgs) Handles UiSymbolButton11.Click
        ' Fills the pair for block 8.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox15.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox16.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub UiSymbolButton12_Click(sender As Object, e As EventArgs) Handles UiSymbolButton12.Click
        ' Fills the pair for block 9, the last entry that Load and OK read.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.UiTextBox17.Text = Frm_SelectVariable.selectVarb.id
            Me.UiTextBox18.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub
End Class
