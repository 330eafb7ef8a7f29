' Implements one output element of a PLC ladder rung as a WinForms control. Its type pair picks
' the icon, and its clamped numeric settings and function and parameter links describe the action.
' Mouse handlers let the user drag it to reorder it or, with Ctrl held, copy it. The shared
' CurrentOUT and DragNode fields, together with PLC_Define.CtrlPressFlag, carry state between the
' source node's mouse handlers and the target node's drag handlers. During a drag, DragEnter on a
' target inserts a blue preview node right after it and DragLeave removes that preview. DragDrop
' either keeps the preview (deleting the original on a move, or confirming it through the edit
' dialog on a copy) or, for a dropped condition node, builds a new rung panel.
Imports System.Windows.Forms

Public Class PLC_OUT_Node
    Public Const Height_Normal As Integer = 79
    '鼠标点击时被设置为当前节点 当前操作节点都会用到
    Public Shared CurrentOUT As PLC_OUT_Node
    '拖动元件时被设置为当前节点 当前操作节点都会用到
    Public Shared DragNode As PLC_OUT_Node

    '拖拽时被克隆的节点 用于拖拽时判断 如果是相同节点 是不能拖动的
    Public CopyDragNodeSource As PLC_OUT_Node

    Private dragBoxFromMouseDown As Rectangle '记录鼠标按下时的位置和大小的Rectangle结构体
    Private screenOffset As Point '记录窗体左上角相对于整个桌面的位置的Point结构体
    Private RectDragLeave As Rectangle

    Private _OUTBigType As Enum_OutBigType
    Private _OUTSmallType As Integer
    Private _PLC_InfoClass As PLC_Information

    '对应的比较值 这个没用到 先保留吧
    Private _FlagValue As UShort
    Private _CounterValue As UShort
    Private _TimerValue As UShort
    Private _FunValue As UShort

    Private _FunCode As Integer '关联一个函数指针
    Private _parameters As _PlcParameter() '关联一组参数

    Private _OperaterID As Integer '如果是UI绑定，那么关联一个ID 用来识别操作的UI
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Set Property"

    ''' <summary>
    ''' Together with OUTSmallType this selects the icon in SetPic. Both setters redraw, so setting
    ''' the big type first and the small type second, as CopyNodeTo does, ends with the matching
    ''' image.
    ''' </summary>
    Public Property OUTBigType As Enum_OutBigType
        Get
            Return _OUTBigType
        End Get
        Set(value As Enum_OutBigType)
            _OUTBigType = value
            SetPic()
        End Set
    End Property

    Public Property OUTSmallType As Integer
        Get
            Return _OUTSmallType
        End Get
        Set(value As Integer)
            _OUTSmallType = value
            SetPic()
        End Set
    End Property
    ''' <summary>
    ''' The getter does not read the stored field; it returns the parent panel's Tag. The node must
    ''' therefore already sit in a rung panel whose Tag holds a PLC_Information, and with no parent,
    ''' reading Me.Parent.Tag throws.
    ''' </summary>
    Public Property PLC_InfoClass As PLC_Information
        Get
            Return Me.Parent.Tag
        End Get
        Set(value As PLC_Information)
            Me._PLC_InfoClass = value
        End Set
    End Property

    ''' <summary>
    ''' Clamps to 0..199 both when storing and when reading, so setting 250 stores 199.
    ''' </summary>
    Public Property FlagValue As UShort
        Get
            If _FlagValue < 0 Then
                Return 0
            ElseIf _FlagValue > 199 Then
                Return 199
            Else
                Return _FlagValue
            End If

        End Get
        Set(value As UShort)
            If value < 0 Then
                _FlagValue = 0
            ElseIf value > 199 Then
                _FlagValue = 199
            Else
                _FlagValue = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same clamping as FlagValue but to 0..99, so 120 is stored as 99.
    ''' </summary>
    Public Property CounterValue As UShort
        Get
            If _CounterValue < 0 Then
                Return 0
            ElseIf _CounterValue > 99 Then
                Return 99
            Else
                Return _CounterValue
            End If

        End Get
        Set(value As UShort)
            If value < 0 Then
                _CounterValue = 0
            ElseIf value > 99 Then
                _CounterValue = 99
            Else
                _CounterValue = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Clamped to 0..99 like CounterValue.
    ''' </summary>
    Public Property TimerValue As UShort
        Get
            If _TimerValue < 0 Then
                Return 0
            ElseIf _TimerValue > 99 Then
                Return 99
            Else
                Return _TimerValue
            End If

        End Get
        Set(value As UShort)
            If value < 0 Then
                _TimerValue = 0
            ElseIf value > 99 Then
                _TimerValue = 99
            Else
                _TimerValue = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Clamped to 0..3, so setting 5 stores 3.
    ''' </summary>
    Public Property FunValue As UShort
        Get
            If _FunValue < 0 Then
                Return 0
            ElseIf _FunValue > 3 Then
                Return 3
            Else
                Return _FunValue
            End If

        End Get
        Set(value As UShort)
            If value < 0 Then
                _FunValue = 0
            ElseIf value > 3 Then
                _FunValue = 3
            Else
                _FunValue = value
            End If
        End Set
    End Property
    Public Property FunCode As Integer
        Get
            Return Me._FunCode
        End Get
        Set(value As Integer)
            Me._FunCode = value
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置指定值
    ''' </summary>
    Friend Property Parameters As _PlcParameter()
        Get
            Return _parameters
        End Get
        Set(value As _PlcParameter())
            _parameters = value
        End Set
    End Property
    ''' <summary>
    ''' 用于标识UI操作的ID 
    ''' </summary>
    Public Property OperaterID As Integer
        Get
            Return Me._OperaterID
        End Get
        Set(value As Integer)
            Me._OperaterID = value
        End Set
    End Property
