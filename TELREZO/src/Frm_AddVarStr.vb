' Dialog for adding many rows to a caller's grid in one step: each line of the first text box is
' paired by position with the same line of the second. The OK handler pads the shorter list, then
' appends each non-blank pair to the grid and closes the dialog. Captions are chosen from the
' language setting on load.
Imports System.Windows.Forms
Public Class Frm_AddVarStr
    ''' <summary>
    ''' Grid that receives the new rows; the opening code must assign it before OK is clicked,
    ''' because the handler uses it directly.
    ''' </summary>
    Public uidg As Sunny.UI.UIDataGridView
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Linguister()

    End Sub
    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub


    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' VB Trim strips only spaces, so blank lines still become empty entries, and an empty box
        ' still gives one "" entry; pairs where both sides are blank are skipped below.
        Dim ChineseStr() As String = Split(Trim(UiTextBox1.Text), vbCrLf)
        Dim EnglishString() As String = Split(Trim(UiTextBox2.Text), vbCrLf)

        ' Pads the shorter array with "" so every index is valid in both; e.g. 3 Chinese lines and
        ' 1 English line give English entries 1 and 2 as "".
        If ChineseStr.Length <> EnglishString.Length Then
            If ChineseStr.Length > EnglishString.Length Then
                Dim str As Integer = EnglishString.Length
                ReDim Preserve EnglishString(ChineseStr.Length - 1)

                For x = str To ChineseStr.Length - 1 Step 1
                    EnglishString(x) = ""
                Next
            Else
                Dim str As Integer = ChineseStr.Length
                ReDim Preserve ChineseStr(EnglishString.Length - 1)

                For x = str To EnglishString.Length - 1 Step 1
                    ChineseStr(x) = ""
                Next
            End If
        End If


        If ChineseStr.Length > 0 Then
            ' Row numbers continue from the grid's current count and advance only for rows
            ' actually added, so skipped blank pairs leave no gaps in the numbering.
            Dim j As Integer = uidg.Rows.Count
            For i = 0 To ChineseStr.Length - 1
                If Trim(ChineseStr(i)) <> "" OrElse Trim(EnglishString(i)) <> "" Then
                    uidg.AddRow(j, ChineseStr(i), EnglishString(i), "", GetLangString(Mod_Language.enum_LangStr.删除))
                    j += 1
                End If
            Next

        End If

        Me.Close()
    End Sub
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.Text = "批量添加字符串"
            Me.UiLabel1.Text = "中文"
            Me.UiLabel2.Text = "英文"
            Me.UiSymbolButton3.Text = "确定"
            Me.UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "批量添加字符串"
            Me.UiLabel1.Text = "中文"
            Me.UiLabel2.Text = "英文"
            Me.UiSymbolButton3.Text = "確定"
            Me.UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Batch Add"
            Me.UiLabel1.Text = "Chinese"
            Me.UiLabel2.Text = "English"
            Me.UiSymbolButton3.Text = "Ok"
            Me.UiSymbolButton4.Text = "Cancel"
        End If

    End Sub

    Private Sub UiRadioButton3_CheckedChanged(sender As Object, e As EventArgs)

    End Sub


End Class
