' Header row of a PLC program panel: it deletes the whole panel or exports it to a .plc file, and
' GetJsonStr turns the panel's program into JSON. Delete and export both act on the header's
' Parent panel, through the PLC_Information found for it. GetJsonStr flattens the ladder from its
' root node into a list, appends one node per output entry, then a closing logic node and an end
' node, and serializes the list under the key PlcNode.
Imports System.CodeDom.Compiler
Imports Newtonsoft.Json
Imports Sunny.UI

Public Class PLC_User_Head

    Public Const Len As Integer = 109
    Public InfoClass As PLC_Information

    Private Sub PLC_User_Head_Click(sender As Object, e As EventArgs) Handles Me.Click, LineA.Click
        SetGridBackground(Parent)
    End Sub

    Private Sub PLC_User_Head_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click
        ' Nothing changes unless the user confirms with OK; Cancel or closing the box leaves the
        ' panel in place.
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Question + MsgBoxStyle.Critical, GetLangString(enum_LangStr.警告)) <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        tempi = 0
        SetCurrentNodeNothing()
        ' Removing the panel from its own container leaves this header inside it, so Parent still
        ' refers to the panel for the info lookup and Dispose that follow.
        Parent.Parent.Controls.Remove(Me.Parent)
        PLC_Information.FindInfoClass(Parent).DeleteFromInfoList()
        Parent.Dispose()
        Parent = Nothing
    End Sub

    Private Sub Pic2_Click(sender As Object, e As EventArgs) Handles Pic2.Click
        Dim myFolderBrowserDialog As SaveFileDialog = New SaveFileDialog
        Dim h As Integer = 0
        With myFolderBrowserDialog
            .FileName = "plc"
            .Filter = "PLC(*.plc)|*.plc"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Try
                    ' False overwrites any existing file instead of appending; the text comes from
                    ' the parent panel through GetJsonStr.
                    My.Computer.FileSystem.WriteAllText(myFolderBrowserDialog.FileName, GetJsonStr(Parent), False)
                    ' A temporary UIForm hosts the tip for 1000 ms and is disposed at the end of
                    ' the Using block; the failure branch below uses the same pattern.
                    Using frmTip As UIForm = New UIForm
                        frmTip.StartPosition = FormStartPosition.CenterScreen
                        frmTip.ShowSuccessTip(GetLangString(enum_LangStr.保存成功), 1000)
                    End Using
                Catch ex As Exception
                    Using frmTip As UIForm = New UIForm
                        frmTip.StartPosition = FormStartPosition.CenterScreen
                        frmTip.ShowErrorTip(GetLangString(enum_LangStr.保存失败), 1000)
                    End Using
                Finally
                    FileSystem.FileClose(h)
                End Try
            End If
        End With
    End Sub
    ''' <summary>
    ''' Node ids are 1-based and sequential, because each new node takes the list count plus one
    ''' before it is added. Example: if the ladder yields 4 nodes and there are 2 outputs, the
    ''' outputs get ids 5 and 6, the logicType 9 node gets 7 and the nodeType 3 node gets 8.
    ''' </summary>
    Public Shared Function GetJsonStr(ps As Panel) As String
        Dim PLC1 As PLC_Information = PLC_Information.FindInfoClass(ps)
        Dim PlcList As New List(Of _PlcNode)()

        ' LaddertoI is handed the list to fill from the ladder's root node, so anything it adds
        ' comes before the output nodes.
        PLC_Condition_Node.LaddertoI(PLC1.FirstLeafNode.RootNode, PlcList)

        ' 处理 PLC_OUT_NodeList
        For Each A1 In PLC1.PLC_OUT_NodeList
            ' Each output entry becomes a nodeType 1, logicType 8 node; action0 encodes the big
            ' type (Flag 0, Counter 1, Timer 2, CycleTimer 3, Functions 4, Modbus 5, Convert 6,
            ' UI_Bind 7) and action1 the sub-action.
            Dim n As _PlcNode = New _PlcNode()
            n.id = PlcList.Count + 1
            n.nodeType = 1

            n.logicType = 8
            Select Case A1.OUTBigType
                Case Enum_OutBigType.Flag
                    ' For flags, 置位, 复位, 翻转 and 脉冲 map to action1 0 to 3, and FlagValue goes in as
                    ' the single type 0 parameter.
                    Select Case A1.OUTSmallType
                        Case Enum_OutSmallType_Flag.置位
                            n.action0 = 0
                            n.action1 = 0
                            ReDim n.parameters(0)
                            n.parameters(0).type = 0
                            n.parameters(0).value = A1.FlagValue
                        Case Enum_OutSmallType_Flag.复位
                            n.action0 = 0
                            n.action1 = 1
                            ReDim n.parameters(0)
                            n.parameters(0).type = 0
                            n.parameters(0).value = A1.FlagValue
                        Case Enum_OutSmallType_Flag.翻转
                            n.action0 = 0
                            n.action1 = 2
                            ReDim n.parameters(0)
                            n.parameters(0).type = 0
                            n.parameters(0).value = A1.FlagValue
                        Case Enum_OutSmallType_Flag.脉冲
                            n.action0 = 0
                            n.action1 = 3
                            ReDim n.parameters(0)
                            n.parameters(0).type = 0
                            n.parameters(0).value = A1.FlagValue
                    End Select
                Case Enum_OutBigType.Counter
                    ' Counters handle only 置位, 复位 and 翻转; any other small type leaves action0,
                    ' action1 and parameters unassigned on this node.
                    Select Case A1.OUTSmallType
                        Case Enum_OutSmallType_Flag.置位
                            n.action0 = 1
                            n.action1 = 0
                            ReDim n.parameters(0)
                            n.parameters(0).type = 0
                            n.parameters(0).value = A1.CounterValue
                        Case Enum_OutSmallType_Flag.复位
                            n.action0 = 1
                            n.action1 = 1
                            ReDim n.parameters(0)
                            n.parameters(0).type = 0
                            n.parameters(0).value = A1.CounterValue
                        Case Enum_OutSmallType_Flag.翻转
                            n.action0 = 1
                            n.action1 = 2
                            ReDim n.parameters(0)
                            n.parameters(0).type = 0
                            n.parameters(0).value = A1.CounterValue
                    End Select
                ' Timer and CycleTimer ignore the small type and both carry TimerValue.
                Case Enum_OutBigType.Timer
                    n.action0 = 2
                    n.action1 = 0
                    ReDim n.parameters(0)
                    n.parameters(0).type = 0
                    n.parameters(0).value = A1.TimerValue
                Case Enum_OutBigType.CycleTimer
                    n.action0 = 3
                    n.action1 = 0
                    ReDim n.parameters(0)
                    n.parameters(0).type = 0
                    n.parameters(0).value = A1.TimerValue
                Case Enum_OutBigType.Functions
                    n.action0 = 4
                    n.action1 = 0
                    ReDim n.parameters(0)
                    n.parameters(0).type = 0
                    n.parameters(0).value = A1.FunValue
                Case Enum_OutBigType.Modbus
                    ' Modbus, Convert and UI_Bind take their parameter array from the output entry
                    ' as is, with action1 from FunCode, from OperaterID or fixed at 0.
                    n.action0 = 5
                    n.action1 = A1.FunCode
                    n.parameters = A1.Parameters
                Case Enum_OutBigType.Convert
                    n.action0 = 6
                    n.action1 = A1.OperaterID
                    n.parameters = A1.Parameters
                Case Enum_OutBigType.UI_Bind
                    n.action0 = 7
                    n.action1 = 0
                    n.parameters = A1.Parameters
            End Select
            PlcList.Add(n)
        Next

        Dim n1 As _PlcNode = New _PlcNode()
        n1.id = PlcList.Count + 1
        n1.nodeType = 1

        ' One nodeType 1 node with logicType 9 and no action follows the outputs.
        n1.logicType = 9
        PlcList.Add(n1)


        If PlcList.Count > 0 Then
            Dim n2 As _PlcNode = New _PlcNode()
            n2.id = PlcList.Count + 1
            ' A final nodeType 3 node with no logic fields closes the list.
            n2.nodeType = 3
            PlcList.Add(n2)
        End If

        Dim settings As JsonSerializerSettings = New JsonSerializerSettings
        ' Ignoring nulls drops unset fields, such as an unassigned parameters array, instead of
        ' writing them as null.
        settings.NullValueHandling = NullValueHandling.Ignore

        Return JsonConvert.SerializeObject(New Dictionary(Of String, Object)() From {
        {"PlcNode", PlcList}
    }, Formatting.Indented, settings)

    End Function
End Class