#End Region


    ''' <summary>
    ''' Maps the big and small type pair onto the pic2 icon. Pairs not listed, such as Flag with
    ''' small type 4 or Counter with 3, leave the previous image in place. Timer, CycleTimer,
    ''' Functions and UI_Bind ignore the small type.
    ''' </summary>
    Private Sub SetPic()
        Select Case _OUTBigType
            Case Enum_OutBigType.Flag
                Select Case _OUTSmallType
                    Case 0
                        pic2.Image = My.Resources.SetFlag
                    Case 1
                        pic2.Image = My.Resources.ResetFlag
                    Case 2
                        pic2.Image = My.Resources.ToggleFlag
                    Case 3
                        pic2.Image = My.Resources.DriveFlag
                End Select
            Case Enum_OutBigType.Counter
                Select Case _OUTSmallType
                    Case 0
                        pic2.Image = My.Resources.IncrementCounter
                    Case 1
                        pic2.Image = My.Resources.DecrementCounter
                    Case 2
                        pic2.Image = My.Resources.ResetCounter
                End Select
            Case Enum_OutBigType.Timer
                pic2.Image = My.Resources.Delay
            Case Enum_OutBigType.CycleTimer
                pic2.Image = My.Resources.Cycletimer
            Case Enum_OutBigType.Functions
                pic2.Image = My.Resources.TriggerFunction
            Case Enum_OutBigType.Modbus
                Select Case _OUTSmallType
                    Case 0, 1, 2
                        pic2.Image = My.Resources.plcmodbus
                End Select
            Case Enum_OutBigType.Convert
                Select Case _OUTSmallType
                    Case 0 To 9
                        pic2.Image = My.Resources.xy
                End Select
            Case Enum_OutBigType.UI_Bind
                pic2.Image = My.Resources.plcsetUI
        End Select
    End Sub

    ''' <summary>
    ''' Clicking the label or the control body passes the rung's parent panel to
    ''' CommonFun.SetGridBackground.
    ''' </summary>
    Private Sub PLC_OUT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LblTop.Click, Me.Click
        CommonFun.SetGridBackground(Me.Parent)
    End Sub

    ''' <summary>
    ''' Pic1 shows the selection state: red is set for the current node and blue for a drag preview,
    ''' and any other value falls back to blank.
    ''' </summary>
    Public Sub SetNodeColor(ByVal value As Enum_NodeColor)
        If value = Enum_NodeColor.Red Then
            Pic1.Image = My.Resources.OUTRed
        ElseIf value = Enum_NodeColor.Blue Then
            Pic1.Image = My.Resources.OUTBlue
        Else
            Pic1.Image = My.Resources.OUTBlank
        End If
    End Sub

    ''' <summary>
    ''' Unhooks the node from its rung: removal from PLC_OUT_NodeList and from the panel's controls
    ''' is followed by CreateOUTLadder to lay the rung out again. A node with no parent, or one no
    ''' longer in the list, is left untouched, so a second call does nothing.
    ''' </summary>
    Public Sub DeleteMyself()
        If Me.Parent Is Nothing Then Exit Sub
        Dim info As PLC_Information = Me.PLC_InfoClass
        If info IsNot Nothing AndAlso info.PLC_OUT_NodeList.Contains(Me) Then
            info.PLC_OUT_NodeList.Remove(Me)
            info.ParentPNL.Controls.Remove(Me)
            info.CreateOUTLadder()
        End If
    End Sub

    ''' <summary>
    ''' Object.Equals returns True for two Nothing values and False when only one side is Nothing,
    ''' so comparing a possibly empty DragNode or CurrentOUT does not throw.
    ''' </summary>
    Public Shared Operator =(ByVal Node1 As PLC_OUT_Node, ByVal Node2 As PLC_OUT_Node) As Boolean
        Return Object.Equals(Node1, Node2)
    End Operator

    Public Shared Operator <>(ByVal Node1 As PLC_OUT_Node, ByVal Node2 As PLC_OUT_Node) As Boolean
        Return Not Object.Equals(Node1, Node2)
    End Operator

    ''' <summary>
    ''' Drops land on the two picture boxes, so both must accept drops for the DragEnter and
    ''' DragDrop handlers below to fire.
    ''' </summary>
    Private Sub PLC_OUT_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Pic1.AllowDrop = True
        pic2.AllowDrop = True
    End Sub
    ''' <summary>
    ''' Fills NewNode with this node's settings and records Me as its CopyDragNodeSource. The values
    ''' pass through the clamping setters. Parameters is an array, so both nodes end up referring to
    ''' the same array instance.
    ''' </summary>
    Public Sub CopyNodeTo(ByRef NewNode As PLC_OUT_Node)
        NewNode.LblTop.Text = Me.LblTop.Text
        NewNode.CopyDragNodeSource = Me
        NewNode.OUTBigType = OUTBigType
        NewNode.OUTSmallType = OUTSmallType
        NewNode.FlagValue = Me.FlagValue
        NewNode.CounterValue = Me.CounterValue
        NewNode.FunValue = Me.FunValue
        NewNode.TimerValue = Me.TimerValue
        NewNode.FunCode = Me.FunCode
        NewNode.Parameters = Me.Parameters
        NewNode.OperaterID = Me.OperaterID
    End Sub

    Private Sub Pic1_MouseDown(sender As Object, e As MouseEventArgs) Handles pic2.MouseDown, Pic1.MouseDown
        Dim dragSize As Size = SystemInformation.DragSize
        ' Centers a drag-threshold box of the system DragSize on the press point; for a 4x4 size
        ' pressed at (10,10) the box spans (8,8) to (12,12). MouseMove starts a drag only after
        ' the pointer leaves this box.
        dragBoxFromMouseDown = New Rectangle(New Point(e.X - ((dragSize.Width) / 2), e.Y - ((dragSize.Height) / 2)), dragSize)
        ' Deselects whichever node was current before this one is marked red as the new current
        ' output.
        CommonFun.SetCurrentNodeNothing()
        PLC_OUT_Node.CurrentOUT = Me
        PLC_OUT_Node.CurrentOUT.Pic1.Image = My.Resources.OUTRed
    End Sub

    Private Sub Pic1_MouseMove(sender As Object, e As MouseEventArgs) Handles pic2.MouseMove, Pic1.MouseMove
        ' A drag needs the left button held, a box recorded by MouseDown (MouseUp resets it to
        ' Empty) and the pointer outside that box.
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                ' No drag starts while the current node is a copy made from this node.
                If PLC_OUT_Node.CurrentOUT IsNot Nothing AndAlso PLC_OUT_Node.CurrentOUT.CopyDragNodeSource IsNot Nothing AndAlso PLC_OUT_Node.CurrentOUT.CopyDragNodeSource Is Me Then
                Else
                    Try

                    Finally
                        ' screenOffset holds the working-area origin, which QueryContinueDrag
                        ' subtracts from the cursor position.
                        screenOffset = SystemInformation.WorkingArea.Location
                        Dim returnEffects As DragDropEffects
                        ' Without Ctrl the node itself is dragged as a move. With Ctrl a fresh
                        ' copy carrying CopyDragNodeSource = Me is dragged, and the target's
                        ' DragEnter inserts that copy. DoDragDrop blocks until the drop ends.
                        If Not PLC_Define.CtrlPressFlag Then
                            returnEffects = Me.DoDragDrop(Me, DragDropEffects.Move)
                        Else
                            'Copy一份给Me 匹配颜色
                            Dim copy As New PLC_OUT_Node
                            CopyNodeTo(copy)
                            returnEffects = Me.DoDragDrop(copy, DragDropEffects.Copy)
                        End If
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub Pic1_MouseUp(sender As Object, e As MouseEventArgs) Handles pic2.MouseUp, Pic1.MouseUp
        ' Clearing the box stops MouseMove from starting a drag until the next press, and
        ' resetting the Ctrl flag makes the next drag a move by default.
        dragBoxFromMouseDown = Rectangle.Empty
        PLC_Define.CtrlPressFlag = False
    End Sub

    Private Sub Pic1_QueryContinueDrag(sender As Object, e As QueryContinueDragEventArgs) Handles Pic1.QueryContinueDrag, pic2.QueryContinueDrag

        Dim pic As PictureBox = DirectCast(sender, PictureBox)
        If Not pic Is Nothing Then
            Dim form As Form = pic.FindForm
            ' Cancels the drag once the cursor, shifted by screenOffset, leaves the form's desktop
            ' bounds. With the working area at (0,0) and the form spanning x 100..900, a cursor at
            ' x 950 cancels.
            If Control.MousePosition.X - screenOffset.X < form.DesktopBounds.Left Or Control.MousePosition.X - screenOffset.X > form.DesktopBounds.Right Or Control.MousePosition.Y - screenOffset.Y < form.DesktopBounds.Top Or Control.MousePosition.Y - screenOffset.Y > form.DesktopBounds.Bottom Then
                e.Action = DragAction.Cancel
            End If
        End If


    End Sub

    Private Sub Pic1_DragEnter(sender As Object, e As DragEventArgs) Handles Pic1.DragEnter, pic2.DragEnter
        ' Copy wins whenever the source allows it, so a Ctrl drag is handled as a copy and a plain
        ' drag as a move; a source allowing neither is refused.
        If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
            e.Effect = DragDropEffects.Copy
        ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        '拖动节点原用位置显示position线
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            ' For a condition node the position line goes above (0) when this node is in the first
            ' half of the output list, otherwise below (1). With 4 outputs, index 1 gives 0 and
            ' index 2 gives 1.
            If (PLC_InfoClass.PLC_OUT_NodeList.IndexOf(Me) < PLC_InfoClass.PLC_OUT_NodeList.Count / 2) Then
                CommonFun.SetPicLineLocation(Me.Parent, 0)
            Else
                CommonFun.SetPicLineLocation(Me.Parent, 1)
            End If
        ElseIf e.Data.GetDataPresent(GetType(PLC_OUT_Node)) Then
            Dim NewNode As PLC_OUT_Node = CType(e.Data.GetData(GetType(PLC_OUT_Node)), PLC_OUT_Node)
            ' In a copy, the dragged copy itself is inserted right after this node and kept in
            ' DragNode as a blue preview. DragDrop later either confirms or deletes it, and
            ' dropping onto itself inserts nothing.
            If e.Effect = DragDropEffects.Copy Then
                If Not NewNode = Me Then
                    PLC_InfoClass.InsertToOUTList(NewNode, PLC_InfoClass.PLC_OUT_NodeList.IndexOf(Me) + 1)
                    PLC_InfoClass.CreateOUTLadder()
                    DragNode = NewNode
                    DragNode.SetNodeColor(Enum_NodeColor.Blue)
                End If
            Else
                'Leave消失后执行Drop 不清空 节点还在
                Dim CopyNode As New PLC_OUT_Node
                ' In a move the original stays where it is and a copy is inserted after this node
                ' as the preview. DragDrop then deletes the original, so the copy becomes the
                ' moved node.
                NewNode.CopyNodeTo(CopyNode)
                If Not NewNode = Me Then
                    PLC_InfoClass.InsertToOUTList(CopyNode, PLC_InfoClass.PLC_OUT_NodeList.IndexOf(Me) + 1)
                    PLC_InfoClass.CreateOUTLadder()
                    DragNode = CopyNode
                    DragNode.SetNodeColor(Enum_NodeColor.Blue)
                End If
            End If
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub Pic1_DragDrop(sender As Object, e As DragEventArgs) Handles Pic1.DragDrop, pic2.DragDrop
        '拖动节点原来位置显示Position线
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            ' A condition node dropped on an output starts a new rung. That rung is a fresh
            ' auto-sized panel wired to the main form's click and drag handlers, with a new
            ' PLC_Information in its Tag so nodes placed in it find their rung data.
            Dim pnl As New Panel
            pnl.AutoSize = True
            pnl.AllowDrop = True
            pnl.Margin = New Padding(0)
            '这里不能用Gridly_Click 因为现在FLPMain Control多了 已不是最后面 2016 05 06
            AddHandler pnl.MouseClick, AddressOf Frm_PLC.sharedFrmPLC.Panels_Click
            AddHandler pnl.DragOver, AddressOf Frm_PLC.sharedFrmPLC.FLPMain_DragOver
            AddHandler pnl.DragDrop, AddressOf Frm_PLC.sharedFrmPLC.FLPMain_DragDrop
            '关联它的Info
            Dim PInfo As New PLC_Information
            PInfo.ParentPNL = pnl
            pnl.Tag = PInfo

            '在当前拖入条件的选择语句后面插入自己
            If Frm_PLC.sharedFrmPLC.FLPMain.Controls.Count = 0 Then
                Frm_PLC.sharedFrmPLC.FLPMain.Controls.Add(pnl)
            Else
                ' The panel is appended and then moved next to this node's rung, offset by
                ' PLC_Define.InsertLocation.
                Frm_PLC.sharedFrmPLC.FLPMain.Controls.Add(pnl)
                Frm_PLC.sharedFrmPLC.FLPMain.Controls.SetChildIndex(pnl, Frm_PLC.sharedFrmPLC.FLPMain.Controls.IndexOf(Me.Parent) + PLC_Define.InsertLocation)
            End If

            Dim NewNode As PLC_Condition_Node = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)
            '移动 则转移Parent 如果是复制 则先创建控件 并且目标控件的所属容器是新建的PNL 不是拖入的Parent
            If e.Effect = DragDropEffects.Move Then
                '拖动节点表示移动到其他节点 此时候是第一棵树 先删除该节点 然后变成第二棵树 把第二棵树再合并到第一棵树 变成一颗大树
                If NewNode.ParentNode IsNot Nothing Then
                    Dim pnlOld As Panel = CType(NewNode.Parent, Panel)
                    NewNode.MoveMyself()
                    Dim newRootTree As PLC_Condition_Node = PLC_Information.FindInfoClass(pnlOld).FirstLeafNode
                    newRootTree.MiddleTreeToLadder(newRootTree, pnlOld)
                Else
                    NewNode.MoveMyself()
                End If
            ElseIf e.Effect = DragDropEffects.Copy Then
                ' A plain copy opens the condition editor, and cancelling deletes the node and
                ' sets the effect to None so it is not selected below. A Ctrl copy only clears the
                ' source's highlight.
                If Not PLC_Define.CtrlPressFlag Then
                    Frm_PLC_Condition.EditNode = NewNode
                    Frm_PLC_Condition.ShowDialog()
                    If Frm_PLC_Condition.DialogResult <> DialogResult.OK Then
                        NewNode.DeleteMyself()
                        e.Effect = DragDropEffects.None
                    End If
                    Frm_PLC_Condition.Close()
                ElseIf NewNode IsNot Nothing AndAlso NewNode.CopyDragNodeSource IsNot Nothing Then
                    NewNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)
                End If

            End If
            '对拖入的节点再做一次处理 没有拖入的节点是选中的状态
            If e.Effect <> DragDropEffects.None Then
                PLC_Condition_Node.CurrentNode = NewNode
                NewNode.SetNodeColor(Enum_NodeColor.Red)
                NewNode.MiddleTreeToLadder(NewNode, pnl)
            End If
            PLC_Define.MarkLine.Visible = False

        ElseIf e.Data.GetDataPresent(GetType(PLC_OUT_Node)) Then
            Dim NewNode As PLC_OUT_Node = CType(e.Data.GetData(GetType(PLC_OUT_Node)), PLC_OUT_Node)
            ' Dropping an output back onto itself aborts the drop and forgets the preview.
            If NewNode = Me Then
                e.Effect = DragDropEffects.None
                DragNode = Nothing
                Exit Sub
            End If
            '复制后设置Current为空 是为了触发设置颜色为蓝色 无论拖动到其他节点还是复制到自身的前后位置
            If e.Effect = DragDropEffects.Copy Then
                If PLC_Define.CtrlPressFlag Then
                    If DragNode IsNot Nothing AndAlso DragNode.CopyDragNodeSource IsNot Nothing Then
                        DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)
                    End If
                Else
                    Frm_PLC_OUT.EditNode = NewNode
                    Frm_PLC_OUT.ShowDialog()
                    If Frm_PLC_OUT.DialogResult = DialogResult.OK Then
                        NewNode.SetNodeColor(Enum_NodeColor.Red)
                        CurrentOUT = NewNode
                    Else
                        NewNode.DeleteMyself()
                        NewNode.Dispose()
                        DragNode = Nothing
                    End If
                    Frm_PLC_OUT.Close()
                End If
            ElseIf e.Effect = DragDropEffects.Move Then
                ' For a move, deleting the original leaves the preview copy from DragEnter in its
                ' place.
                NewNode.DeleteMyself()
            End If

            ' A surviving preview becomes the current node and is shown red.
            If DragNode IsNot Nothing Then
                CurrentOUT = DragNode '现在是Copy状态 只要Leave没有Drop之后赋Current为空 不管复制到哪个位置松开鼠标(前后左右)
                CurrentOUT.SetNodeColor(Enum_NodeColor.Red)
            End If
            ' Scrolls the main area to the bottom when the node lands within two node heights of
            ' its parent's bottom; for a parent height of 500 and a node height of 79, the
            ' threshold is 342. After a move NewNode has no parent, so this step is skipped, and
            ' any exception here is ignored.
            If NewNode.Parent IsNot Nothing Then
                Try
                    If NewNode.Location.Y > NewNode.Parent.Height - NewNode.Height * 2 Then
                        CommonFun.SetFLPMainVerticalScrollBottom(NewNode.Parent)
                    End If
                Catch ex As Exception

                End Try
            End If
            ' DragNode and the Ctrl flag are cleared so the next drag starts fresh.
            DragNode = Nothing
        Else
            e.Effect = DragDropEffects.None
        End If
        PLC_Define.CtrlPressFlag = False
    End Sub

    '好多情况会触发这个函数 点击中间会触发上下两个控件失去焦点 移动到某个控件都会触发这个函数 因为GameCtrlGrid和FLPMain有相互作用 所以好复杂
    Private Sub Pic1_DragLeave(sender As Object, e As EventArgs) Handles Pic1.DragLeave, pic2.DragLeave
        '如果拖动开始的时候，鼠标是按在“+”符号处，那么会默认为拖动的是最后一个元素（Dragnode无法读取到值）
        If DragNode Is Nothing Then
            ' With no preview to clean up, only the position line is hidden.
            Frm_PLC.sharedFrmPLC.PicLine.Visible = False
            Exit Sub
        End If
        ' The three tests reduce to this: DragNode is not this node, and either it was not copied
        ' from this node or Ctrl is held. Leaving a target therefore removes the preview it
        ' inserted, so one drag keeps a single preview. A plain move leaving the node the preview
        ' was copied from keeps that preview.
        If Not DragNode Is Me AndAlso Not (DragNode.CopyDragNodeSource Is Me And Not PLC_Define.CtrlPressFlag) AndAlso ((Not DragNode.CopyDragNodeSource Is Me) Or PLC_Define.CtrlPressFlag) Then '拖动到其他地方 删除自己 防止出现同一行产生多个临时行
            DragNode.DeleteMyself()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking any part of the node opens the output editor on it, and the dialog is closed
    ''' after it returns.
    ''' </summary>
    Private Sub pic2_DoubleClick(sender As Object, e As EventArgs) Handles pic2.DoubleClick, Pic1.DoubleClick, LblTop.DoubleClick
        Frm_PLC_OUT.EditNode = Me
        Frm_PLC_OUT.ShowDialog()
        Frm_PLC_OUT.Close()
    End Sub
    Private Sub LblTop_MouseEnter(sender As Object, e As EventArgs) Handles LblTop.MouseEnter

    End Sub
End Class
