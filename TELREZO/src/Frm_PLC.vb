Imports Newtonsoft.Json.Linq

''' <summary>
''' The ladder-logic editor (page 8). Its rows are the rung panels and variable rows in FLPMain; the
''' program is kept in BigConfig.PLC.PlcNode.
''' </summary>
Public Class Frm_PLC
    Implements BaseFrm

    Public Shared sharedFrmPLC As Frm_PLC
    ''' <summary>
    ''' Shared handle on the most recently constructed editor, set in New.
    ''' </summary>
    Private pageClosing As Boolean
    ''' <summary>
    ''' Set by the first ReadValue; until then WriteValue does nothing, so an editor that never
    ''' built its rows cannot overwrite the stored program with an empty ladder.
    ''' </summary>
    Private loadedOnce As Boolean
    ''' <summary>
    ''' The variable row or rung panel being dragged by its move handle, from MouseDown until
    ''' MouseUp; Nothing when no reorder is in progress.
    ''' </summary>
    Private moveRow As Control

    Public Sub New()
        InitializeComponent()
        sharedFrmPLC = Me
        ' Registers PicLine as the shared insertion marker through PLC_Define.MarkLine.
        PLC_Define.MarkLine = PicLine
    End Sub

    Private Sub Frm_PLC_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Each time the page is shown, its texts are refreshed; ReadValue then rebuilds the rows
        ' only on the first show or when LoadPLCFlag asks for it.
        If Me.Visible Then
            Linguister()
            ReadValue()
        End If
    End Sub

    Private Sub Frm_PLC_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize
        ' When the page is left, the ladder is saved, except while the application or this page is
        ' closing.
        If SystemCloseFlag = False AndAlso Not pageClosing Then WriteValue()
    End Sub

    ' A page being replaced must not write its old ladder over a configuration just opened.
    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        pageClosing = True
        MyBase.OnFormClosing(e)
    End Sub

    Private Sub Linguister()
        BtnVariable.Text = GetLanStr("变量运算", "Variable row", "變量運算")
        BtnRename.Text = GetLanStr("重命名", "Rename", "重命名")
        ' The list is filled with flags, then timers, then cycle timers, in that order;
        ' BtnRename_Click maps the selected index back through these ranges.
        CboRename.Items.Clear()
        CboRename.Items.AddRange(getPLC_Flag_Str())
        CboRename.Items.AddRange(getPLC_Timer_Str())
        CboRename.Items.AddRange(getPLC_CycTimer_Str())
        CboRename.SelectedIndex = 0
    End Sub

    '---------------------------------------------------------------- rung panels and rows
    Private Function NewRungPanel() As Panel
        ' Each rung panel takes part in drops, using the same handlers as FLPMain, so a contact
        ' dropped on a rung makes a new rung beside it.
        Dim pnl As New Panel With {.AutoSize = True, .AllowDrop = True, .Margin = New Padding(0)}
        AddHandler pnl.MouseClick, AddressOf Panels_Click
        AddHandler pnl.DragOver, AddressOf FLPMain_DragOver
        AddHandler pnl.DragDrop, AddressOf FLPMain_DragDrop
        ' The Tag carries the rung's PLC_Information, whose ParentPNL points back to this panel.
        pnl.Tag = New PLC_Information With {.ParentPNL = pnl}
        Return pnl
    End Function

    Private Function NewVariableRow() As PLC_Variable
        Dim row As New PLC_Variable With {.Margin = New Padding(0)}
        AddHandler row.PicMove.MouseDown, AddressOf PLC_Block_MouseDown
        AddHandler row.PicMove.MouseMove, AddressOf PLC_Block_MouseMove
        AddHandler row.PicMove.MouseUp, AddressOf PLC_Block_MouseUp
        ' The handle's Tag is the row itself, so PLC_Block_MouseDown reorders the whole row rather
        ' than the handle.
        row.PicMove.Tag = row
        Return row
    End Function

    Public Sub Panels_Click(sender As Object, e As MouseEventArgs)
        SetGridBackground(CType(sender, Control))
    End Sub

    '---------------------------------------------------------------- palette
    Private Sub PicNO_MouseDown(sender As Object, e As MouseEventArgs) Handles PicNO.MouseDown, PicNC.MouseDown
        If e.Button <> MouseButtons.Left Then Return
        Dim node As New PLC_Condition_Node
        ' The NC picture gives a normally closed contact; the NO picture keeps the node's default
        ' polarity.
        If sender Is PicNC Then node.NodePolarity = Enum_NodePolarity.NormallyClosed
        PaletteDrag(node)
    End Sub

    Private Sub PicOUT_MouseDown(sender As Object, e As MouseEventArgs) Handles PicOUT.MouseDown
        If e.Button <> MouseButtons.Left Then Return
        PaletteDrag(New PLC_OUT_Node)
    End Sub

    ''' <summary>Drags a fresh node from the palette; a drop inserts that node itself.</summary>
    Private Sub PaletteDrag(node As Control)
        ' Clears the current selection first so the drag starts with no node selected.
        SetCurrentNodeNothing()
        ' DoDragDrop blocks until the drag ends; None means no target accepted the node, so any
        ' partial placement is undone, and a node that never got a parent is disposed.
        If DoDragDrop(node, DragDropEffects.Copy) = DragDropEffects.None Then
            If PLC_Condition_Node.EnterOtherMove Then PLC_Condition_Node.MoveCoverDragNode()
            If PLC_Condition_Node.PnlLeftLeaveNoDelete Then PLC_Condition_Node.MovePnlNoDeleteNode()
            If PLC_OUT_Node.DragNode IsNot Nothing AndAlso PLC_OUT_Node.DragNode Is node Then PLC_OUT_Node.DragNode.DeleteMyself()
            If node.Parent Is Nothing Then node.Dispose()
        End If
        ' The shared drag state is reset whatever the outcome, so the next drag starts clean.
        PLC_Condition_Node.DragNode = Nothing
        PLC_Condition_Node.EnterOtherMove = False
        PLC_Condition_Node.RightPnlLeave = False
        PLC_Condition_Node.PnlLeftLeaveNoDelete = False
        PLC_OUT_Node.DragNode = Nothing
        PicLine.Visible = False
    End Sub

    Private Sub BtnVariable_Click(sender As Object, e As EventArgs) Handles BtnVariable.Click
        ' New variable rows always go at the bottom; the move handle reorders them.
        FLPMain.Controls.Add(NewVariableRow())
    End Sub

    ''' <summary>Renames the flag, timer or cycle timer picked in the list.</summary>
    Private Sub BtnRename_Click(sender As Object, e As EventArgs) Handles BtnRename.Click
        Dim i = CboRename.SelectedIndex
        If i < 0 Then Return
        Frm_PLC_Rename.txt_Name.Text = CboRename.Text
        If Frm_PLC_Rename.ShowDialog() = DialogResult.OK Then
            Dim name = Trim(Frm_PLC_Rename.txt_Name.Text)
            ' With, say, Max_Flag_Count 8 and Max_Count 4, index 5 is flag 5, index 10 is timer 2
            ' and index 13 is cycle timer 1.
            If i < Max_Flag_Count Then
                BigConfig.PLC.PlcFlag(i).title = name
            ElseIf i < Max_Flag_Count + Max_Count Then
                BigConfig.PLC.PlcTimer(i - Max_Flag_Count).title = name
            Else
                BigConfig.PLC.PlcCycTimer(i - Max_Flag_Count - Max_Count).title = name
            End If
            ' The rows are saved before the forced rebuild; otherwise unsaved edits would be lost
            ' when ReadValue recreates the rows with the new title.
            WriteValue()
            LoadPLCFlag = True
            ReadValue()
            ' Linguister refills the list and resets its selection to 0, so the renamed entry is
            ' selected again afterwards.
            Linguister()
            CboRename.SelectedIndex = i
        End If
        Frm_PLC_Rename.Close()
    End Sub

    '---------------------------------------------------------------- new rung from a dropped contact
    Public Sub FLPMain_DragOver(sender As Object, e As DragEventArgs) Handles FLPMain.DragOver
        ' Pending moves of a covered or kept node are completed while the drag passes over the
        ' rows.
        If PLC_Condition_Node.PnlLeftLeaveNoDelete Then PLC_Condition_Node.MovePnlNoDeleteNode()
        If PLC_Condition_Node.EnterOtherMove Then PLC_Condition_Node.MoveCoverDragNode()
        ' Only condition contacts can start a new rung; every other drag data is refused.
        If Not e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            e.Effect = DragDropEffects.None
            Return
        End If
        ' Palette drags offer only Copy and get it; a contact dragged from an existing rung is
        ' treated as Move.
        e.Effect = If((e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy, DragDropEffects.Copy, DragDropEffects.Move)
        Dim c = CType(sender, Control)
        ' Over the empty area of FLPMain the marker goes under the last row. Over a rung it goes
        ' above or below by the cursor's half: on a panel 60 high, Y 20 gives 0 (above) and Y 40
        ' gives 1 (below).
        If c Is FLPMain Then
            If FLPMain.Controls.Count > 0 Then
                SetPicLineLocation(FLPMain.Controls(FLPMain.Controls.Count - 1), 1)
            Else
                PicLine.Visible = False
            End If
        Else
            Dim pt = c.PointToClient(New Point(e.X, e.Y))
            SetPicLineLocation(c, If(pt.Y < c.Height \ 2, 0, 1))
        End If
    End Sub

    Public Sub FLPMain_DragDrop(sender As Object, e As DragEventArgs) Handles FLPMain.DragDrop
        If Not e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then Return
        Dim node = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)
        Dim target = CType(sender, Control)
        ' Dropping the only contact of a rung onto its own rung changes nothing.
        If node.ParentNode Is Nothing AndAlso node.Parent Is target Then Return
        ' The new rung is added at the end, then moved next to the rung that was dropped on,
        ' offset by InsertLocation.
        Dim pnl = NewRungPanel()
        FLPMain.Controls.Add(pnl)
        If target IsNot FLPMain Then FLPMain.Controls.SetChildIndex(pnl, FLPMain.Controls.IndexOf(target) + InsertLocation)
        If e.Effect = DragDropEffects.Move Then
            ' A contact inside a group leaves that group, so the old rung's remaining tree is
            ' redrawn into its own panel, starting from its first leaf.
            If node.ParentNode IsNot Nothing Then
                Dim pnlOld As Panel = CType(node.Parent, Panel)
                node.MoveMyself()
                Dim rest = PLC_Information.FindInfoClass(pnlOld).FirstLeafNode
                rest.MiddleTreeToLadder(rest, pnlOld)
            Else
                node.MoveMyself()
            End If
        End If
        ' Draws the contact into the new rung.
        node.MiddleTreeToLadder(node, pnl)
        ' A fresh palette contact opens the condition editor unless Ctrl was held. A cancel
        ' deletes the node and sets the effect to None, so the drag counts as not dropped.
        If e.Effect = DragDropEffects.Copy AndAlso Not CtrlPressFlag Then
            Frm_PLC_Condition.EditNode = node
            Frm_PLC_Condition.ShowDialog()
            Dim ok = Frm_PLC_Condition.DialogResult = DialogResult.OK
            Frm_PLC_Condition.Close()
            If Not ok Then
                node.DeleteMyself()
                e.Effect = DragDropEffects.None
                PicLine.Visible = False
                Return
            End If
        End If
        ' The dropped contact becomes the current node and is shown in red.
        PLC_Condition_Node.CurrentNode = node
        node.SetNodeColor(Enum_NodeColor.Red)
        PLC_Condition_Node.DragNode = Nothing
        PLC_Condition_Node.EnterOtherMove = False
        PicLine.Visible = False
        CtrlPressFlag = False
    End Sub

    '---------------------------------------------------------------- reorder rows with the move handle
    Public Sub PLC_Block_MouseDown(sender As Object, e As MouseEventArgs)
        ' The handle's Tag is the variable row or the rung panel set in AddRung.
        If e.Button = MouseButtons.Left Then moveRow = CType(CType(sender, Control).Tag, Control)
    End Sub

    ''' <summary>
    ''' Returns the first row whose vertical middle lies below the cursor. With rows at Top 0 and
    ''' Top 40, each 40 high, Y 50 gives 1 and Y 90 gives 2, which equals Count and means after the
    ''' last row.
    ''' </summary>
    Private Function TargetIndex() As Integer
        Dim y = FLPMain.PointToClient(Cursor.Position).Y
        For i = 0 To FLPMain.Controls.Count - 1
            Dim c = FLPMain.Controls(i)
            If y < c.Top + c.Height \ 2 Then Return i
        Next
        Return FLPMain.Controls.Count
    End Function

    Public Sub PLC_Block_MouseMove(sender As Object, e As MouseEventArgs)
        If moveRow Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
        Dim i = TargetIndex()
        ' The marker shows above the target row, or below the last row when the cursor is past the
        ' end.
        If i < FLPMain.Controls.Count Then
            SetPicLineLocation(FLPMain.Controls(i), 0)
        ElseIf i > 0 Then
            SetPicLineLocation(FLPMain.Controls(i - 1), 1)
        End If
    End Sub

    Public Sub PLC_Block_MouseUp(sender As Object, e As MouseEventArgs)
        If moveRow Is Nothing Then Return
        Dim i = TargetIndex()
        ' Moving a row down empties its old slot, so rows after it shift up one; a row at 1 aimed
        ' at 3 therefore lands at 2.
        If i > FLPMain.Controls.IndexOf(moveRow) Then i -= 1
        ' The index is clamped to the last valid position, because TargetIndex can return Count.
        FLPMain.Controls.SetChildIndex(moveRow, Math.Min(i, FLPMain.Controls.Count - 1))
        moveRow = Nothing
        PicLine.Visible = False
    End Sub

    '---------------------------------------------------------------- BigConfig.PLC
    ''' <summary>
    ''' Stores every row in order: a rung as its *.plc node list without the closing node, a
    ''' variable row as one node of nodeType 2, and one closing node of nodeType 3 at the end.
    ''' </summary>
    Sub WriteValue() Implements BaseFrm.WriteValue
        If pageClosing OrElse Not loadedOnce Then Exit Sub
        tempStr = ""
        Dim list As New List(Of _PlcNode)
        For Each row As Control In FLPMain.Controls
            If TypeOf row Is PLC_Variable Then
                Dim v = CType(row, PLC_Variable)
                ' A variable row is stored as one node of nodeType 2, with its operator in action1
                ' and its parameters.
                list.Add(New _PlcNode With {.nodeType = 2, .action1 = v.VarOperate, .parameters = CType(v.parameters.Clone(), _PlcParameter())})
            ElseIf PLC_Information.FindInfoClass(row)?.FirstLeafNode IsNot Nothing Then
                ' The rung is serialised by PLC_User_Head.GetJsonStr, and its PlcNode list is read
                ' back; the last node is dropped because one closing node is appended after all
                ' rows.
                Dim rung = JObject.Parse(PLC_User_Head.GetJsonStr(CType(row, Panel)))("PlcNode").ToObject(Of List(Of _PlcNode))()
                rung.RemoveAt(rung.Count - 1)
                list.AddRange(rung)
            End If
        Next
        list.Add(New _PlcNode With {.nodeType = 3})
        For i = 0 To list.Count - 1
            Dim n = list(i)
            ' Ids are renumbered 1, 2, 3… in row order. Writing n back keeps the new id even when
            ' _PlcNode is a value type and n is a copy.
            n.id = i + 1
            list(i) = n
        Next
        BigConfig.PLC.PlcNode = list
    End Sub

    ''' <summary>Rebuilds the rows from BigConfig.PLC when the configuration changed under the page.</summary>
    Sub ReadValue() Implements BaseFrm.ReadValue
        ' After the first load, a rebuild happens only when LoadPLCFlag has been set.
        If loadedOnce AndAlso Not LoadPLCFlag Then Exit Sub
        loadedOnce = True
        LoadPLCFlag = False
        ' Selection and drag references are cleared because the nodes they point to are disposed
        ' next.
        SetCurrentNodeNothing()
        PLC_Condition_Node.DragNode = Nothing
        PLC_OUT_Node.DragNode = Nothing
        ' A snapshot list is used because disposing a control removes it from the collection being
        ' iterated.
        For Each c As Control In FLPMain.Controls.Cast(Of Control).ToList()
            c.Dispose()
        Next
        FLPMain.Controls.Clear()
        If BigConfig.PLC.PlcNode Is Nothing Then Exit Sub
        ' Each rung's nodes are in postfix order. For A (logicType 0), B (2), C (4), the loop
        ' pushes A, turns it into AND(A,B), then into OR(AND(A,B),C).
        Dim stack As New Stack(Of PLC_Condition_Node)
        Dim outs As New List(Of PLC_OUT_Node)
        FLPMain.SuspendLayout()
        For Each pn In BigConfig.PLC.PlcNode
            ' The closing node ends the program; anything after it is ignored.
            If pn.nodeType = 3 Then Exit For
            If pn.nodeType = 2 Then
                Dim row = NewVariableRow()
                row.VarOperate = CType(pn.action1, Variable_Operator)
                ' At most three stored parameters are copied into the row.
                If pn.parameters IsNot Nothing Then Array.Copy(pn.parameters, row.parameters, Math.Min(3, pn.parameters.Length))
                row.Label2.Text = VariableText(row)
                FLPMain.Controls.Add(row)
                Continue For
            End If
            Select Case pn.logicType
                Case 0, 1
                    stack.Push(NewLeaf(pn))
                Case 2, 3
                    stack.Push(Join(stack.Pop(), NewLeaf(pn), Enum_NodeType.AND_S))
                Case 4, 5
                    stack.Push(Join(stack.Pop(), NewLeaf(pn), Enum_NodeType.OR_P))
                Case 6, 7
                    Dim b = stack.Pop()
                    ' The subtree popped first is the right operand; logicType 6 joins with AND
                    ' and 7 with OR.
                    stack.Push(Join(stack.Pop(), b, If(pn.logicType = 6, Enum_NodeType.AND_S, Enum_NodeType.OR_P)))
                Case 8
                    outs.Add(Frm_PLC_OUT.RestoreOut(pn))
                Case 9
                    ' A rung is built only when it has conditions; outputs gathered without any
                    ' condition are dropped, and the stack and output list are reset for the next
                    ' rung.
                    If stack.Count > 0 Then AddRung(stack.Pop(), outs)
                    stack.Clear()
                    outs = New List(Of PLC_OUT_Node)
            End Select
        Next
        FLPMain.ResumeLayout()
    End Sub

    ''' <summary>The formula of a variable row, as Frm_Variable writes it.</summary>
    Private Shared Function VariableText(row As PLC_Variable) As String
        Dim p = row.parameters
        ' The result operand's stored type is passed one higher than the two inputs' types.
        Dim z = GetStrByValueType(p(0).type + 1, p(0).value)
        Dim x = GetStrByValueType(p(1).type, p(1).value)
        Dim y = GetStrByValueType(p(2).type, p(2).value)
        Dim op = Str_Variable_Operator_C(row.VarOperate)
        ' Max, min and average print as a function of two inputs, absolute value of one, and
        ' assignment as z = x. Any other operator prints infix, as z = x op y.
        Select Case row.VarOperate
            Case Variable_Operator.最大, Variable_Operator.最小, Variable_Operator.平均值
                Return z & " = " & op & "(" & x & "," & y & ")"
            Case Variable_Operator.绝对值
                Return z & " = " & op & "(" & x & ")"
            Case Variable_Operator.赋值
                Return z & " = " & x
            Case Else
                Return z & " = " & x & " " & op & " " & y
        End Select
    End Function

    Private Shared Function NewLeaf(pn As _PlcNode) As PLC_Condition_Node
        Dim leaf As New PLC_Condition_Node
        RestoreNode(leaf, pn)
        ' Odd logicTypes (1, 3, 5, 7) are normally closed and even ones normally open, so 3 is an
        ' AND with a closed contact.
        leaf.NodePolarity = If(pn.logicType Mod 2 = 1, Enum_NodePolarity.NormallyClosed, Enum_NodePolarity.NormallyOpen)
        leaf.NodeName = leaf.LblTop.Text
        Return leaf
    End Function

    ''' <summary>Joins b after a in a group of the given kind, extending a when it is already one.</summary>
    Private Shared Function Join(a As PLC_Condition_Node, b As PLC_Condition_Node, kind As Enum_NodeType) As PLC_Condition_Node
        ' Same-kind groups are flattened. Joining AND(A,B) with C under AND gives AND(A,B,C), and
        ' if b is itself an AND group, its children move into a's group instead of nesting.
        Dim group = a
        If a.NodeType <> kind Then
            group = New PLC_Condition_Node(kind)
            a.ParentNode = group
            group.AddNode(a)
        End If
        If b.NodeType = kind Then
            For Each child In b.PCNodeList
                child.ParentNode = group
                group.AddNode(child)
            Next
        Else
            b.ParentNode = group
            group.AddNode(b)
        End If
        Return group
    End Function

    Private Sub AddRung(root As PLC_Condition_Node, outs As List(Of PLC_OUT_Node))
        Dim pnl = NewRungPanel()
        FLPMain.Controls.Add(pnl)
        Dim info = PLC_Information.FindInfoClass(pnl)
        ' The rung's outputs are attached to its panel's information.
        info.PLC_OUT_NodeList.AddRange(outs)
        ' The walk follows first children down to the leftmost leaf, which is where
        ' MiddleTreeToLadder starts drawing.
        Dim leaf = root
        While leaf.NodeType <> Enum_NodeType.Leaf
            leaf = leaf.PCNodeList(0)
        End While
        ' A rung with more than one contact gets a head whose move handle carries the panel, so
        ' the whole rung can be reordered. Drawing then starts at the head's right edge, while a
        ' single-contact rung has no head.
        If root IsNot leaf Then
            Dim head As New PLC_User_Head
            pnl.Controls.Add(head)
            AddHandler head.PicMove.MouseDown, AddressOf PLC_Block_MouseDown
            AddHandler head.PicMove.MouseMove, AddressOf PLC_Block_MouseMove
            AddHandler head.PicMove.MouseUp, AddressOf PLC_Block_MouseUp
            head.PicMove.Tag = pnl
            PLC_Condition_Node.tempPY = head.Right
        End If
        leaf.MiddleTreeToLadder(leaf, pnl)
    End Sub
End Class
