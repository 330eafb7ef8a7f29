' A user control that picks one integer value from one of three sources, chosen by the index of
' Cbo_ValueType: 0 is a position in the PLC_Varb_Str list, 1 is a variable ID typed in or picked
' through a dialog, and 2 is a configuration entry. InitData must run first, because it fills the
' combos and builds the two maps between config IDs and combo positions. The VarbValue and
' VarbName properties read or write whichever control the current type index selects, and the
' type-change handler shows only that control. Set VarbType before VarbValue, since the setter
' routes by the type index.
Imports System.ComponentModel

Public Class UC_VarConstConfigSel

    ''' <summary>
    ''' Config key to combo position (dicID_Index) and the reverse (dicIndex_ID). InitData builds
    ''' both in the same order it fills cbo_ConfigValue, so the third key maps to index 2 and back.
    ''' </summary>
    Dim dicID_Index As New Dictionary(Of Integer, Integer)
    Dim dicIndex_ID As New Dictionary(Of Integer, Integer)

    Dim dicConfig As Dictionary(Of Integer, String)
    Dim ArrConfig() As String

    Private _VarbType As Integer
    Public Property VarbType() As Integer
        Get
            ' Returns the combo's live index, not _VarbType.
            Return Cbo_ValueType.SelectedIndex
        End Get
        Set(ByVal value As Integer)
            _VarbType = value
            Cbo_ValueType.SelectedIndex = value
        End Set
    End Property

    Private _VarbValue As Integer
    Public Property VarbValue() As Integer
        Get
            Select Case Cbo_ValueType.SelectedIndex
                Case 0
                    Return cbo_VarbValue.SelectedIndex
                Case 1
                    Return Val(txtVarbID.Text)
                Case 2
                    ' A SelectedIndex of -1 (nothing selected), or a call before InitData, falls
                    ' through to 0.
                    If dicIndex_ID.ContainsKey(cbo_ConfigValue.SelectedIndex) Then
                        Return dicIndex_ID(cbo_ConfigValue.SelectedIndex)
                    End If
                    Return 0
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Integer)
            _VarbValue = value
            Select Case Cbo_ValueType.SelectedIndex
                Case 0
                    cbo_VarbValue.SelectedIndex = value
                Case 1
                    txtVarbID.Text = value
                    txtVarbName.Text = GetVarStrById(value)
                Case 2
                    ' An ID with no config entry leaves the previous selection unchanged.
                    If dicID_Index.ContainsKey(value) Then
                        cbo_ConfigValue.SelectedIndex = dicID_Index(value)
                    End If
            End Select
        End Set
    End Property

    Private _VarbName As String
    Public ReadOnly Property VarbName() As String
        Get
            Select Case Cbo_ValueType.SelectedIndex
                Case 0
                    Return cbo_VarbValue.Text
                Case 1
                    Return txtVarbName.Text
                Case 2
                    Return cbo_ConfigValue.Text
                Case Else
                    Return ""
            End Select
        End Get
    End Property
    Public Sub InitData()
        CboAddItems(Me.Cbo_ValueType, ValueType_1_C, ValueType_1_TW, ValueType_1_E)


        cbo_VarbValue.Items.Clear()
        cbo_VarbValue.Items.AddRange(PLC_Varb_Str)

        dicConfig = GetConfigSetDic()
        ' A count of 0 gives ReDim(-1), which makes an empty array.
        ReDim ArrConfig(dicConfig.Count - 1)
        dicConfig.Values.CopyTo(ArrConfig, 0)
        cbo_ConfigValue.Items.Clear()
        cbo_ConfigValue.Items.AddRange(ArrConfig)

        dicID_Index.Clear()
        dicIndex_ID.Clear()
        Dim index = 0
        ' Keys and Values of a Dictionary enumerate in matching order, so each index lines up with
        ' the text already added at that combo position.
        For Each key In dicConfig.Keys
            dicID_Index.Add(key, index)
            dicIndex_ID.Add(index, key)
            index += 1
        Next

    End Sub

    Private Sub Cbo_ValueType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cbo_ValueType.SelectedIndexChanged
        Select Case Cbo_ValueType.SelectedIndex
            Case 0
                cbo_VarbValue.Visible = True
                pnlComputation.Visible = False
                cbo_ConfigValue.Visible = False
            Case 1
                cbo_VarbValue.Visible = False
                pnlComputation.Visible = True
                cbo_ConfigValue.Visible = False
            Case 2
                cbo_VarbValue.Visible = False
                pnlComputation.Visible = False
                cbo_ConfigValue.Visible = True
            ' Any other index leaves the current visibility unchanged.
            Case Else

        End Select
    End Sub


    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If Frm_SelectVariable.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtVarbID.Text = Frm_SelectVariable.selectVarb.id
            txtVarbName.Text = Frm_SelectVariable.selectVarb.title
        End If
        ' The dialog is closed whether or not OK was chosen.
        Frm_SelectVariable.Close()
    End Sub

End Class
