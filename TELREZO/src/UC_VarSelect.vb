' A user control for choosing a value from one of four sources: a typed constant, an entry from a
' fixed variable list, a variable picked in a selection dialog, or a configuration entry. The
' control returns the choice as a kind index, a number and a display name. InitData must run
' first. It fills the combo boxes and builds the two maps between configuration IDs and list
' positions that the configuration kind relies on. The selected kind decides which input is
' visible and how VarbValue and VarbName read and write.
Imports System.Text.RegularExpressions

Public Class UC_VarSelect

    ''' <summary>
    ''' These two maps are kept as inverses. For example, if the configuration keys come in the
    ''' order 5 then 9, dicID_Index holds 5→0 and 9→1, and dicIndex_ID holds 0→5 and 1→9.
    ''' </summary>
    Dim dicID_Index As New Dictionary(Of Integer, Integer)
    Dim dicIndex_ID As New Dictionary(Of Integer, Integer)

    Dim dicConfig As Dictionary(Of Integer, String)
    Dim ArrConfig() As String

    ''' <summary>
    ''' The getter reads the combo box directly, so _VarbType is stored but never read back.
    ''' </summary>
    Public Property VarbType As Integer
        Get
            Return Cbo_ValueType.SelectedIndex
        End Get
        Set(value As Integer)
            _VarbType = value
            Cbo_ValueType.SelectedIndex = value
        End Set
    End Property

    ''' <summary>
    ''' What the number means depends on the kind: the constant itself, a list position, a variable
    ''' ID, or a configuration ID.
    ''' </summary>
    Public Property VarbValue As Double
        Get
            Select Case Cbo_ValueType.SelectedIndex
                Case 0
                    Return Val(txtConstValue.Text)
                Case 1
                    Return cbo_VarbValue.SelectedIndex
                Case 2
                    Return Val(txtVarbID.Text)
                Case 3
                    If dicIndex_ID.ContainsKey(cbo_ConfigValue.SelectedIndex) Then
                        Return dicIndex_ID(cbo_ConfigValue.SelectedIndex)
                    Else
                        Return 0
                    End If
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Double)
            ' The setter interprets the value by the kind selected now, so VarbType must be set
            ' before VarbValue.
            _VarbValue = value
            Select Case Cbo_ValueType.SelectedIndex
                Case 0
                    txtConstValue.Text = value
                Case 1
                    cbo_VarbValue.SelectedIndex = GetSelectIndexByNum(value, cbo_VarbValue)
                Case 2
                    txtVarbID.Text = value
                    txtVarbName.Text = GetVarStrById(value)
                Case 3
                    ' An ID that is not among the loaded configuration entries leaves the current
                    ' selection unchanged.
                    If dicID_Index.ContainsKey(value) Then
                        cbo_ConfigValue.SelectedIndex = GetSelectIndexByNum(dicID_Index(value), cbo_ConfigValue)
                    End If
            End Select
        End Set
    End Property

    Private _VarbType As Integer
    Private _VarbValue As Double
    Private _VarbName As String


    Public ReadOnly Property VarbName As String
        Get
            Select Case Cbo_ValueType.SelectedIndex
                Case 0
                    ' Passing the text through Val returns it in normalized form, so "007" gives
                    ' "7".
                    Return CStr(Val(Me.txtConstValue.Text))
                Case 1
                    Return cbo_VarbValue.Text
                Case 2
                    Return Me.txtVarbName.Text
                Case 3
                    Return cbo_ConfigValue.Text
                Case Else
                    Return ""
            End Select
        End Get
    End Property


    Public Sub InitData()
        CboAddItems(Cbo_ValueType, ValueType_C, ValueType_TW, ValueType_E)

        cbo_VarbValue.Items.Clear()
        cbo_VarbValue.Items.AddRange(PLC_Varb_Str)

        dicConfig = GetConfigSetDic()

        ' ReDim with Count - 1 makes an array of exactly Count items, and an empty array when
        ' there are no entries.
        ReDim Me.ArrConfig(dicConfig.Count - 1)
        dicConfig.Values.CopyTo(ArrConfig, 0)

        cbo_ConfigValue.Items.Clear()
        cbo_ConfigValue.Items.AddRange(ArrConfig)

        dicID_Index.Clear()
        dicIndex_ID.Clear()
        Dim index As Integer = 0
        ' Dictionary keys and values enumerate in the same order, so each position recorded here
        ' matches the combo item copied from ArrConfig.
        For Each item As Integer In dicConfig.Keys
            dicID_Index.Add(item, index)
            dicIndex_ID.Add(index, item)
            index += 1
        Next
    End Sub

    ''' <summary>
    ''' Exactly one input is shown for kinds 0 to 3. Any other index, such as -1, leaves visibility
    ''' as it was.
    ''' </summary>
    Private Sub Cbo_ValueType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cbo_ValueType.SelectedIndexChanged
        Select Case Cbo_ValueType.SelectedIndex
            Case 0
                txtConstValue.Visible = True

                cbo_VarbValue.Visible = False
                pnlComputation.Visible = False
                cbo_ConfigValue.Visible = False

            Case 1
                txtConstValue.Visible = False

                cbo_VarbValue.Visible = True
                pnlComputation.Visible = False
                cbo_ConfigValue.Visible = False

            Case 2
                txtConstValue.Visible = False

                cbo_VarbValue.Visible = False
                pnlComputation.Visible = True
                cbo_ConfigValue.Visible = False

            Case 3
                txtConstValue.Visible = False

                cbo_VarbValue.Visible = False
                pnlComputation.Visible = False
                cbo_ConfigValue.Visible = True

        End Select
    End Sub

    ''' <summary>
    ''' The ID and title are copied only when the dialog returns OK. The form is closed in either
    ''' case.
    ''' </summary>
    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            Me.txtVarbID.Text = CStr(Frm_SelectVariable.selectVarb.id)
            Me.txtVarbName.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub txtConstValue_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConstValue.KeyPress
        ' str is the text that would remain once the current selection is overwritten by the typed
        ' character.
        Dim str As String = txtConstValue.Text.Remove(txtConstValue.SelectionStart, txtConstValue.SelectionLength)

        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "."c Or e.KeyChar = Chr(8) Then  '允许数字，"."点，删除键输入

            ' A dot is rejected in four cases: into empty text, when a dot already exists,
            ' directly after a leading minus, or at the start. For example, with "-" and the caret
            ' at 1, a dot is refused.
            If e.KeyChar = "." Then
                If str = "" Then        '第一个输入不能为"."
                    e.Handled = True
                ElseIf str.Contains(".") Then    '保证只有一个“.”
                    e.Handled = True
                ElseIf Strings.Left(str, 1) = "-" And txtConstValue.SelectionStart = 1 Then
                    e.Handled = True
                ElseIf txtConstValue.SelectionStart = 0 Then
                    e.Handled = True
                Else
                    e.Handled = False
                End If
            Else
                e.Handled = False
            End If

        ElseIf e.KeyChar = "-" Then
            ' A minus is allowed only at the very start and only once. For example, with "12" and
            ' the caret at 0, typing it gives "-12".
            If str = "" Then        '第一个输入可以为“-”
                e.Handled = False
            ElseIf txtConstValue.SelectionStart = 0 And Strings.Left(str, 1) <> "-" Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        Else
            '其他字符，返回不触发
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' A trailing dot is trimmed first. Any text that is not an optional minus, digits and an
    ''' optional fraction then becomes 0. For example, "3." gives "3", while "-" or empty text gives
    ''' "0".
    ''' </summary>
    Private Sub txtConstValue_LostFocus(sender As Object, e As EventArgs) Handles txtConstValue.LostFocus
        Dim strcompare As String
        strcompare = Strings.Right(txtConstValue.Text, 1)

        If strcompare = "." Then
            txtConstValue.Text = Strings.Left(txtConstValue.Text, txtConstValue.Text.Length - 1)
        End If

        Dim strNumberValidate As New Regex("^(-?\d+)(\.\d+)?$")
        Dim bo As Boolean = strNumberValidate.IsMatch(txtConstValue.Text)
        If bo = False Then
            txtConstValue.Text = 0
        End If
    End Sub

End Class
