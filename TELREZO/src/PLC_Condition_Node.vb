' Implements one contact cell of a ladder-diagram editor as a WinForms control that is also a node
' in a condition tree. Leaves are contacts, AND_S nodes chain their children in series and OR_P
' nodes stack them in parallel. Drag-and-drop handlers on the cell's sub-panels work in three
' steps: DragEnter splices the dragged condition into the tree as a provisional blue node,
' DragLeave takes it out again, and DragDrop commits it, possibly after an edit dialog. After each
' tree change, CreateLadder calls MiddleTreeToLadder, which walks the tree from its root through
' RecuTreeToL to assign grid cells, place controls and draw filler and vertical lines. LaddertoI
' flattens the same tree into _PlcNode records with load, AND, OR and block-combine codes. The
' shared fields DragNode, CurrentNode, EnterOtherMove, PnlLeftLeaveNoDelete, RightPnlLeave and
' tempPY carry state between the handlers of different cells during one drag, and Pic1_MouseMove
' resets DragNode and the flags after DoDragDrop returns.
Imports System.ComponentModel

''' <summary>
''' Instances serve both as tree nodes and as visible controls. The layout code only adds leaves and
''' filler lines to a panel; AND_S and OR_P containers live in the tree alone.
''' </summary>
Public Class PLC_Condition_Node

    ''' <summary>
    ''' Together with Height_Normal this defines the grid: a leaf in cell (X0, Y0) is drawn at pixel
    ''' (tempPY + X0 * 101, Y0 * 79). For example, cell (2, 1) lands 202 pixels right of tempPY and
    ''' 79 pixels down.
    ''' </summary>
    Public Const Len_Normal = 101     '普通（每颗数）
    ''' <summary>
    ''' Used as the control width for Display_Last and Display_LineLast. A top-row cell is therefore
    ''' 27 pixels wider than the 101-pixel grid step and overlaps the cell to its right, so z-order
    ''' decides which part shows.
    ''' </summary>
    Public Const Len_Last = 128       '最后一行的（实线，箭头）
    Public Const Height_Normal = 79   '节点高度
    ''' <summary>
    ''' Set only by PnlMiddle_DragEnter when it parks a provisional node next to a filler line.
    ''' While it is True, the other DragEnter handlers call MoveCoverDragNode to pull that node out
    ''' before inserting their own. The DragDrop handlers also test it to choose the commit path
    ''' when the drop lands on DragNode itself.
    ''' </summary>
    Public Shared EnterOtherMove As Boolean = False    '显示用，当代码对象进入另一个对象上时，又返回到本对象上，则需要把原来的代码对象移到此处
    ''' <summary>
    ''' Set by PnlLeft_DragLeave in place of removing the provisional node at once. The next
    ''' DragEnter, or the cleanup after DoDragDrop, calls MovePnlNoDeleteNode to remove it.
    ''' PnlLeft_DragEnter inserts nothing while this flag is True.
    ''' </summary>
    Public Shared PnlLeftLeaveNoDelete As Boolean = False

    ''' <summary>
    ''' Ordered children of an AND_S or OR_P node. For AND_S the order runs left to right along the
    ''' rung; for OR_P it runs top to bottom. Layout, LaddertoI and the first/last tests all read it
    ''' by position, so reordering it changes both the drawing and the emitted instructions.
    ''' </summary>
    <Browsable(False), Bindable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public Property PCNodeList As New List(Of PLC_Condition_Node)

    ''' <summary>
    ''' Leaf, AND_S or OR_P. It selects the placement rule in RecuTreeToL, the measuring rule in
    ''' SetXMaxNums/SetYMaxNums and the codes LaddertoI emits. Changing it on a node that already
    ''' has children changes how they are drawn at the next CreateLadder.
    ''' </summary>
    Public Property NodeType As Enum_NodeType
        Get
            Return _NodeType
        End Get
        Set(value As Enum_NodeType)
            _NodeType = value
        End Set
    End Property

    ''' <summary>
    ''' LaddertoI appends this after LblTop's text only on LD and LDNOT lines of tempStr; AND and OR
    ''' lines carry the label text alone. Filler nodes are given an empty name.
    ''' </summary>
    Public Property NodeName As String
        Get
            Return _NodeName
        End Get
        Set(value As String)
            _NodeName = value
        End Set
    End Property

    Private _NodeName As String

    Private _NodeDisplayType As Enum_NodeDisplayType
    Private _ParentNode As PLC_Condition_Node
    ''' <summary>
    ''' Computed by walking ParentNode links on every read. It therefore reflects re-parenting done
    ''' by CreateParentNode, DeleteMyself or MoveMyself immediately, with no cached value to
    ''' refresh.
    ''' </summary>
    <Browsable(False), Bindable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property RootNode As PLC_Condition_Node
        Get
            Return GetRootNode(Me)
        End Get
    End Property

    ''' <summary>
    ''' Reference test against the parent's first child. A root has no parent and reports False.
    ''' RecuTreeToL and LaddertoI only ask this of children, where it is well defined.
    ''' </summary>
    Public ReadOnly Property IsFirstNode As Boolean
        Get
            If ParentNode Is Nothing Then Return False
            Return Me Is ParentNode.PCNodeList(0)
        End Get
    End Property

    ''' <summary>
    ''' Same reference test against the parent's last child. A node that is its parent's only child
    ''' is both first and last; a root reports False.
    ''' </summary>
    Public ReadOnly Property IsLastNode As Boolean
        Get
            If ParentNode Is Nothing Then Return False
            Return Me Is ParentNode.PCNodeList(ParentNode.PCNodeList.Count - 1)
        End Get
    End Property
    ''' <summary>
    ''' Filler lines (Display_Line, Display_LineLast) return whatever was stored through the setter.
    ''' Tree nodes return the preceding sibling, or themselves when they are the first child.
    ''' RecuTreeToL relies on the sibling form to place each child next to the one before it. A tree
    ''' node must have a parent here, because ParentNode.PCNodeList is read.
    ''' </summary>
    <Browsable(False), Bindable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public Property PreviousNode As PLC_Condition_Node
        Get
            If Me.NodeDisplayType = Enum_NodeDisplayType.Display_Line Or Me.NodeDisplayType = Enum_NodeDisplayType.Display_LineLast Then Return _PreviousNode
            If Me.IsFirstNode Then Return Me
            Return ParentNode.PCNodeList(ParentNode.PCNodeList.IndexOf(Me) - 1)
        End Get
        Set(value As PLC_Condition_Node)
            _PreviousNode = value
        End Set
    End Property
    ''' <summary>
    ''' Goes one level down only: a composite returns its first child, not the first leaf below it.
    ''' RecuTreeToL uses FirstNode and LastNode of an OR_P to find the top rows of its first and
    ''' last branches for the vertical rails. On a composite with no children, indexing the empty
    ''' list throws ArgumentOutOfRangeException.
    ''' </summary>
    <Browsable(False), Bindable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property FirstNode As PLC_Condition_Node
        Get
            If NodeType = Enum_NodeType.Leaf Then Return Me
            Return PCNodeList(0)
        End Get
    End Property
    ''' <summary>
    ''' The one-level counterpart of FirstNode, returning the last child of a composite or the leaf
    ''' itself.
    ''' </summary>
    <Browsable(False), Bindable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property LastNode As PLC_Condition_Node
        Get
            If NodeType = Enum_NodeType.Leaf Then Return Me
            Return PCNodeList(PCNodeList.Count - 1)
        End Get
    End Property

    Public Property IsCopy As Boolean
        Get
            Return _IsCopy
        End Get
        Set(value As Boolean)
            _IsCopy = value
        End Set
    End Property

    Private _IsCopy As Boolean = True
    Private _NodeConditionType As Enum_NodeConditionType
    Private _NodePolarity As Enum_NodePolarity
    Private _NodeType As Enum_NodeType
    Private _RootNode As PLC_Condition_Node
    Private _MaxLeafNums As Byte
    Private _PreviousNode As PLC_Condition_Node

    ''' <summary>
    ''' A zero-size rectangle at the press point, recorded on mouse down. A rectangle of zero width
    ''' contains no point, so the first left-button MouseMove after a press starts a drag. MouseUp
    ''' resets it to Rectangle.Empty, which stops later moves from starting one.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Working-area origin captured when a drag starts. QueryContinueDrag subtracts it from the
    ''' cursor position before comparing with the form's desktop bounds.
    ''' </summary>
    Private screenOffset As Point

    Private RectDragLeave As Rectangle
    ''' <summary>
    ''' Set by RecuTreeToL when a leaf's computed cell differs from the one it held, and cleared
    ''' once the control has been moved. Leaves whose cell is unchanged keep their Location
    ''' untouched.
    ''' </summary>
    Private NeedMove As Boolean = False
    ''' <summary>
    ''' Pixel X where grid column 0 starts. It is computed as the right edge of the PLC_User_Head
    ''' only when a rung whose root is a single leaf is drawn. Composite trees reuse the last stored
    ''' value, and the value is shared across all instances and panels.
    ''' </summary>
    Public Shared tempPY As Double     '2018-2-28 修改了显示时的横向坐标计算方式
    ''' <summary>
    ''' Set by PnlRight_DragLeave and cleared by DragEnter on the picture, right, end and middle
    ''' panels. PnlLeft_DragLeave consumes a True value and returns without removing anything, and
    ''' PnlLeft_DragEnter inserts nothing while it is True.
    ''' </summary>
    Public Shared RightPnlLeave As Boolean

    ''' <summary>
    ''' On a filler line, this is the branch node whose row the filler extends; PnlMiddle and
    ''' PnlLast drops insert next to it. On a node inserted by PnlLeft_DragEnter, it is the node it
    ''' was inserted in front of, which is used to redraw once the provisional node is pulled out.
    ''' </summary>
    Public LineRelatedNode As PLC_Condition_Node

    ''' <summary>
    ''' On a filler, this is the first filler of the same run, which is the cell right after its
    ''' branch. PnlMiddle_DragEnter parks the provisional node at that location.
    ''' </summary>
    Public LineFirstNode As PLC_Condition_Node

    ''' <summary>
    ''' During a drag this holds the provisional node spliced in by a DragEnter, not the control
    ''' that started the drag. For a move, the original stays in place until the drop deletes it.
    ''' DragLeave handlers pull DragNode out with MoveMyself, and DragDrop handlers clear it.
    ''' </summary>
    Public Shared DragNode As PLC_Condition_Node    '当前拖着的节点
    ''' <summary>
    ''' Set by CopyNodeTo. After a Ctrl copy, the drop handlers reset the source's colour to Blank.
    ''' DragLeave and MouseMove compare against this field so that a copy does not act on its own
    ''' source.
    ''' </summary>
    Public CopyDragNodeSource As PLC_Condition_Node    '如果是复制的节点，则记录源节点地址
    Public NodeColor As Enum_NodeColor  '节点自身颜色

    Public Shared CurrentPNL As Panel
    Public Shared CurrentNode As PLC_Condition_Node
    ''' <summary>
    ''' Looked up by MiddleTreeToLadder from the panel being drawn. It holds the filler and rail
    ''' lists of the current render and of the previous one.
    ''' </summary>
    Public PLC_InfoClass As PLC_Information

    Public XMaxNums As Byte     '横向最大格子数
    Public YMaxNums As Byte     '纵向最大格子数
    ''' <summary>
    ''' Grid cell of the node in column and row units, set by the layout pass. The initial -1
    ''' differs from any computed cell, which is zero or more, so a new leaf is flagged NeedMove and
    ''' positioned on its first layout.
    ''' </summary>
    Public X0 As Integer = -1
    Public Y0 As Integer = -1

    ''' <summary>
    ''' Builds a leaf with Blank colour. Copies, fillers and move targets are created with this
    ''' constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        _NodeType = Enum_NodeType.Leaf
        NodeColor = Enum_NodeColor.Blank       '默认不选取
    End Sub

    ''' <summary>
    ''' Used for the AND_S and OR_P containers passed to CreateParentNode. NodeColor keeps its
    ''' default value here.
    ''' </summary>
    Public Sub New(ByVal value As Enum_NodeType)
        InitializeComponent()
        _NodeType = value
    End Sub

    ''' <summary>
    ''' The setter first restores the normal look: middle panel, both pictures, top label and side
    ''' panels visible, end panel hidden, width 101. It then adjusts per mode. Display_Line is a
    ''' bare horizontal filler. Display_Last is a normal cell plus the end panel at width 128.
    ''' Display_LineLast is a filler with the end panel.
    ''' </summary>
    <Description("节点显示类型(方式)")>
    Public Property NodeDisplayType As Enum_NodeDisplayType
        Get
            Return _NodeDisplayType
        End Get
        Set(value As Enum_NodeDisplayType)
            '将节点-根据类型设置显示方式
            PnlLast.Visible = False
            PnlMiddle.Visible = True
            Pic1.Visible = True
            Pic2.Visible = True
            LblTop.Visible = True
            PnlRight.Visible = True
            PnlLeft.Visible = True
            Me.Width = Len_Normal
            Select Case value
                Case Enum_NodeDisplayType.Display_Line
                    Pic1.Visible = False
                    Pic2.Visible = False
                    LblTop.Visible = False
                    PnlRight.Visible = False
                    PnlLeft.Visible = False
                    LblBottom.Visible = False
                Case Enum_NodeDisplayType.Display_Last
                    ' A failure while showing the end panel is swallowed, so the width change
                    ' below still runs.
                    Try
                        PnlLast.Visible = True
                    Catch ex As Exception

                    End Try
                    Me.Width = Len_Last
                Case Enum_NodeDisplayType.Display_LineLast
                    PnlLast.Visible = True
                    Pic1.Visible = False
                    Pic2.Visible = False
                    LblTop.Visible = False
                    PnlRight.Visible = False
                    PnlLeft.Visible = False
                    Me.Width = Len_Last
                    LblBottom.Visible = False
                Case Enum_NodeDisplayType.Display_Normal

            End Select

            _NodeDisplayType = value
        End Set

    End Property

    Public Property ParentNode As PLC_Condition_Node
        Get
            If _ParentNode Is Nothing = True Then Return Nothing
            Return _ParentNode
        End Get
        Set(value As PLC_Condition_Node)
            _ParentNode = value
        End Set
    End Property

    ''' <summary>
    ''' 判断两个节点是否是相同的（考虑到类调用方法不同）
    ''' </summary>
    Public Shared Operator =(ByVal Node1 As PLC_Condition_Node, ByVal Node2 As PLC_Condition_Node) As Boolean
        ' Object.Equals returns True when both operands are Nothing and False when only one is.
        ' Comparisons such as DragNode = Me therefore need no separate null test.
        Return Object.Equals(Node1, Node2)
    End Operator

    ''' <summary>
    ''' The exact negation of the = operator, with the same handling of Nothing.
    ''' </summary>
    Public Shared Operator <>(ByVal Node1 As PLC_Condition_Node, ByVal Node2 As PLC_Condition_Node) As Boolean
        Return Not Object.Equals(Node1, Node2)
    End Operator

    ''' <summary>
    ''' Stores the colour, then refreshes Pic1. The handlers below use Blue for a provisional node
    ''' during a drag and Red for the node that became current after a press or a drop.
    ''' </summary>
    Public Sub SetNodeColor(ByVal value As Enum_NodeColor)
        NodeColor = value
        SetPolarityAndColor(value)
    End Sub

    ''' <summary>
    ''' Chooses one of six contact images from colour and polarity. Any colour other than Red or
    ''' Blue falls through to the blank images. It does not change NodeColor, which is why
    ''' NodePolarity's setter can call it with the colour already stored.
    ''' </summary>
    Private Sub SetPolarityAndColor(ByVal value As Enum_NodeColor)
        Select Case value
            Case Enum_NodeColor.Red
                If _NodePolarity = Enum_NodePolarity.NormallyOpen Then
                    Pic1.Image = My.Resources.openRed
                Else
                    Pic1.Image = My.Resources.CloseRed
                End If

            Case Enum_NodeColor.Blue
                If _NodePolarity = Enum_NodePolarity.NormallyOpen Then
                    Pic1.Image = My.Resources.openBlue
                Else
                    Pic1.Image = My.Resources.CloseBlue
                End If

            Case Else
                If _NodePolarity = Enum_NodePolarity.NormallyOpen Then
                    Pic1.Image = My.Resources.openBlank
                Else
                    Pic1.Image = My.Resources.CloseBlank
                End If
        End Select
    End Sub


    ''' <summary>
    ''' Redraws the whole rung this node belongs to. This node must sit inside a Panel, because its
    ''' Parent is cast to one.
    ''' </summary>
    Public Sub CreateLadder()
        MiddleTreeToLadder(Me, CType(Me.Parent, Panel))
    End Sub

    ''' <summary>
    ''' The node passed only selects the tree, since MiddleTreeToLadder starts from value.RootNode;
    ''' any node of the same rung gives the same layout. When PS is given it replaces this control's
    ''' Parent as the target panel.
    ''' </summary>
    Public Sub CreateLadder(ByVal value As PLC_Condition_Node, Optional PS As Panel = Nothing)
        If PS Is Nothing Then
            MiddleTreeToLadder(value, CType(Me.Parent, Panel))
        Else
            MiddleTreeToLadder(value, PS)
        End If

    End Sub

    ''' <summary>
    ''' Depth-first flattening of the tree into instruction records. A block's first leaf opens it
    ''' with LD or LDNOT (logicType 0 or 1). Later leaves join with AND/ANDNOT (2/3) under AND_S or
    ''' OR/ORNOT (4/5) under OR_P. A composite child becomes its own block and, unless it comes
    ''' first, is closed by ORLD (7) or ANDLD (6). Example: AND_S[A, OR_P[B, C]] with C normally
    ''' closed yields LD A, LD B, ORNOT C, ANDLD, with ids 1 to 4.
    ''' </summary>
    Friend Shared Sub LaddertoI(ByVal RootNode As PLC_Condition_Node, ByRef PLCNodeList As List(Of _PlcNode))
        Dim tempCondition As _PlcNode
        Dim tempNodePara As _PlcParameter
        ' A rung that is a single leaf becomes one LD or LDNOT record, and nothing else is
        ' emitted.
        If RootNode.NodeType = Enum_NodeType.Leaf Then
            tempCondition = New _PlcNode
            tempCondition.id = PLCNodeList.Count + 1
            tempCondition.nodeType = 1
            If RootNode.NodePolarity = Enum_NodePolarity.NormallyOpen Then
                tempStr = tempStr & "LD " & RootNode.LblTop.Text
                tempCondition.logicType = 0
            Else
                tempStr = tempStr & "LDNOT " & RootNode.LblTop.Text
                tempCondition.logicType = 1
            End If

            tempStr = tempStr & RootNode.NodeName & vbCrLf
            ' The condition type's enum value is stored as a byte, and the parameter layout below
            ' depends on it. A condition type without a case here leaves parameters unset.
            tempCondition.action0 = CByte(RootNode.NodeConditionType)
            Select Case RootNode.NodeConditionType
                Case Enum_NodeConditionType.Flag
                    ' ReDim takes the upper bound, so parameters(0) gives one slot, (1) two, (2)
                    ' three and (3) four.
                    ReDim tempCondition.parameters(0)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = 0
                    tempNodePara.value = RootNode.Source
                    tempCondition.parameters(0) = tempNodePara
                Case Enum_NodeConditionType.Counter
                    ReDim tempCondition.parameters(0)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = 0
                    tempNodePara.value = RootNode.Counter
                    tempCondition.parameters(0) = tempNodePara
                Case Enum_NodeConditionType.Timer
                    ReDim tempCondition.parameters(0)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = 0
                    tempNodePara.value = RootNode.Timer
                    tempCondition.parameters(0) = tempNodePara
                ' CycleTimer stores the same Timer value as Timer; only action0 tells the two
                ' records apart.
                Case Enum_NodeConditionType.CycleTimer
                    ReDim tempCondition.parameters(0)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = 0
                    tempNodePara.value = RootNode.Timer
                    tempCondition.parameters(0) = tempNodePara
                ' Variable, Computation and ConfigSet share one three-parameter layout with
                ' Operator_ID in action1. They differ only in the type code of parameter 0: 0, 1
                ' or 2. Parameters 1 and 2 carry Value_1 and Value_2 with their own type codes.
                Case Enum_NodeConditionType.Variable
                    ReDim tempCondition.parameters(2)
                    tempCondition.action1 = RootNode.Operator_ID
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = 0
                    tempNodePara.value = RootNode.VariableNum
                    tempCondition.parameters(0) = tempNodePara
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.Value_1_Type
                    tempNodePara.value = RootNode.Value_1
                    tempCondition.parameters(1) = tempNodePara
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.Value_2_Type
                    tempNodePara.value = RootNode.Value_2
                    tempCondition.parameters(2) = tempNodePara
                Case Enum_NodeConditionType.Computation
                    ReDim tempCondition.parameters(2)
                    tempCondition.action1 = RootNode.Operator_ID
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = 1
                    tempNodePara.value = RootNode.VariableNum
                    tempCondition.parameters(0) = tempNodePara
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.Value_1_Type
                    tempNodePara.value = RootNode.Value_1
                    tempCondition.parameters(1) = tempNodePara
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.Value_2_Type
                    tempNodePara.value = RootNode.Value_2
                    tempCondition.parameters(2) = tempNodePara
                Case Enum_NodeConditionType.ConfigSet
                    ReDim tempCondition.parameters(2)
                    tempCondition.action1 = RootNode.Operator_ID
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = 2
                    tempNodePara.value = RootNode.VariableNum
                    tempCondition.parameters(0) = tempNodePara
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.Value_1_Type
                    tempNodePara.value = RootNode.Value_1
                    tempCondition.parameters(1) = tempNodePara
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.Value_2_Type
                    tempNodePara.value = RootNode.Value_2
                    tempCondition.parameters(2) = tempNodePara
                ' Four parameters in the order start hour, start minute, end hour, end minute,
                ' each paired with its own type code.
                Case Enum_NodeConditionType.Time
                    ReDim tempCondition.parameters(3)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.StartTime_Hour_Type
                    tempNodePara.value = RootNode.StartTime_Hour
                    tempCondition.parameters(0) = tempNodePara

                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.StartTime_Min_Type
                    tempNodePara.value = RootNode.StartTime_Min
                    tempCondition.parameters(1) = tempNodePara

                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.EndTime_Hour_Type
                    tempNodePara.value = RootNode.EndTime_Hour
                    tempCondition.parameters(2) = tempNodePara

                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.EndTime_Min_Type
                    tempNodePara.value = RootNode.EndTime_Min
                    tempCondition.parameters(3) = tempNodePara
                Case Enum_NodeConditionType.DayOfWeek
                    ReDim tempCondition.parameters(0)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.DayOfWeek_Type
                    tempNodePara.value = RootNode.DayOfWeek
                    tempCondition.parameters(0) = tempNodePara
                ' Two parameters, with the L value first and the H value second.
                Case Enum_NodeConditionType.DayOfMonth
                    ReDim tempCondition.parameters(1)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.DayOfMonth_L_Type
                    tempNodePara.value = RootNode.DayOfMonth_L
                    tempCondition.parameters(0) = tempNodePara
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.DayOfMonth_H_Type
                    tempNodePara.value = RootNode.DayOfMonth_H
                    tempCondition.parameters(1) = tempNodePara
                Case Enum_NodeConditionType.WeekInMonth
                    ReDim tempCondition.parameters(0)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.WeekInMonth_Type
                    tempNodePara.value = RootNode.WeekInMonth
                    tempCondition.parameters(0) = tempNodePara
                Case Enum_NodeConditionType.Month
                    ReDim tempCondition.parameters(0)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.Month_Type
                    tempNodePara.value = RootNode.Month
                    tempCondition.parameters(0) = tempNodePara
                Case Enum_NodeConditionType.Year
                    ReDim tempCondition.parameters(0)
                    tempNodePara = New _PlcParameter
                    tempNodePara.type = RootNode.Year_Type
                    tempNodePara.value = RootNode.Year
                    tempCondition.parameters(0) = tempNodePara
            End Select

            PLCNodeList.Add(tempCondition)
        Else
            ' Children are visited in list order, which is the order their instructions are
            ' emitted and combined.
            For Each tempNode As PLC_Condition_Node In RootNode.PCNodeList

                If tempNode.NodeType = Enum_NodeType.Leaf Then
                    Dim tempCondition2 As _PlcNode
                    Dim tempNodePara2 As _PlcParameter
                    tempCondition2 = New _PlcNode
                    ' Ids continue from the list's current length. Nested calls share the same
                    ' list, so numbering runs unbroken across the whole tree.
                    tempCondition2.id = PLCNodeList.Count + 1
                    tempCondition2.nodeType = 1

                    ' The first child of any composite opens a block regardless of the parent's
                    ' type. Its tempStr line also carries NodeName.
                    If tempNode.IsFirstNode = True Then
                        If tempNode.NodePolarity = Enum_NodePolarity.NormallyOpen Then
                            tempStr = tempStr & "LD " & tempNode.LblTop.Text
                            tempCondition2.logicType = 0
                        Else
                            tempStr = tempStr & "LDNOT " & tempNode.LblTop.Text
                            tempCondition2.logicType = 1
                        End If

                        tempStr = tempStr & tempNode.NodeName & vbCrLf

                    Else
                        ' A non-first leaf takes its join instruction from the parent's type. A
                        ' parent that is neither AND_S nor OR_P would leave logicType at its
                        ' default.
                        If tempNode.ParentNode.NodeType = Enum_NodeType.AND_S Then
                            If tempNode.NodePolarity = Enum_NodePolarity.NormallyOpen Then
                                tempStr = tempStr & "AND " & tempNode.LblTop.Text
                                tempCondition2.logicType = 2
                            Else
                                tempStr = tempStr & "ANDNOT " & tempNode.LblTop.Text
                                tempCondition2.logicType = 3
                            End If
                            tempStr = tempStr & vbCrLf

                        ElseIf tempNode.ParentNode.NodeType = Enum_NodeType.OR_P Then
                            If tempNode.NodePolarity = Enum_NodePolarity.NormallyOpen Then
                                tempStr = tempStr & "OR "
                                tempCondition2.logicType = 4
                            Else
                                tempStr = tempStr & "ORNOT "
                                tempCondition2.logicType = 5
                            End If
                            tempStr = tempStr & tempNode.LblTop.Text & vbCrLf

                        End If
                    End If

                    tempCondition2.action0 = CByte(tempNode.NodeConditionType)
                    Select Case tempNode.NodeConditionType
                        Case Enum_NodeConditionType.Flag
                            ReDim tempCondition2.parameters(0)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = 0
                            tempNodePara2.value = tempNode.Source
                            tempCondition2.parameters(0) = tempNodePara2
                        Case Enum_NodeConditionType.Counter
                            ReDim tempCondition2.parameters(0)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = 0
                            tempNodePara2.value = tempNode.Counter
                            tempCondition2.parameters(0) = tempNodePara2
                        Case Enum_NodeConditionType.Timer
                            ReDim tempCondition2.parameters(0)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = 0
                            tempNodePara2.value = tempNode.Timer
                            tempCondition2.parameters(0) = tempNodePara2
                        Case Enum_NodeConditionType.CycleTimer
                            ReDim tempCondition2.parameters(0)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = 0
                            tempNodePara2.value = tempNode.Timer
                            tempCondition2.parameters(0) = tempNodePara2
                        Case Enum_NodeConditionType.Variable
                            ReDim tempCondition2.parameters(2)
                            tempCondition2.action1 = tempNode.Operator_ID
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = 0
                            tempNodePara2.value = tempNode.VariableNum
                            tempCondition2.parameters(0) = tempNodePara2
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.Value_1_Type
                            tempNodePara2.value = tempNode.Value_1
                            tempCondition2.parameters(1) = tempNodePara2
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.Value_2_Type
                            tempNodePara2.value = tempNode.Value_2
                            tempCondition2.parameters(2) = tempNodePara2
                        Case Enum_NodeConditionType.Computation
                            ReDim tempCondition2.parameters(2)
                            tempCondition2.action1 = tempNode.Operator_ID
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = 1
                            tempNodePara2.value = tempNode.VariableNum
                            tempCondition2.parameters(0) = tempNodePara2
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.Value_1_Type
                            tempNodePara2.value = tempNode.Value_1
                            tempCondition2.parameters(1) = tempNodePara2
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.Value_2_Type
                            tempNodePara2.value = tempNode.Value_2
                            tempCondition2.parameters(2) = tempNodePara2
                        Case Enum_NodeConditionType.ConfigSet
                            ReDim tempCondition2.parameters(2)
                            tempCondition2.action1 = tempNode.Operator_ID
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = 2
                            tempNodePara2.value = tempNode.VariableNum
                            tempCondition2.parameters(0) = tempNodePara2
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.Value_1_Type
                            tempNodePara2.value = tempNode.Value_1
                            tempCondition2.parameters(1) = tempNodePara2
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.Value_2_Type
                            tempNodePara2.value = tempNode.Value_2
                            tempCondition2.parameters(2) = tempNodePara2
                        Case Enum_NodeConditionType.Time
                            ReDim tempCondition2.parameters(3)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.StartTime_Hour_Type
                            tempNodePara2.value = tempNode.StartTime_Hour
                            tempCondition2.parameters(0) = tempNodePara2

                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.StartTime_Min_Type
                            tempNodePara2.value = tempNode.StartTime_Min
                            tempCondition2.parameters(1) = tempNodePara2

                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.EndTime_Hour_Type
                            tempNodePara2.value = tempNode.EndTime_Hour
                            tempCondition2.parameters(2) = tempNodePara2

                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.EndTime_Min_Type
                            tempNodePara2.value = tempNode.EndTime_Min
                            tempCondition2.parameters(3) = tempNodePara2
                        Case Enum_NodeConditionType.DayOfWeek
                            ReDim tempCondition2.parameters(0)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.DayOfWeek_Type
                            tempNodePara2.value = tempNode.DayOfWeek
                            tempCondition2.parameters(0) = tempNodePara2
                        Case Enum_NodeConditionType.DayOfMonth
                            ReDim tempCondition2.parameters(1)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.DayOfMonth_L_Type
                            tempNodePara2.value = tempNode.DayOfMonth_L
                            tempCondition2.parameters(0) = tempNodePara2
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.DayOfMonth_H_Type
                            tempNodePara2.value = tempNode.DayOfMonth_H
                            tempCondition2.parameters(1) = tempNodePara2
                        Case Enum_NodeConditionType.WeekInMonth
                            ReDim tempCondition2.parameters(0)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.WeekInMonth_Type
                            tempNodePara2.value = tempNode.WeekInMonth
                            tempCondition2.parameters(0) = tempNodePara2
                        Case Enum_NodeConditionType.Month
                            ReDim tempCondition2.parameters(0)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.Month_Type
                            tempNodePara2.value = tempNode.Month
                            tempCondition2.parameters(0) = tempNodePara2
                        Case Enum_NodeConditionType.Year
                            ReDim tempCondition2.parameters(0)
                            tempNodePara2 = New _PlcParameter
                            tempNodePara2.type = tempNode.Year_Type
                            tempNodePara2.value = tempNode.Year
                            tempCondition2.parameters(0) = tempNodePara2
                    End Select

                    PLCNodeList.Add(tempCondition2)
                Else
                    ' Recursing first emits the complete child block. The combine record added
                    ' below therefore follows that block's last record.
                    LaddertoI(tempNode, PLCNodeList)
                    ' A composite first child needs no combine record, because its block is the
                    ' start of the parent's own block.
                    If Not tempNode.IsFirstNode Then
                        Dim tempCompare = New _PlcNode
                        tempCompare.id = PLCNodeList.Count + 1
                        tempCompare.nodeType = 1
                        ' An AND_S child is combined with ORLD (7) and any other composite child
                        ' with ANDLD (6). This matches a series group inside an OR_P and a
                        ' parallel group inside an AND_S.
                        If tempNode.NodeType = Enum_NodeType.AND_S Then
                            tempStr = tempStr & "ORLD " & vbCrLf
                            tempCompare.logicType = 7
                        Else
                            tempStr = tempStr & "ANDLD " & vbCrLf
                            tempCompare.logicType = 6
                        End If
                        PLCNodeList.Add(tempCompare)
                    End If

                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Full redraw of one rung in PS, with layout suspended for the whole pass. A rung whose root
    ''' is one leaf rebuilds the panel from scratch with a fresh PLC_User_Head. A composite tree is
    ''' laid out by RecuTreeToL, after which the lines of the previous render are swapped out. Both
    ''' paths end with CreateOUTLadder, so the output side is redrawn after the condition side.
    ''' </summary>
    Public Sub MiddleTreeToLadder(ByVal UNode As PLC_Condition_Node, ByVal PS As Panel)

        PS.SuspendLayout()
        PS.AutoSize = True

        Dim RootNode As PLC_Condition_Node
        RootNode = UNode.RootNode
        ' The root sets the grid origin, and RecuTreeToL derives every other cell from it.
        RootNode.X0 = 0
        RootNode.Y0 = 0

        PLC_InfoClass = PLC_Information.FindInfoClass(PS)
        ' Clearing only empties the lists. The previous render's controls are still listed in
        ' OldLineH and OldLineV and are removed after the new ones exist.
        PLC_InfoClass.HorizontalLineList.Clear()
        PLC_InfoClass.VerticalLineList.Clear()

        ' Single-leaf rung: every control is removed from the panel and the old heads are
        ' disposed. A new head is then added, its move picture is wired to the form's block mouse
        ' handlers, and the panel is stored in that picture's Tag.
        If RootNode.NodeType = Enum_NodeType.Leaf Then
            Dim OldHeads As New List(Of PLC_User_Head)
            For Each tempCtrl As Control In PS.Controls
                If TypeOf tempCtrl Is PLC_User_Head Then OldHeads.Add(CType(tempCtrl, PLC_User_Head))
            Next
            PS.Controls.Clear()
            For Each OldHead As PLC_User_Head In OldHeads
                OldHead.Dispose()
            Next

            Dim NewLPH As New PLC_User_Head

            PS.Controls.Add(NewLPH)
            AddHandler NewLPH.PicMove.MouseDown, AddressOf Frm_PLC.sharedFrmPLC.PLC_Block_MouseDown
            AddHandler NewLPH.PicMove.MouseMove, AddressOf Frm_PLC.sharedFrmPLC.PLC_Block_MouseMove
            AddHandler NewLPH.PicMove.MouseUp, AddressOf Frm_PLC.sharedFrmPLC.PLC_Block_MouseUp
            NewLPH.PicMove.Tag = PS
            ' The head's right edge becomes column 0. Because tempPY is shared, later composite
            ' layouts of any panel also start from this value.
            Dim pc = NewLPH.Location
            tempPY = CDbl(pc.X + NewLPH.Width)    '2018-2-28,在画顶上的线时，用往下滚动时的坐标，这个时候要扣除滚动条的高度，会导致不在同一行
            UNode.XMaxNums = 1
            UNode.YMaxNums = 1
            PS.Controls.Add(UNode)

            UNode.Location = New Point(CInt(tempPY), 0)
            ' Set after the node is in the panel, so the lone cell appears as a top-row cell with
            ' the end panel.
            UNode.NodeDisplayType = Enum_NodeDisplayType.Display_Last
            PLC_InfoClass.CreateOUTLadder()
            PS.ResumeLayout()
            PS.Refresh()
            Exit Sub
        End If

        ' RecuTreeToL places the leaves and fills HorizontalLineList and VerticalLineList with
        ' freshly created fillers and rails.
        RecuTreeToL(RootNode, PS)

        ' Rails are brought to the front so leaves and fillers placed during the pass do not cover
        ' them.
        For Each tempLine As Label In PLC_InfoClass.VerticalLineList
            tempLine.BringToFront()
        Next

        ' The previous render's fillers and rails are removed and disposed only now, after their
        ' replacements exist. The current lists are then kept as the old ones for the next redraw.
        ' Without this swap, stale lines would pile up in the panel with each redraw.
        For Each tempNode As PLC_Condition_Node In PLC_InfoClass.OldLineH
            PS.Controls.Remove(tempNode)
            tempNode.Dispose()
        Next

        For Each tempLine As Label In PLC_InfoClass.OldLineV
            PS.Controls.Remove(tempLine)
            tempLine.Dispose()
        Next

        PLC_InfoClass.OldLineH.Clear()
        PLC_InfoClass.OldLineV.Clear()
        PLC_InfoClass.OldLineH.AddRange(PLC_InfoClass.HorizontalLineList)
        PLC_InfoClass.OldLineV.AddRange(PLC_InfoClass.VerticalLineList)
        PLC_InfoClass.CreateOUTLadder()
        PS.ResumeLayout()
        PS.Refresh()
    End Sub

    ''' <summary>
    ''' Post-order layout of one composite. Each child gets its cell before its own children are
    ''' laid out, and the recursion measures the child last. This lets the next sibling be placed
    ''' right of it (AND_S) or below it (OR_P). Example, AND_S[A, OR_P[B, C], D] at (0, 0): A goes
    ''' to (0, 0); the OR_P to (1, 0), with B at (1, 0) and C at (1, 1), so it is 1 wide and 2 high;
    ''' D goes to (2, 0). The root then measures 3 by 2.
    ''' </summary>
    Private Sub RecuTreeToL(ByVal UNode As PLC_Condition_Node, ByVal PS As Panel)

        For Each tempNode As PLC_Condition_Node In UNode.PCNodeList

            ' The first child shares its parent's origin cell.
            If tempNode.IsFirstNode Then
                '==========当位数据从其他地方移过来时，如果从前后都相同的地位移过来时，其移动会被略过，导致显示与实际不符，故加入else判断
                If (tempNode.X0 <> tempNode.ParentNode.X0) Or (tempNode.Y0 <> tempNode.ParentNode.Y0) Then
                    If tempNode.NodeType = Enum_NodeType.Leaf Then
                        tempNode.NeedMove = True
                    End If
                End If
                tempNode.X0 = tempNode.ParentNode.X0
                tempNode.Y0 = tempNode.ParentNode.Y0

            Else
                ' In series, the child starts one previous-sibling width to the right, on the
                ' parent's row.
                If tempNode.ParentNode.NodeType = Enum_NodeType.AND_S Then
                    If (tempNode.X0 <> tempNode.PreviousNode.X0 + tempNode.PreviousNode.XMaxNums) Or (tempNode.Y0 <> tempNode.ParentNode.Y0) Then
                        If tempNode.NodeType = Enum_NodeType.Leaf Then
                            tempNode.NeedMove = True
                        End If
                    End If
                    tempNode.X0 = tempNode.PreviousNode.X0 + tempNode.PreviousNode.XMaxNums
                    tempNode.Y0 = tempNode.ParentNode.Y0

                Else
                    ' In parallel, the child starts one previous-sibling height lower. The test
                    ' uses the parent's column and the assignment uses the previous sibling's;
                    ' both are the same, because each parallel sibling received that column the
                    ' same way.
                    If (tempNode.X0 <> tempNode.ParentNode.X0) Or (tempNode.Y0 <> tempNode.PreviousNode.Y0 + tempNode.PreviousNode.YMaxNums) Then
                        If tempNode.NodeType = Enum_NodeType.Leaf Then
                            tempNode.NeedMove = True
                        End If
                    End If
                    tempNode.X0 = tempNode.PreviousNode.X0
                    tempNode.Y0 = tempNode.PreviousNode.Y0 + tempNode.PreviousNode.YMaxNums
                End If
            End If
            ' Only leaves are controls in the panel. A leaf flagged NeedMove is added to the panel
            ' if missing and moved to its cell's pixel position. Its mode is reset to normal, then
            ' switched to Display_Last when it sits on row 0, which shows the end panel.
            If tempNode.NodeType = Enum_NodeType.Leaf Then
                If tempNode.NeedMove = True Then
                    tempNode.NeedMove = False
                    If PS.Controls.Contains(tempNode) = False Then PS.Controls.Add(tempNode)

                    tempNode.Location = New Point(CInt(tempPY + tempNode.X0 * Len_Normal), (tempNode.Y0) * Height_Normal)
                End If
                If tempNode.NodeDisplayType <> Enum_NodeDisplayType.Display_Normal Then
                    tempNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal
                End If

                If tempNode.Y0 = 0 Then
                    tempNode.NodeDisplayType = Enum_NodeDisplayType.Display_Last
                End If

                tempNode.BringToFront()
                ' A leaf measures one cell. Setting that here keeps the parent's totals below
                ' correct.
                tempNode.XMaxNums = 1
                tempNode.YMaxNums = 1
            Else
                '如果是中继器节点，则不停的往下调用，直到到最后才结束
                RecuTreeToL(tempNode, PS)

            End If

        Next

        ' Measured only after every child has been placed and measured. The caller one level up
        ' reads these values to place this node's next sibling.
        UNode.SetXMaxNums()
        UNode.SetYMaxNums()

        ' Parallel branches narrower than the widest one are padded on their own row with filler
        ' nodes, so each branch reaches the right-hand rail. Example: OR_P[D, AND_S[B, E]] at (0,
        ' 0) is 2 wide and D is 1 wide. j runs from 1 to 1, and one filler goes to cell (1, 0);
        ' being on row 0, it becomes Display_LineLast.
        If UNode.NodeType = Enum_NodeType.OR_P Then

            Dim tempNode As PLC_Condition_Node
            For Each PCNode In UNode.PCNodeList

                If PCNode.XMaxNums < UNode.XMaxNums Then

                    Dim LastNode As PLC_Condition_Node = Nothing
                    ' j starts at the branch's own width, so the first filler takes the first
                    ' empty cell after the branch.
                    For j As Byte = PCNode.XMaxNums To UNode.XMaxNums - 1

                        ' Fillers are new controls on each call. They are tracked in
                        ' HorizontalLineList so that the next redraw disposes them.
                        tempNode = New PLC_Condition_Node
                        tempNode.NodeName = ""
                        tempNode.NodeDisplayType = Enum_NodeDisplayType.Display_Line
                        PS.Controls.Add(tempNode)
                        PLC_InfoClass.HorizontalLineList.Add(tempNode)

                        ' Filler j of a branch sits in cell (branch X0 + j, branch Y0).
                        tempNode.Location = New Point(CInt(tempPY + (PCNode.X0 + j) * Len_Normal), PCNode.Y0 * Height_Normal)
                        If PCNode.Y0 = 0 Then
                            tempNode.NodeDisplayType = Enum_NodeDisplayType.Display_LineLast

                        End If
                        tempNode.BringToFront()
                        ' The link back to the branch lets a drop on the filler insert next to
                        ' that branch.
                        tempNode.LineRelatedNode = PCNode

                        ' The first filler of the run is remembered, and each filler in the run
                        ' points to it through LineFirstNode.
                        If j = PCNode.XMaxNums Then
                            LastNode = tempNode
                        End If

                        tempNode.LineFirstNode = LastNode

                    Next

                End If
            Next

            ' Left rail of the parallel block: a 3-pixel black label in the block's first column.
            ' It starts 37.5 pixels into the first branch's top row, which CInt rounds to 38, and
            ' runs down to the last branch's top row. With the first branch on row 0 and the last
            ' on row 2, it is 158 pixels tall.
            Dim UpLine As New Label
            UpLine.BackColor = Color.Black
            UpLine.Width = 3
            PS.Controls.Add(UpLine)
            UpLine.Location = New Point(CInt(tempPY + UNode.FirstNode.X0 * Len_Normal), CInt(37.5 + UNode.FirstNode.Y0 * Height_Normal))
            UpLine.Height = CInt((UNode.LastNode.Y0 - UNode.FirstNode.Y0) * Height_Normal)
            UpLine.BringToFront()
            PLC_InfoClass.VerticalLineList.Add(UpLine)

            ' Right rail with the same top and height, shifted right by the block width in grid
            ' steps; for a 2-wide block that is 202 pixels.
            Dim DownLine As New Label
            DownLine.BackColor = Color.Black
            DownLine.Width = 3
            DownLine.Height = UpLine.Height
            PS.Controls.Add(DownLine)

            DownLine.Location = New Point(UpLine.Location.X + UNode.XMaxNums * Len_Normal, UpLine.Location.Y)
            PLC_InfoClass.VerticalLineList.Add(DownLine)

        End If
    End Sub

    ''' <summary>
    ''' Width in cells: a leaf is 1, a series group is the sum of its children's widths, and a
    ''' parallel group takes the widest child. Children must be measured first. For AND_S[A, OR_P[B,
    ''' C], D] this gives 1 + 1 + 1 = 3. A total above 255 makes CByte throw OverflowException.
    ''' </summary>
    Public Sub SetXMaxNums()
        Dim tempMax As Integer = 0
        If Me.NodeType = Enum_NodeType.Leaf Then
            XMaxNums = 1
            Exit Sub
        End If

        If Me.NodeType = Enum_NodeType.AND_S Then

            For Each node In PCNodeList
                tempMax = tempMax + node.XMaxNums
            Next
            XMaxNums = CByte(tempMax)
            Exit Sub
        End If
        If Me.NodeType = Enum_NodeType.OR_P Then
            For Each node In PCNodeList
                If tempMax < node.XMaxNums Then tempMax = node.XMaxNums
            Next
            XMaxNums = CByte(tempMax)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Height in rows, the dual of SetXMaxNums: a series group takes its tallest child and a
    ''' parallel group sums its children. In the same example the OR_P is 1 + 1 = 2 rows, and the
    ''' AND_S is max(1, 2, 1) = 2 rows.
    ''' </summary>
    Public Sub SetYMaxNums()
        Dim tempMax As Integer = 0
        If Me.NodeType = Enum_NodeType.Leaf Then
            YMaxNums = 1
            Exit Sub
        End If

        If Me.NodeType = Enum_NodeType.AND_S Then

            For Each node In PCNodeList
                If tempMax < node.YMaxNums Then tempMax = node.YMaxNums
            Next
            YMaxNums = CByte(tempMax)
            Exit Sub
        End If
        If Me.NodeType = Enum_NodeType.OR_P Then
            For Each node In PCNodeList
                tempMax = tempMax + node.YMaxNums
            Next
            YMaxNums = CByte(tempMax)
            Exit Sub
        End If
    End Sub

#Region "事件"
    ''' <summary>
    ''' The pictures are made drop targets when the control loads; their DragEnter and DragDrop
    ''' handlers fire only with AllowDrop set.
    ''' </summary>
    Private Sub PLC_User_Node_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Pic1.AllowDrop = True
        Pic2.AllowDrop = True
    End Sub

    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click, Pic2.Click

    End Sub

    ''' <summary>
    ''' Entering a contact picture inserts the dragged condition in parallel, as the next branch
    ''' after this node. Copy is preferred when both effects are allowed. For a copy the dropped
    ''' object itself is inserted. For a move, a new node made with CopyNodeTo is inserted, and the
    ''' original stays until the drop. The inserted node becomes DragNode and CurrentNode, turns
    ''' blue, and the rung is redrawn before the button is released.
    ''' </summary>
    Private Sub Pic1_DragEnter(sender As Object, e As DragEventArgs) Handles Pic1.DragEnter, Pic2.DragEnter
        Frm_PLC.sharedFrmPLC.PicLine.Visible = False
        RightPnlLeave = False       '进入到了下一个区域则恢复PNL的默认状态&&PnlLeft_DragDrop（则不进行所有Node的复位）
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) = False Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
            e.Effect = DragDropEffects.Copy
        Else
            If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
                Exit Sub
            End If
        End If

        ' A node left pending by PnlLeft_DragLeave is removed before anything new is inserted.
        If PnlLeftLeaveNoDelete = True Then MovePnlNoDeleteNode()

        Dim tempNode As PLC_Condition_Node
        tempNode = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)
        ' Dragging a node over itself changes nothing.
        If tempNode = Me Then Exit Sub

        If DragNode IsNot Nothing Then      '第一次显示

            ' Re-entering the provisional node itself must not insert a second one.
            If DragNode = Me Then Exit Sub
            If DragNode <> Me Then
                If EnterOtherMove = True Then
                    MoveCoverDragNode()
                End If
            End If
        End If

        If e.Effect = DragDropEffects.Copy Then
            ' With no parent or an AND_S parent, this node is first wrapped in a new OR_P in its
            ' own place, so the node inserted after it joins a parallel group. Under an OR_P
            ' parent the new node joins that group directly.
            If ParentNode Is Nothing Then
                '父节点为空，则创建一个新的父节点，将自己及拖进来的放进去
                CreateParentNode(New PLC_Condition_Node(Enum_NodeType.OR_P))
                InsertAfterNode(tempNode)
            Else
                If ParentNode.NodeType = Enum_NodeType.OR_P Then
                    InsertAfterNode(tempNode)
                ElseIf ParentNode.NodeType = Enum_NodeType.AND_S Then
                    CreateParentNode(New PLC_Condition_Node(Enum_NodeType.OR_P))
                    InsertAfterNode(tempNode)
                End If
            End If
            ' The control is added to this node's panel so that the layout pass can place it.
            Me.Parent.Controls.Add(tempNode)
            DragNode = tempNode
            DragNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal
            CurrentNode = DragNode
            CurrentNode.SetNodeColor(Enum_NodeColor.Blue)

            CreateLadder()
        ElseIf e.Effect = DragDropEffects.Move Then
            Dim tempNewNode As New PLC_Condition_Node
            tempNode.CopyNodeTo(tempNewNode)
            If ParentNode Is Nothing Then
                '父节点为空，则创建一个新的父节点，将自己及拖进来的放进去
                CreateParentNode(New PLC_Condition_Node(Enum_NodeType.OR_P))
                InsertAfterNode(tempNewNode)
            Else
                If ParentNode.NodeType = Enum_NodeType.OR_P Then
                    InsertAfterNode(tempNewNode)
                ElseIf ParentNode.NodeType = Enum_NodeType.AND_S Then
                    CreateParentNode(New PLC_Condition_Node(Enum_NodeType.OR_P))
                    InsertAfterNode(tempNewNode)
                End If
            End If
            Me.Parent.Controls.Add(tempNewNode)
            DragNode = tempNewNode
            DragNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal
            CurrentNode = tempNewNode
            CurrentNode.SetNodeColor(Enum_NodeColor.Blue)
            CreateLadder()
        End If
    End Sub

    ''' <summary>
    ''' Commits or cancels the provisional node. When the drop lands on DragNode itself, a node
    ''' pending from PnlMiddle is committed here and any other drop is ignored. Otherwise, a copy
    ''' dropped without Ctrl opens the condition dialog and is deleted unless it is confirmed. A
    ''' Ctrl copy only clears the source's highlight, and a move deletes the original control.
    ''' CurrentNode then turns red.
    ''' </summary>
    Private Sub Pic1_DragDrop(sender As Object, e As DragEventArgs) Handles Pic1.DragDrop, Pic2.DragDrop
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            Dim PLCUN As PLC_Condition_Node = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)

            If DragNode Is Me Then
                If EnterOtherMove = True Then
                    EnterOtherMove = False      '修改时有可能弹出窗口，所以要在重新修改时或※处恢复False
                    If CtrlPressFlag = False Then

                        Frm_PLC_Condition.EditNode = DragNode
                        Frm_PLC_Condition.ShowDialog()

                        If Frm_PLC_Condition.DialogResult <> Windows.Forms.DialogResult.OK Then
                            '删除节点
                            DragNode.DeleteMyself()
                            e.Effect = DragDropEffects.None

                        End If
                        Frm_PLC_Condition.Close()
                    Else
                        If DragNode IsNot Nothing Then
                            If DragNode.CopyDragNodeSource IsNot Nothing Then DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)

                        End If
                    End If

                    ' When the dialog was not confirmed, the effect is None and DeleteMyself has
                    ' already taken the node out of the tree, so nothing further is done.
                    If e.Effect <> DragDropEffects.Copy And e.Effect <> DragDropEffects.Move Then
                        Exit Sub
                    End If

                    ' For a move, the original is deleted only after the copy is committed. The
                    ' PLCUN IsNot Me test keeps the target from deleting itself.
                    If e.Effect = DragDropEffects.Move Then
                        If PLCUN IsNot Me Then
                            PLCUN.DeleteMyself()
                        End If
                    End If

                    CurrentNode.SetNodeColor(Enum_NodeColor.Red)
                    CurrentNode.CreateLadder()
                    DragNode = Nothing
                    Exit Sub
                Else
                    '当移动的节点在同一节点区域内松开按键时，不作任何修改
                    e.Effect = DragDropEffects.None
                    DragNode = Nothing
                    Exit Sub
                End If
            End If

            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If e.Effect = DragDropEffects.Copy Then
                    If CtrlPressFlag = False Then
                        Frm_PLC_Condition.EditNode = DragNode
                        Frm_PLC_Condition.ShowDialog()

                        If Frm_PLC_Condition.DialogResult <> Windows.Forms.DialogResult.OK Then
                            '删除节点
                            DragNode.DeleteMyself()
                            e.Effect = DragDropEffects.None
                        End If
                        Frm_PLC_Condition.Close()
                    Else
                        If DragNode IsNot Nothing Then
                            If DragNode.CopyDragNodeSource IsNot Nothing Then DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)
                        End If
                    End If

                ElseIf e.Effect = DragDropEffects.Move Then
                    If PLCUN IsNot Me Then
                        PLCUN.DeleteMyself()
                    End If
                End If
                CurrentNode.SetNodeColor(Enum_NodeColor.Red)

                Try     '物件摆放在最下层时，导致新增的一行超出可视范围，则滚动条向下滚动一行
                    If CurrentNode.Parent IsNot Nothing Then
                        ' Scrolls when the node's top lies within two node heights of the panel's
                        ' bottom. For a 79-pixel node in a 400-pixel panel, any Y above 242
                        ' triggers it. Errors here are swallowed.
                        If CurrentNode.Location.Y > CurrentNode.Parent.Height - CurrentNode.Height * 2 Then CommonFun.SetFLPMainVerticalScrollBottom(CurrentNode.Parent)
                    End If
                Catch ex As Exception

                End Try
            End If


            DragNode = Nothing
        End If
        ' Reset whether or not the data was a condition, so each drop ends the Ctrl-copy mode.
        CtrlPressFlag = False
    End Sub

    ''' <summary>
    ''' Leaving this picture takes the provisional node back out and redraws. That is skipped when
    ''' DragNode is this node, or when this node is the source of the copy being dragged without
    ''' Ctrl. And binds tighter than Or, so the test reads (DragNode Is Me) Or (source Is Me And not
    ''' Ctrl).
    ''' </summary>
    Private Sub Pic1_DragLeave(sender As Object, e As EventArgs) Handles Pic1.DragLeave, Pic2.DragLeave
        If DragNode IsNot Nothing Then      '第一次显示
            If DragNode Is Me = True Or DragNode.CopyDragNodeSource Is Me And CtrlPressFlag = False Then
            Else
                DragNode.MoveMyself()
                CreateLadder()
            End If
        End If

    End Sub

    Private Sub Pic1_DragOver(sender As Object, e As DragEventArgs) Handles PnlLast.DragOver, PnlMiddle.DragOver, PnlLeft.DragOver, PnlRight.DragOver, Pic1.DragOver, Pic2.DragOver

    End Sub

    ''' <summary>
    ''' Entering the right panel inserts the dragged condition in series right after this node. With
    ''' no parent or an OR_P parent, this node is first wrapped in a new AND_S; under an AND_S the
    ''' new node joins it. When neither Copy nor Move is allowed the method continues, but with the
    ''' effect None no node is inserted.
    ''' </summary>
    Private Sub PnlRight_DragEnter(sender As Object, e As DragEventArgs) Handles PnlRight.DragEnter
        Frm_PLC.sharedFrmPLC.PicLine.Visible = False
        RightPnlLeave = False       '进入到了下一个区域则恢复PNL的默认状态&&PnlLeft_DragDrop（则不进行所有Node的复位）
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) = False Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
            e.Effect = DragDropEffects.Copy
        Else
            If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        End If

        If PnlLeftLeaveNoDelete = True Then MovePnlNoDeleteNode()

        Dim tempNode As PLC_Condition_Node
        tempNode = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)
        If tempNode Is Me Then Exit Sub
        If DragNode IsNot Nothing Then      '第一次显示

            If DragNode Is Me = True Then Exit Sub
            If DragNode <> Me Then
                If EnterOtherMove = True Then
                    MoveCoverDragNode()
                End If
            End If
        End If

        If e.Effect = DragDropEffects.Copy Then
            If ParentNode Is Nothing Then
                '父节点为空，则创建一个新的父节点，将自己及拖进来的放进去
                CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                InsertAfterNode(tempNode)

            Else
                '有父节点，则创建一个新的父节点，将自己及拖进来的放进去
                If ParentNode.NodeType = Enum_NodeType.OR_P Then
                    CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                    InsertAfterNode(tempNode)
                ElseIf ParentNode.NodeType = Enum_NodeType.AND_S Then
                    InsertAfterNode(tempNode)
                End If

            End If
            Me.Parent.Controls.Add(tempNode)
            DragNode = tempNode
            DragNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal

            CurrentNode = DragNode
            CurrentNode.SetNodeColor(Enum_NodeColor.Blue)

            CreateLadder()

        ElseIf e.Effect = DragDropEffects.Move Then
            Dim tempNewNode As New PLC_Condition_Node
            tempNode.CopyNodeTo(tempNewNode)
            If ParentNode Is Nothing Then
                '父节点为空，则创建一个新的父节点，将自己及拖进来的放进去
                CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                InsertAfterNode(tempNewNode)
            Else
                If ParentNode.NodeType = Enum_NodeType.OR_P Then
                    CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                    InsertAfterNode(tempNewNode)
                ElseIf ParentNode.NodeType = Enum_NodeType.AND_S Then
                    InsertAfterNode(tempNewNode)
                End If

            End If
            Me.Parent.Controls.Add(tempNewNode)

            DragNode = tempNewNode
            DragNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal
            CurrentNode = tempNewNode
            CurrentNode.SetNodeColor(Enum_NodeColor.Blue)
            CreateLadder()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same commit rules as the picture drop. On the pending-middle path, the redraw
    ''' after the move comes from CurrentNode.CreateLadder. Unlike the picture drop, this handler
    ''' does not scroll the panel.
    ''' </summary>
    Private Sub PnlRight_DragDrop(sender As Object, e As DragEventArgs) Handles PnlRight.DragDrop
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            Dim PLCN As PLC_Condition_Node = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)

            If DragNode Is Me Then
                If EnterOtherMove = True Then
                    EnterOtherMove = False      '修改时有可能弹出窗口，所以要在重新修改时或※处恢复False
                    If CtrlPressFlag = False Then
                        Frm_PLC_Condition.EditNode = DragNode
                        Frm_PLC_Condition.ShowDialog()

                        If Frm_PLC_Condition.DialogResult <> Windows.Forms.DialogResult.OK Then
                            '删除节点
                            DragNode.DeleteMyself()
                            e.Effect = DragDropEffects.None

                        End If
                        Frm_PLC_Condition.Close()
                    Else
                        If DragNode IsNot Nothing Then
                            If DragNode.CopyDragNodeSource IsNot Nothing Then DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)
                        End If
                    End If

                    If e.Effect <> DragDropEffects.Copy And e.Effect <> DragDropEffects.Move Then
                        Exit Sub
                    End If

                    ' On this path the original is detached with MoveMyself and then disposed.
                    If e.Effect = DragDropEffects.Move Then
                        If PLCN IsNot Me Then
                            PLCN.MoveMyself()
                            PLCN.Dispose()
                        End If
                    End If

                    CurrentNode.SetNodeColor(Enum_NodeColor.Red)
                    CurrentNode.CreateLadder()
                    DragNode = Nothing
                    Exit Sub
                Else
                    '当移动的节点在同一节点区域内松开按键时，不作任何修改
                    e.Effect = DragDropEffects.None
                    DragNode = Nothing
                    Exit Sub
                End If
            End If

            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If e.Effect = DragDropEffects.Copy Then
                    If CtrlPressFlag = False Then
                        Frm_PLC_Condition.EditNode = DragNode
                        Frm_PLC_Condition.ShowDialog()
                        If Frm_PLC_Condition.DialogResult <> Windows.Forms.DialogResult.OK Then
                            '删除节点
                            DragNode.DeleteMyself()
                            e.Effect = DragDropEffects.None
                        End If
                        Frm_PLC_Condition.Close()
                    Else
                        If DragNode IsNot Nothing Then
                            If DragNode.CopyDragNodeSource IsNot Nothing Then DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)
                        End If
                    End If
                ElseIf e.Effect = DragDropEffects.Move Then
                    If PLCN IsNot Me Then PLCN.DeleteMyself()
                End If
                CurrentNode.SetNodeColor(Enum_NodeColor.Red)
            End If
            DragNode = Nothing
        End If
        CtrlPressFlag = False
    End Sub

    ''' <summary>
    ''' The flag is raised before anything else, so the left panel's DragLeave, if it fires next,
    ''' skips its own removal once.
    ''' </summary>
    Private Sub PnlRight_DragLeave(sender As Object, e As EventArgs) Handles PnlRight.DragLeave
        RightPnlLeave = True    '当其他PNL的DROP运行完毕了，再把RightPnlLeave=False
        If DragNode IsNot Nothing Then      '第一次显示
            If DragNode Is Me = True Or DragNode.CopyDragNodeSource Is Me And CtrlPressFlag = False Then
            Else
                DragNode.MoveMyself()
                CreateLadder()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The end panel accepts two kinds of data. An output node is inserted at the head of the
    ''' output list of the PLC_Information held in the panel's Tag, and the output side is redrawn.
    ''' A condition is placed in series with the whole rung, at its right end.
    ''' </summary>
    Private Sub PnlLast_DragEnter(sender As Object, e As DragEventArgs) Handles PnlLast.DragEnter

        Frm_PLC.sharedFrmPLC.PicLine.Visible = False

        RightPnlLeave = False       '进入到了下一个区域则恢复PNL的默认状态&&PnlLeft_DragDrop（则不进行所有Node的复位）
        If e.Data.GetDataPresent(GetType(PLC_OUT_Node)) Then
            '从OUT节点拖到此处，则复制一个节点
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            Else
                If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                    e.Effect = DragDropEffects.Move
                Else
                    e.Effect = DragDropEffects.None
                    Exit Sub
                End If
            End If

            Dim tempNode As PLC_OUT_Node
            tempNode = CType(e.Data.GetData(GetType(PLC_OUT_Node)), PLC_OUT_Node)

            ' The panel's Tag must hold this rung's PLC_Information for the cast to succeed.
            Dim PLCI As PLC_Information = CType(Me.Parent.Tag, PLC_Information)
            If e.Effect = DragDropEffects.Copy Then
                PLCI.InsertToOUTList(tempNode, 0)
                PLCI.CreateOUTLadder()
                tempNode.SetNodeColor(Enum_NodeColor.Blue)
                PLC_OUT_Node.DragNode = tempNode
                PLC_OUT_Node.CurrentOUT = tempNode
            Else
                ' For a move, a copy of the output is inserted; PnlLast_DragDrop later deletes the
                ' original.
                Dim tempNewNode As New PLC_OUT_Node
                tempNode.CopyNodeTo(tempNewNode)
                PLCI.InsertToOUTList(tempNewNode, 0)
                PLCI.CreateOUTLadder()
                PLC_OUT_Node.DragNode = tempNewNode
                PLC_OUT_Node.DragNode.SetNodeColor(Enum_NodeColor.Blue)
            End If
            Exit Sub

        ElseIf e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            Else
                If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                    e.Effect = DragDropEffects.Move
                Else
                    e.Effect = DragDropEffects.None
                End If
            End If

            If PnlLeftLeaveNoDelete = True Then MovePnlNoDeleteNode()

            Dim tempNode As PLC_Condition_Node
            tempNode = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)

            If tempNode Is Me Then Exit Sub
            If tempNode Is Me = False AndAlso DragNode IsNot Nothing Then
                If DragNode = Me Then
                    Exit Sub
                Else
                    If DragNode <> Me Then
                        If EnterOtherMove = True Then
                            MoveCoverDragNode()
                        End If
                    End If
                End If
            End If

            If e.Effect = DragDropEffects.Copy Then

                ' From a top-row leaf, a lone root leaf is wrapped in an AND_S. Otherwise the new
                ' node is appended as the last child of an AND_S root, or the root is wrapped in a
                ' new AND_S and the node added after it. Example: root OR_P[A, B] becomes
                ' AND_S[OR_P[A, B], new].
                If NodeDisplayType = Enum_NodeDisplayType.Display_Last Then
                    '父节点为空，则创建一个新的父节点，将自己及拖进来的放进去
                    If ParentNode Is Nothing Then
                        CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                        InsertAfterNode(tempNode)
                    Else
                        Dim R As PLC_Condition_Node
                        R = Me.RootNode
                        If R.NodeType = Enum_NodeType.AND_S Then
                            ' AddNode does not set the parent link, so it is set here first.
                            tempNode.ParentNode = R
                            R.AddNode(tempNode)
                        Else
                            R.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                            R.InsertAfterNode(tempNode)
                        End If
                    End If
                    Me.Parent.Controls.Add(tempNode)
                    DragNode = tempNode

                    DragNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal
                    CurrentNode = DragNode
                    CurrentNode.SetNodeColor(Enum_NodeColor.Blue)

                    CurrentNode.CreateLadder()
                    ' Sent behind the other cells. Top-row cells are 128 wide on a 101-pixel grid,
                    ' so this z-order decides which overlapping part is visible.
                    CurrentNode.SendToBack()
                ElseIf NodeDisplayType = Enum_NodeDisplayType.Display_LineLast Then

                    ' From a top-row filler, the same rules apply to the filler's branch. The node
                    ' is not laid out by a redraw; it is placed by hand one grid step right of
                    ' this filler, as a Display_Last cell on row 0.
                    If LineRelatedNode.ParentNode Is Nothing Then
                        LineRelatedNode.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                        LineRelatedNode.InsertAfterNode(tempNode)
                    Else
                        Dim R As PLC_Condition_Node
                        R = LineRelatedNode.RootNode

                        If R.NodeType = Enum_NodeType.AND_S Then
                            tempNode.ParentNode = R
                            R.AddNode(tempNode)
                        Else
                            R.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                            R.InsertAfterNode(tempNode)
                        End If
                    End If

                    Me.Parent.Controls.Add(tempNode)
                    DragNode = tempNode
                    CurrentNode = DragNode
                    CurrentNode.NodeDisplayType = Enum_NodeDisplayType.Display_Last
                    CurrentNode.SetNodeColor(Enum_NodeColor.Blue)
                    CurrentNode.Location = New Point(Me.Location.X + Len_Normal, 0)

                Else
                    MsgBox("error: PnlLast_DragDrop")
                End If
            ElseIf e.Effect = DragDropEffects.Move Then
                Dim tempNewNode As New PLC_Condition_Node
                tempNode.CopyNodeTo(tempNewNode)
                If NodeDisplayType = Enum_NodeDisplayType.Display_Last Then
                    If ParentNode Is Nothing Then
                        CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                        InsertAfterNode(tempNewNode)
                    Else
                        Dim R As PLC_Condition_Node
                        R = Me.RootNode
                        If R.NodeType = Enum_NodeType.AND_S Then
                            tempNewNode.ParentNode = R
                            R.AddNode(tempNewNode)
                        Else
                            R.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                            R.InsertAfterNode(tempNewNode)
                        End If
                    End If
                    Me.Parent.Controls.Add(tempNewNode)
                    DragNode = tempNewNode

                    DragNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal
                    CurrentNode = tempNewNode
                    CurrentNode.SetNodeColor(Enum_NodeColor.Blue)
                    CurrentNode.CreateLadder()
                    CurrentNode.SendToBack()
                ElseIf NodeDisplayType = Enum_NodeDisplayType.Display_LineLast Then
                    If LineRelatedNode.ParentNode Is Nothing Then
                        LineRelatedNode.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                        LineRelatedNode.InsertAfterNode(tempNewNode)
                    Else
                        Dim R As PLC_Condition_Node
                        R = LineRelatedNode.RootNode

                        If R.NodeType = Enum_NodeType.AND_S Then
                            tempNewNode.ParentNode = R
                            R.AddNode(tempNewNode)
                        Else
                            R.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                            R.InsertAfterNode(tempNewNode)
                        End If
                    End If
                    Me.Parent.Controls.Add(tempNewNode)

                    DragNode = tempNewNode
                    CurrentNode = tempNewNode
                    CurrentNode.SetNodeColor(Enum_NodeColor.Blue)
                    CurrentNode.NodeDisplayType = Enum_NodeDisplayType.Display_Last
                    CurrentNode.Location = New Point(Me.Location.X + Len_Normal, 0)
                End If
            End If
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' For output nodes, a move deletes and disposes the original and keeps the provisional copy as
    ''' the current output. A copy without Ctrl opens the output dialog and keeps the node only if
    ''' it is confirmed. For conditions, a node pending from PnlMiddle is committed without a
    ''' dialog; otherwise the rules of the other drops apply.
    ''' </summary>
    Private Sub PnlLast_DragDrop(sender As Object, e As DragEventArgs) Handles PnlLast.DragDrop
        If e.Data.GetDataPresent(GetType(PLC_OUT_Node)) Then
            Dim PLCO As PLC_OUT_Node = CType(e.Data.GetData(GetType(PLC_OUT_Node)), PLC_OUT_Node)

            If e.Effect = DragDropEffects.Move Then
                '一定是在本PNL区域内
                PLCO.DeleteMyself()
                PLCO.Dispose()
                PLC_OUT_Node.CurrentOUT = PLC_OUT_Node.DragNode
            Else
                If CtrlPressFlag = False Then
                    Frm_PLC_OUT.EditNode = PLCO
                    Frm_PLC_OUT.ShowDialog()
                    If Frm_PLC_OUT.DialogResult = Windows.Forms.DialogResult.OK Then
                        PLCO.SetNodeColor(Enum_NodeColor.Red)
                        PLC_OUT_Node.CurrentOUT = PLCO
                    Else
                        '取消新建节点
                        PLCO.DeleteMyself()
                        PLCO.Dispose()
                    End If
                    Frm_PLC_OUT.Close()
                Else
                    If PLC_OUT_Node.DragNode IsNot Nothing Then
                        If PLC_OUT_Node.DragNode.CopyDragNodeSource IsNot Nothing Then
                            PLC_OUT_Node.DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)
                        End If
                    End If
                End If
            End If
            ' Whichever output ended up current is shown red, including the copy kept after a
            ' move.
            If PLC_OUT_Node.CurrentOUT IsNot Nothing Then PLC_OUT_Node.CurrentOUT.SetNodeColor(Enum_NodeColor.Red)
            PLC_OUT_Node.DragNode = Nothing
            Exit Sub

        ElseIf e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            Dim PLCN As PLC_Condition_Node = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)
            '一定是在本PNL区域内
            If DragNode IsNot Nothing Then
                ' The pending-middle node is committed here without the condition dialog, and a
                ' moved original is only detached with MoveMyself.
                If DragNode Is Me And EnterOtherMove = True Then
                    EnterOtherMove = False
                    CurrentNode.SetNodeColor(Enum_NodeColor.Red)
                    If e.Effect = DragDropEffects.Move Then
                        If PLCN IsNot Me Then
                            PLCN.MoveMyself()
                        End If
                    End If
                    CurrentNode.CreateLadder()

                    DragNode = Nothing

                    Exit Sub
                End If
            End If
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If e.Effect = DragDropEffects.Copy Then
                    If CtrlPressFlag = False Then

                        Frm_PLC_Condition.EditNode = DragNode
                        Frm_PLC_Condition.ShowDialog()

                        If Frm_PLC_Condition.DialogResult <> Windows.Forms.DialogResult.OK Then
                            '删除节点
                            DragNode.DeleteMyself()
                            e.Effect = DragDropEffects.None

                        End If
                        Frm_PLC_Condition.Close()

                    Else
                        If DragNode IsNot Nothing Then
                            If DragNode.CopyDragNodeSource IsNot Nothing Then DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)
                        End If
                    End If

                ElseIf e.Effect = DragDropEffects.Move Then
                    If PLCN IsNot Me Then PLCN.DeleteMyself()
                End If
                CurrentNode.SetNodeColor(Enum_NodeColor.Red)
            End If
            DragNode = Nothing
        End If
        CtrlPressFlag = False
    End Sub

    ''' <summary>
    ''' With no condition being dragged, a provisional output node is removed. Otherwise the
    ''' provisional condition is pulled out and the rung redrawn, through this cell or, for a
    ''' top-row filler, through the filler's branch. Both sides of the Or test DragNode Is Me, so
    ''' the test reduces to that.
    ''' </summary>
    Private Sub PnlLast_DragLeave(sender As Object, e As EventArgs) Handles PnlLast.DragLeave
        If DragNode Is Nothing Then     '第一次显示=empty则是点击PIC1或PIC2，非EMPTY则可能是OUT节点
            If PLC_OUT_Node.DragNode IsNot Nothing Then
                '如果点击及释放发生在本picnode上，则indraglayoutpanel会=false，会删除掉OUTNODE，所以加了INDRAGLAYOUTPANEL=TRUE的判断
                PLC_OUT_Node.DragNode.DeleteMyself()
                PLC_OUT_Node.DragNode = Nothing
            End If
        Else
            If DragNode Is Me = True Or DragNode Is Me And CtrlPressFlag = False Then
            Else
                DragNode.MoveMyself()
                If NodeDisplayType = Enum_NodeDisplayType.Display_Last Then
                    CreateLadder()
                ElseIf NodeDisplayType = Enum_NodeDisplayType.Display_LineLast Then
                    LineRelatedNode.CreateLadder(LineRelatedNode, CType(Me.Parent, Panel))
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Only filler lines react here, and only the first enter of a drag acts, guarded by
    ''' EnterOtherMove. The new node is placed in series right after the filler's branch; with no
    ''' parent or an OR_P parent, the branch is wrapped in a new AND_S first. It is then parked on
    ''' screen without a redraw, and the full layout happens at the drop.
    ''' </summary>
    Private Sub PnlMiddle_DragEnter(sender As Object, e As DragEventArgs) Handles PnlMiddle.DragEnter
        Frm_PLC.sharedFrmPLC.PicLine.Visible = False
        RightPnlLeave = False       '进入到了下一个区域则恢复PNL的默认状态&&PnlLeft_DragDrop（则不进行所有Node的复位）
        If Me.NodeDisplayType <> Enum_NodeDisplayType.Display_Line And Me.NodeDisplayType <> Enum_NodeDisplayType.Display_LineLast Then Exit Sub
        ''有多重拖入的情况，限制拖入的类型
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) = False Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        '拖进来：是COPY还是MOVE;
        '如果是MOVE则，删节点，并自身更新；如果是COPY，自身更新
        If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
            e.Effect = DragDropEffects.Copy
        Else
            If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        End If

        If PnlLeftLeaveNoDelete = True Then MovePnlNoDeleteNode()

        Dim tempNode As PLC_Condition_Node
        tempNode = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)

        If EnterOtherMove = False Then      '只执行一次
            EnterOtherMove = True       '修改时有可能弹出窗口，所以要在修改后及※处恢复False

            If e.Effect = DragDropEffects.Copy Then
                '父节点为空，则创建一个新的父节点，将自己及拖进来的放进去
                If LineRelatedNode.ParentNode Is Nothing Then
                    LineRelatedNode.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                    LineRelatedNode.InsertAfterNode(tempNode)
                Else
                    If LineRelatedNode.ParentNode.NodeType = Enum_NodeType.OR_P Then
                        LineRelatedNode.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                        LineRelatedNode.InsertAfterNode(tempNode)
                    Else
                        ' When the branch already sits in an AND_S, the insert also requires this
                        ' filler's PreviousNode to have an AND_S parent. Otherwise nothing enters
                        ' the tree, although the node is still added to the panel and becomes
                        ' DragNode.
                        If Me.PreviousNode.ParentNode.NodeType = Enum_NodeType.AND_S Then
                            LineRelatedNode.InsertAfterNode(tempNode)
                        End If

                    End If
                End If

                Me.Parent.Controls.Add(tempNode)

                DragNode = tempNode
                DragNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal

                CurrentNode = DragNode
                CurrentNode.SetNodeColor(Enum_NodeColor.Blue)
                ' LineFirstNode is the cell right after the branch, so the parked node covers the
                ' start of the gap.
                DragNode.Location = LineFirstNode.Location
                DragNode.BringToFront()

            ElseIf e.Effect = DragDropEffects.Move Then
                Dim tempNewNode As New PLC_Condition_Node
                tempNode.CopyNodeTo(tempNewNode)
                If LineRelatedNode.ParentNode Is Nothing Then
                    LineRelatedNode.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                    LineRelatedNode.InsertAfterNode(tempNewNode)
                Else
                    If LineRelatedNode.ParentNode.NodeType = Enum_NodeType.OR_P Then
                        LineRelatedNode.CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                        LineRelatedNode.InsertAfterNode(tempNewNode)
                    Else
                        If Me.PreviousNode.ParentNode.NodeType = Enum_NodeType.AND_S Then
                            LineRelatedNode.InsertAfterNode(tempNewNode)
                        End If
                    End If
                End If
                Me.Parent.Controls.Add(tempNewNode)
                DragNode = tempNewNode
                DragNode.NodeDisplayType = Enum_NodeDisplayType.Display_Normal
                CurrentNode = tempNewNode
                CurrentNode.SetNodeColor(Enum_NodeColor.Blue)
                DragNode.Location = LineFirstNode.Location
                DragNode.BringToFront()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Commits the node inserted by PnlMiddle_DragEnter. A copy without Ctrl goes through the
    ''' condition dialog, and a move only detaches the original with MoveMyself. The rung is then
    ''' laid out. EnterOtherMove is left for the cleanup in Pic1_MouseMove to reset.
    ''' </summary>
    Private Sub PnlMiddle_DragDrop(sender As Object, e As DragEventArgs) Handles PnlMiddle.DragDrop
        If Me.NodeDisplayType = Enum_NodeDisplayType.Display_Line Or Me.NodeDisplayType = Enum_NodeDisplayType.Display_LineLast Then
            If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
                Dim tempNode As PLC_Condition_Node
                tempNode = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)

                '拖进来：是COPY还是MOVE;
                '如果是MOVE则，删节点，并自身更新；如果是COPY，自身更新
                If e.Effect = DragDropEffects.Copy Then
                    If CtrlPressFlag = False Then

                        Frm_PLC_Condition.EditNode = DragNode
                        Frm_PLC_Condition.ShowDialog()

                        If Frm_PLC_Condition.DialogResult <> Windows.Forms.DialogResult.OK Then
                            '删除节点
                            DragNode.DeleteMyself()
                            e.Effect = DragDropEffects.None

                        End If
                        Frm_PLC_Condition.Close()
                    Else
                        If DragNode IsNot Nothing Then
                            If DragNode.CopyDragNodeSource IsNot Nothing Then DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)

                        End If
                    End If
                End If
                If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                    If e.Effect = DragDropEffects.Move Then
                        '一定是在本PNL区域内的
                        tempNode.MoveMyself()
                    End If

                    ' Layout starts from the inserted node, never from this filler.
                    CurrentNode.CreateLadder(CurrentNode, CType(Me.Parent, Panel))
                End If
            End If

            ' Cleared only when this cell is a filler, whereas CtrlPressFlag below is reset in
            ' every case.
            DragNode = Nothing
        End If
        CtrlPressFlag = False
    End Sub

    Private Sub PnlMiddle_DragLeave(sender As Object, e As EventArgs) Handles PnlMiddle.DragLeave

    End Sub

    ''' <summary>
    ''' Entering the left panel inserts the dragged condition in series directly before this node.
    ''' The wrapping rules are the same as for the right panel, but InsertPreviousNode is used.
    ''' </summary>
    Private Sub PnlLeft_DragEnter(sender As Object, e As DragEventArgs) Handles PnlLeft.DragEnter
        MarkLine.Visible = False
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) = False Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
            e.Effect = DragDropEffects.Copy
        Else
            If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If

        End If


        ' While a deferred node is pending, or the cursor has just left a right panel, entering
        ' here inserts nothing.
        If RightPnlLeave = False And PnlLeftLeaveNoDelete = False Then
            Dim tempNode As PLC_Condition_Node
            tempNode = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)

            If tempNode Is Me = False Then
                If DragNode IsNot Nothing Then      '第一次显示
                    If DragNode Is Me = True Then
                        Exit Sub
                    Else
                        If DragNode <> Me Then
                            If EnterOtherMove = True Then
                                MoveCoverDragNode()

                            End If
                        End If
                    End If
                End If

                If e.Effect = DragDropEffects.Copy Then
                    If ParentNode Is Nothing Then
                        '父节点为空，则创建一个新的父节点，将自己及拖进来的放进去
                        CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                        InsertPreviousNode(tempNode)

                    Else
                        '有父节点，则创建一个新的父节点，将自己及拖进来的放进去
                        If ParentNode.NodeType = Enum_NodeType.OR_P Then
                            CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                            InsertPreviousNode(tempNode)
                        ElseIf ParentNode.NodeType = Enum_NodeType.AND_S Then
                            InsertPreviousNode(tempNode)
                        End If
                    End If
                    Me.Parent.Controls.Add(tempNode)
                    DragNode = tempNode
                    CurrentNode = DragNode
                    ' Recorded so that PnlLeft_DragLeave and MovePnlNoDeleteNode can redraw
                    ' through a node that stays in the tree after this one is pulled out.
                    CurrentNode.LineRelatedNode = Me
                    CurrentNode.SetNodeColor(Enum_NodeColor.Blue)

                    CreateLadder()

                ElseIf e.Effect = DragDropEffects.Move Then
                    Dim tempNewNode As New PLC_Condition_Node
                    tempNode.CopyNodeTo(tempNewNode)
                    If ParentNode Is Nothing Then
                        '父节点为空，则创建一个新的父节点，将自己及拖进来的放进去
                        CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                        InsertPreviousNode(tempNewNode)
                    Else
                        If ParentNode.NodeType = Enum_NodeType.OR_P Then
                            CreateParentNode(New PLC_Condition_Node(Enum_NodeType.AND_S))
                            InsertPreviousNode(tempNewNode)
                        ElseIf ParentNode.NodeType = Enum_NodeType.AND_S Then
                            InsertPreviousNode(tempNewNode)
                        End If
                    End If
                    Me.Parent.Controls.Add(tempNewNode)
                    DragNode = tempNewNode
                    CurrentNode = tempNewNode
                    CurrentNode.LineRelatedNode = Me
                    CurrentNode.SetNodeColor(Enum_NodeColor.Blue)
                    CreateLadder()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same commit rules as the other drops. In the general path the dialog opens only
    ''' for a copy without Ctrl. Every other case, a move included, takes the Else branch, which
    ''' resets the colour of the node the provisional copy was made from.
    ''' </summary>
    Private Sub PnlLeft_DragDrop(sender As Object, e As DragEventArgs) Handles PnlLeft.DragDrop
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            Dim PLCN As PLC_Condition_Node = CType(e.Data.GetData(GetType(PLC_Condition_Node)), PLC_Condition_Node)

            If DragNode Is Me And EnterOtherMove = True Then
                EnterOtherMove = False      '修改时有可能弹出窗口，所以要在重新修改时或※处恢复False
                If CtrlPressFlag = False Then
                    Frm_PLC_Condition.EditNode = DragNode
                    Frm_PLC_Condition.ShowDialog()

                    If Frm_PLC_Condition.DialogResult <> Windows.Forms.DialogResult.OK Then
                        '删除节点
                        DragNode.DeleteMyself()
                        e.Effect = DragDropEffects.None

                    End If
                    Frm_PLC_Condition.Close()

                Else
                    If DragNode IsNot Nothing Then
                        If DragNode.CopyDragNodeSource IsNot Nothing Then DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)

                    End If
                End If

                If e.Effect <> DragDropEffects.Copy And e.Effect <> DragDropEffects.Move Then
                    Exit Sub
                End If

                If e.Effect = DragDropEffects.Move Then
                    If PLCN IsNot Me Then
                        PLCN.MoveMyself()
                    End If
                End If

                CurrentNode.SetNodeColor(Enum_NodeColor.Red)    '鼠标移入本区域时，显示蓝色；离开时，显示红色（画错了）
                CurrentNode.CreateLadder()
                DragNode = Nothing
                Exit Sub
            End If

            If e.Effect = DragDropEffects.Copy AndAlso CtrlPressFlag = False Then
                Frm_PLC_Condition.EditNode = DragNode
                Frm_PLC_Condition.ShowDialog()

                If Frm_PLC_Condition.DialogResult <> Windows.Forms.DialogResult.OK Then
                    '删除节点
                    DragNode.DeleteMyself()
                    e.Effect = DragDropEffects.None

                End If
                Frm_PLC_Condition.Close()
            Else
                If DragNode IsNot Nothing Then
                    If DragNode.CopyDragNodeSource IsNot Nothing Then DragNode.CopyDragNodeSource.SetNodeColor(Enum_NodeColor.Blank)

                End If
            End If

            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If e.Effect = DragDropEffects.Move Then
                    If PLCN IsNot Me Then
                        PLCN.DeleteMyself()
                    End If
                End If
                CurrentNode.SetNodeColor(Enum_NodeColor.Red)
            End If
            DragNode = Nothing
        End If
        CtrlPressFlag = False
    End Sub

    ''' <summary>
    ''' A True RightPnlLeave is consumed and nothing else happens. When the cell being left is
    ''' DragNode itself and no middle insert is pending, the provisional node is removed and the
    ''' rung redrawn through the node it was inserted before. When DragNode is another node not
    ''' copied from this one, removal is deferred by raising PnlLeftLeaveNoDelete.
    ''' </summary>
    Private Sub PnlLeft_DragLeave(sender As Object, e As EventArgs) Handles PnlLeft.DragLeave
        If RightPnlLeave = True Then
            '鼠标从右边的PNL按下时，会离开MIDDLE、LEFT的PNL，此时要运行DragLeave事件，显示代码
            RightPnlLeave = False
            Exit Sub
        End If

        If DragNode Is Nothing = False Then
            If DragNode Is Me = True Then
                '由于离开了区域后再进入本区域时Enter事件运行比Leave慢，加入判断，所以不能判断是否在本区域内
                If EnterOtherMove = False Then

                    PnlLeftLeaveNoDelete = False
                    DragNode.MoveMyself()
                    CurrentNode.LineRelatedNode.CreateLadder()
                End If
            ElseIf DragNode.CopyDragNodeSource IsNot Me Then
                PnlLeftLeaveNoDelete = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the press point for the drag threshold, then makes this node current and red. A
    ''' press at exactly (0, 0) yields a rectangle equal to Rectangle.Empty, so no drag starts from
    ''' that point.
    ''' </summary>
    Private Sub Pic2_MouseDown(sender As Object, e As MouseEventArgs) Handles Pic1.MouseDown, Pic2.MouseDown
        Dim dragSize As Size = New Size(0, 0)
        Me.dragBoxFromMouseDown = New Rectangle(New Point(CInt(e.X - dragSize.Width / 2), CInt(e.Y - dragSize.Height / 2)), dragSize)
        SetCurrentNodeNothing()     '只进行当前块的设置（如果设置没有则只把背景进行处理）
        CurrentNode = Me
        CurrentNode.SetNodeColor(Enum_NodeColor.Red)
    End Sub

    ''' <summary>
    ''' Starts a drag on the first left-button move after a press. DoDragDrop blocks until the drag
    ''' ends, so every DragEnter, DragLeave and DragDrop of the drag runs inside that call. A Ctrl
    ''' drag offers a new copy with Copy only, and a plain drag offers this control with Move only.
    ''' </summary>
    Private Sub Pic1_MouseMove(sender As Object, e As MouseEventArgs) Handles Pic1.MouseMove, Pic2.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If Me.dragBoxFromMouseDown <> Rectangle.Empty Then
                If Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                    '2018.8.13-解决总报错的问题
                    If Not CurrentNode Is Nothing Then
                        If Not CurrentNode.CopyDragNodeSource Is Nothing Then
                            ' While the current node is a copy made from this node, this node does
                            ' not start another drag.
                            If CurrentNode.CopyDragNodeSource Is Me Then Exit Sub
                        End If
                    End If
                    ' The Try body is empty, so the Finally block runs as ordinary sequential
                    ' code.
                    Try
                    Finally
                        Me.screenOffset = SystemInformation.WorkingArea.Location
                        If CtrlPressFlag = True Then
                            Dim tempNewNode As New PLC_Condition_Node
                            Me.CopyNodeTo(tempNewNode)
                            ' A result of None (0) means nothing accepted the copy. Any pending
                            ' middle insert is pulled out and the unused copy is disposed.
                            If Me.DoDragDrop(tempNewNode, DragDropEffects.Copy) = 0 Then
                                If EnterOtherMove = True Then
                                    MoveCoverDragNode()
                                End If
                                EnterOtherMove = False
                                DragNode = Nothing
                                If tempNewNode IsNot Nothing Then tempNewNode.Dispose()
                            End If
                        Else
                            If Me.DoDragDrop(Me, DragDropEffects.Move) = 0 Then
                                '如果把一个节点拖到另一个节点后原路径返回，而未终止，只是鼠标从本区域移除来再移进去的话，
                                '还在执行enter，此时敲一下sho w对话框，会执行-执行完enter计时器，enter功能自动完成，此处继续执行，则会执行2次转位，就会有错了
                                '所以在此处加入判断，如果未终止，则把之前转位移除
                                If EnterOtherMove = True Then
                                    MoveCoverDragNode()
                                End If
                                '未终止，如果鼠标移动太快，在节点定时器未从本区域移除来，按下立刻移到另外的PNL后，定时器数值不会变，此时敲一下鼠标松开，多选一句
                                'leftnodelayoutpanel_dragdrop会运行的，导致代码又移动过来了至此原节点又显示，恢复到未移动状态
                                If PnlLeftLeaveNoDelete = True Then
                                    MovePnlNoDeleteNode()
                                End If
                            End If
                        End If
                        ' Once DoDragDrop returns, DragNode and the three drag flags are reset,
                        ' whether or not the drop was accepted.
                        DragNode = Nothing
                        EnterOtherMove = False
                        RightPnlLeave = False
                        PnlLeftLeaveNoDelete = False
                    End Try

                End If
            End If
        End If
    End Sub

    Private Sub Pic1_MouseUp(sender As Object, e As MouseEventArgs) Handles Pic1.MouseUp, Pic2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
        CtrlPressFlag = False
    End Sub

    ''' <summary>
    ''' The cursor is shifted by the working-area origin saved in screenOffset before it is compared
    ''' with DesktopBounds. With a working area at (0, 40), a cursor at screen Y 30 is compared as
    ''' -10.
    ''' </summary>
    Private Sub Pic1_QueryContinueDrag(sender As Object, e As QueryContinueDragEventArgs) Handles Pic1.QueryContinueDrag, Pic2.QueryContinueDrag
        Dim pb As PictureBox = CType(sender, PictureBox)
        If pb IsNot Nothing Then
            Dim f As Form = pb.FindForm()
            '如果鼠标指针位于窗体外，则取消拖放操作   
            If Control.MousePosition.X - Me.screenOffset.X < f.DesktopBounds.Left _
                Or Control.MousePosition.X - Me.screenOffset.X > f.DesktopBounds.Right _
               Or Control.MousePosition.Y - Me.screenOffset.Y < f.DesktopBounds.Top _
               Or Control.MousePosition.Y - Me.screenOffset.Y > f.DesktopBounds.Bottom Then
                e.Action = DragAction.Cancel
            End If

        End If
    End Sub

    ''' <summary>
    ''' Clicking any part of the cell other than the pictures calls SetGridBackground with this
    ''' cell's panel.
    ''' </summary>
    Private Sub Other_Click(sender As Object, e As EventArgs) Handles Me.Click, PnlLast.Click, PnlRight.Click, PnlLeft.Click, PnlMiddle.Click, LblTop.Click, LblBottom.Click
        SetGridBackground(CType(Me.Parent, Panel))
    End Sub

#End Region

#Region "功能型私有函数"

    ''' <summary>
    ''' Follows ParentNode links until reaching a node without a parent; called on a root, it
    ''' returns the node itself.
    ''' </summary>
    Private Function GetRootNode(ByVal node As PLC_Condition_Node) As PLC_Condition_Node
        Dim tempNode As PLC_Condition_Node = node
        Do Until tempNode.ParentNode Is Nothing
            tempNode = tempNode.ParentNode
        Loop
        Return tempNode
    End Function

    ''' <summary>
    ''' Appends without setting value.ParentNode. Callers set that link themselves, as
    ''' PnlLast_DragEnter and CreateParentNode do.
    ''' </summary>
    Public Sub AddNode(ByVal value As PLC_Condition_Node)
        PCNodeList.Add(value)
    End Sub

    ''' <summary>
    ''' Removing a node that is not a child does nothing, and that node's ParentNode is left
    ''' unchanged.
    ''' </summary>
    Public Sub DeleteNode(ByVal value As PLC_Condition_Node)
        If PCNodeList.Contains(value) Then
            PCNodeList.Remove(value)
            value.ParentNode = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Removes this node from the tree and disposes it, dissolving a parent that would be left with
    ''' one child. A root removes its whole panel from the panel's container. A parent with two
    ''' children is dissolved, and the remaining child takes its place. A parent with more children
    ''' just loses this one. Each case with a parent redraws the rung before disposing this node.
    ''' </summary>
    Public Sub DeleteMyself()

        If Me.ParentNode Is Nothing Then
            '根节点要删除，则不需要转换节点,即:1
            Me.Parent.Parent.Controls.Remove(Me.Parent)
            Me.Dispose()

        Else
            If ParentNode.PCNodeList.Count = 2 Then
                ' Example: root AND_S[A, B] loses B, so A becomes a root leaf and the rung is
                ' redrawn as a single cell.
                If ParentNode.ParentNode Is Nothing Then
                    ''父节点为根节点，2个叶节点时删一个节点,2
                    Dim tempNode = ParentNode
                    tempNode.DeleteNode(Me)

                    Dim stayNode = tempNode.PCNodeList(0)
                    stayNode.ParentNode = Nothing

                    stayNode.CreateLadder(stayNode, CType(Me.Parent, Panel))
                    tempNode.Dispose()
                    Me.Dispose()

                Else
                    ''父节点不为根节点，2个叶节点时删一个节点,4
                    Dim tempNode = ParentNode
                    tempNode.DeleteNode(Me)

                    Dim stayNode = tempNode.PCNodeList(0)
                    ' Example: AND_S[A, OR_P[B, C]] losing C becomes AND_S[A, B]. A composite
                    ' survivor has its children spliced in at the parent's index, so AND_S[A,
                    ' OR_P[B, AND_S[D, E]]] losing B becomes AND_S[A, D, E]. This holds because
                    ' the insert handlers keep AND_S and OR_P levels alternating.
                    If stayNode.NodeType = Enum_NodeType.Leaf Then
                        stayNode.ParentNode = tempNode.ParentNode
                        tempNode.ParentNode.PCNodeList(tempNode.ParentNode.PCNodeList.IndexOf(tempNode)) = stayNode
                    Else
                        For Each newNode In stayNode.PCNodeList
                            '把中继器节点替代父节点的所有子节点，再把中继器节点的所有子节点插入到父节点的上一节点后面，删除父节点
                            newNode.ParentNode = tempNode.ParentNode
                        Next
                        tempNode.ParentNode.PCNodeList.InsertRange(tempNode.ParentNode.PCNodeList.IndexOf(tempNode), stayNode.PCNodeList)
                        tempNode.ParentNode.PCNodeList.Remove(tempNode)
                        stayNode.Dispose()
                    End If


                    ' The redraw goes through the grandparent, which is still in the tree, before
                    ' the dissolved parent is disposed.
                    tempNode.ParentNode.CreateLadder(tempNode.ParentNode, CType(Me.Parent, Panel))
                    tempNode.Dispose()
                    Me.Dispose()
                End If

            Else
                '父节点不为根节点，3个或更多的叶节点时删一个节点，332
                Dim tempNode = ParentNode
                tempNode.DeleteNode(Me)
                ' Drawn from the first remaining sibling; because layout starts at the root, any
                ' node still in the tree gives the same result.
                tempNode.PCNodeList(0).CreateLadder(tempNode.PCNodeList(0), CType(Me.Parent, Panel))
                Me.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Performs the same tree changes as DeleteMyself, but keeps this node alive for reuse and
    ''' redraws nothing, so callers redraw afterwards. The control is removed from its panel first.
    ''' For a root, its whole panel is removed from its container.
    ''' </summary>
    Public Sub MoveMyself()

        If Me.ParentNode Is Nothing Then
            '根节点要删除，则不需要转换节点,即:1
            Me.Parent.Parent.Controls.Remove(Me.Parent)

        Else

            Me.Parent.Controls.Remove(Me)

            If ParentNode.PCNodeList.Count = 2 Then
                If ParentNode.ParentNode Is Nothing Then
                    ''父节点为根节点，2个叶节点时删一个节点,2
                    Dim tempNode = ParentNode
                    tempNode.DeleteNode(Me)

                    Dim stayNode = tempNode.PCNodeList(0)
                    stayNode.ParentNode = Nothing

                    tempNode.Dispose()
                Else
                    ''父节点不为根节点，2个叶节点时删一个节点,4
                    Dim tempNode = ParentNode
                    tempNode.DeleteNode(Me)

                    Dim stayNode = tempNode.PCNodeList(0)
                    If stayNode.NodeType = Enum_NodeType.Leaf Then
                        stayNode.ParentNode = tempNode.ParentNode
                        tempNode.ParentNode.PCNodeList(tempNode.ParentNode.PCNodeList.IndexOf(tempNode)) = stayNode
                    Else
                        For Each newNode In stayNode.PCNodeList
                            '把中继器节点替代父节点的所有子节点，再把中继器节点的所有子节点插入到父节点的上一节点后面，删除父节点
                            newNode.ParentNode = tempNode.ParentNode
                        Next
                        tempNode.ParentNode.PCNodeList.InsertRange(tempNode.ParentNode.PCNodeList.IndexOf(tempNode), stayNode.PCNodeList)
                        tempNode.ParentNode.PCNodeList.Remove(tempNode)
                        stayNode.Dispose()
                    End If
                    tempNode.Dispose()
                End If

            Else
                '父节点不为根节点，3个或更多的叶节点时删一个节点，332
                ParentNode.DeleteNode(Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies labels, name, display mode and all condition settings into NewNode, and records this
    ''' node as the copy source. Tree links, grid cell and colour are not copied, so the result is a
    ''' free leaf. NodeDisplayType, NodeConditionType and NodePolarity go through their setters,
    ''' which also set NewNode's visibility and images.
    ''' </summary>
    Public Sub CopyNodeTo(ByRef NewNode As PLC_Condition_Node)
        Dim tempNode As PLC_Condition_Node = NewNode
        tempNode.CopyDragNodeSource = Me
        tempNode.LblTop.Text = LblTop.Text
        tempNode.LblBottom.Text = LblBottom.Text
        tempNode.NodeName = NodeName
        tempNode.NodeDisplayType = NodeDisplayType
        tempNode.NodeConditionType = NodeConditionType
        tempNode.NodePolarity = NodePolarity
        tempNode.Source = Source

        tempNode.Counter = Counter
        tempNode.Timer = Timer
        tempNode.Operator_Value1 = Operator_Value1
        tempNode.Operator_Value2 = Operator_Value2
        tempNode.StartTime_Hour = StartTime_Hour
        tempNode.StartTime_Hour_Type = StartTime_Hour_Type
        tempNode.StartTime_Hour = StartTime_Hour
        tempNode.StartTime_Min_Type = StartTime_Min_Type
        tempNode.StartTime_Min = StartTime_Min
        tempNode.EndTime_Hour_Type = EndTime_Hour_Type
        tempNode.EndTime_Hour = EndTime_Hour
        tempNode.EndTime_Min_Type = EndTime_Min_Type
        tempNode.EndTime_Min = EndTime_Min
        tempNode.DayOfWeek_Type = DayOfWeek_Type
        tempNode.DayOfWeek = DayOfWeek
        tempNode.DayOfMonth_L_Type = DayOfMonth_L_Type
        tempNode.DayOfMonth_L = DayOfMonth_L
        tempNode.DayOfMonth_H_Type = DayOfMonth_H_Type
        tempNode.DayOfMonth_H = DayOfMonth_H
        tempNode.WeekInMonth_Type = WeekInMonth_Type
        tempNode.WeekInMonth = WeekInMonth
        tempNode.Month_Type = Month_Type
        tempNode.Month = Month
        tempNode.Year_Type = Year_Type
        tempNode.Year = Year
        tempNode.Buttons = Buttons
        tempNode.VariableNum = VariableNum
        tempNode.Operator_ID = Operator_ID
        tempNode.Value_1 = Value_1
        tempNode.Value_2 = Value_2
        tempNode.Value_1_Type = Value_1_Type
        tempNode.Value_2_Type = Value_2_Type
    End Sub

    ''' <summary>
    ''' Puts newNode in this node's place and makes this node newNode's only child, so a following
    ''' InsertAfterNode or InsertPreviousNode creates a two-member group. Example: under AND_S[A,
    ''' B], B.CreateParentNode(OR_P) gives AND_S[A, OR_P[B]]. If the parent does not list this node,
    ''' nothing changes.
    ''' </summary>
    Public Sub CreateParentNode(ByVal newNode As PLC_Condition_Node)
        '创建父节点,把自己加为新节点的子节点，把新节点插入到原父节点的子节点列表中的本节点的位置，并把自己从原父节点的子节点中删除
        If ParentNode Is Nothing Then
            '增加中继器作为自己的父节点
            ParentNode = newNode
            newNode.AddNode(Me)
        Else
            If ParentNode.PCNodeList.Contains(Me) Then
                '增加中继器作为自己的父节点
                newNode.ParentNode = ParentNode
                ' Replacing the entry at the same index preserves the old parent's sibling order.
                ParentNode.PCNodeList(ParentNode.PCNodeList.IndexOf(Me)) = newNode
                ParentNode = newNode
                newNode.AddNode(Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Requires a parent. If the parent does not list this node, IndexOf returns -1 and the new
    ''' node goes to index 0.
    ''' </summary>
    Public Sub InsertAfterNode(ByVal newNode As PLC_Condition_Node)
        '插入同级节点在自己的后面
        newNode.ParentNode = ParentNode
        ParentNode.PCNodeList.Insert(ParentNode.PCNodeList.IndexOf(Me) + 1, newNode)
    End Sub

    ''' <summary>
    ''' Requires a parent that lists this node; otherwise Insert receives -1 and throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub InsertPreviousNode(ByVal newNode As PLC_Condition_Node)
        '插入同级节点在自己的前面
        newNode.ParentNode = ParentNode
        ParentNode.PCNodeList.Insert(ParentNode.PCNodeList.IndexOf(Me), newNode)
    End Sub

#End Region

#Region "节点属性"

    ''' <summary>
    ''' Backing fields for the condition settings. LaddertoI turns them into _PlcParameter records,
    ''' and CopyNodeTo clones them.
    ''' </summary>
    Private _Source As UShort
    Private _Counter As Integer
    Private _Timer As Integer
    Private _Operator_Value1 As Integer
    Private _Operator_Value2 As Integer
    Private _StartTime_Hour_Type As Integer
    Private _StartTime_Min_Type As Integer
    Private _StartTime_Hour As Integer
    Private _StartTime_Min As UShort
    Private _EndTime_Hour_Type As Integer
    Private _EndTime_Min_Type As Integer
    Private _EndTime_Hour As Integer
    Private _EndTime_Min As Integer
    Private _DayOfWeek_Type As Integer
    Private _DayOfWeek As Integer
    Private _DayOfMonth_L_Type As Integer
    Private _DayOfMonth_L As Integer
    Private _DayOfMonth_H_Type As Integer
    Private _DayOfMonth_H As Integer
    Private _WeekInMonth_Type As Integer
    Private _WeekInMonth As Integer
    Private _Month_Type As Integer
    Private _Month As Integer
    Private _Year_Type As Integer
    Private _Year As Integer
    Private _Buttons As UShort
    Private _VariableNum As Integer
    Private _Operator_ID As Integer
    Private _Value_1 As Double
    Private _Value_2 As Double
    Private _Value_1_Type As Integer
    Private _Value_2_Type As Integer

    ''' <summary>
    ''' The setter also swaps Pic2's icon to match the type; a type without a case here keeps the
    ''' previous icon.
    ''' </summary>
    <Description("节点（条件）保存类型")>
    Public Property NodeConditionType As Enum_NodeConditionType
        Get
            Return _NodeConditionType
        End Get
        Set(value As Enum_NodeConditionType)
            _NodeConditionType = value
            Select Case _NodeConditionType
                Case Enum_NodeConditionType.Flag
                    Pic2.Image = My.Resources.flag
                Case Enum_NodeConditionType.Counter
                    Pic2.Image = My.Resources.Counter
                Case Enum_NodeConditionType.Timer
                    Pic2.Image = My.Resources.Timer
                Case Enum_NodeConditionType.CycleTimer
                    Pic2.Image = My.Resources.Cycletimer
                Case Enum_NodeConditionType.Variable
                    Pic2.Image = My.Resources.Variable
                Case Enum_NodeConditionType.Computation
                    Pic2.Image = My.Resources.plcjsl
                Case Enum_NodeConditionType.ConfigSet
                    Pic2.Image = My.Resources.configset
                Case Enum_NodeConditionType.Time
                    Pic2.Image = My.Resources.Time
                Case Enum_NodeConditionType.DayOfWeek
                    Pic2.Image = My.Resources.DayOfWeek
                Case Enum_NodeConditionType.DayOfMonth
                    Pic2.Image = My.Resources.DayOfMonth
                Case Enum_NodeConditionType.WeekInMonth
                    Pic2.Image = My.Resources.WeekInMonth
                Case Enum_NodeConditionType.Month
                    Pic2.Image = My.Resources.Month
                Case Enum_NodeConditionType.Year
                    Pic2.Image = My.Resources.Year
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Setting polarity redraws Pic1 with the stored colour, so the open or closed image stays in
    ''' step. LaddertoI reads polarity to choose LD or LDNOT and the NOT forms of AND and OR.
    ''' </summary>
    Public Property NodePolarity As Enum_NodePolarity
        Get
            Return _NodePolarity
        End Get
        Set(value As Enum_NodePolarity)
            _NodePolarity = value
            SetPolarityAndColor(NodeColor)
        End Set
    End Property

    ''' <summary>
    ''' 逻辑源
    ''' </summary>
    Public Property Source As UShort
        Get
            Return _Source
        End Get
        Set(value As UShort)
            _Source = value
        End Set
    End Property

    ''' <summary>
    ''' Clamped to 0 through 99 both when stored and when read: setting 150 stores 99, and setting
    ''' -5 stores 0. Timer below uses the same range.
    ''' </summary>
    Public Property Counter As Integer
        Get
            If _Counter < 0 Then
                Return 0
            ElseIf _Counter > 99 Then
                Return 99
            Else
                Return _Counter
            End If
        End Get
        Set(value As Integer)
            If value < 0 Then
                _Counter = 0
            ElseIf value > 99 Then
                _Counter = 99
            Else
                _Counter = value
            End If
        End Set
    End Property

    Public Property Timer As Integer
        Get
            If _Timer < 0 Then
                Return 0
            ElseIf _Timer > 99 Then
                Return 99
            Else
                Return _Timer
            End If
        End Get
        Set(value As Integer)
            If value < 0 Then
                _Timer = 0
            ElseIf value > 99 Then
                _Timer = 99
            Else
                _Timer = value
            End If
        End Set
    End Property

    Public Property Operator_Value1 As Integer
        Get
            Return _Operator_Value1
        End Get
        Set(value As Integer)
            _Operator_Value1 = value
        End Set
    End Property

    Public Property Operator_Value2 As Integer
        Get
            Return _Operator_Value2
        End Get
        Set(value As Integer)
            _Operator_Value2 = value
        End Set
    End Property

    Public Property StartTime_Hour_Type As Integer
        Get
            Return _StartTime_Hour_Type
        End Get
        Set(value As Integer)
            _StartTime_Hour_Type = value
        End Set
    End Property

    Public Property StartTime_Min_Type As Integer
        Get
            Return _StartTime_Min_Type
        End Get
        Set(value As Integer)
            _StartTime_Min_Type = value
        End Set
    End Property

    Public Property StartTime_Hour As Integer
        Get
            Return _StartTime_Hour
        End Get
        Set(value As Integer)
            _StartTime_Hour = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as UShort through CUShort, so assigning a negative value or one above 65535 throws
    ''' OverflowException.
    ''' </summary>
    Public Property StartTime_Min As Integer
        Get
            Return _StartTime_Min
        End Get
        Set(value As Integer)
            _StartTime_Min = CUShort(value)
        End Set
    End Property

    Public Property EndTime_Hour_Type As Integer
        Get
            Return _EndTime_Hour_Type
        End Get
        Set(value As Integer)
            _EndTime_Hour_Type = value
        End Set
    End Property

    Public Property EndTime_Min_Type As Integer
        Get
            Return _EndTime_Min_Type
        End Get
        Set(value As Integer)
            _EndTime_Min_Type = value
        End Set
    End Property

    Public Property EndTime_Hour As Integer
        Get
            Return _EndTime_Hour
        End Get
        Set(value As Integer)
            _EndTime_Hour = value
        End Set
    End Property

    Public Property EndTime_Min As Integer
        Get
            Return _EndTime_Min
        End Get
        Set(value As Integer)
            _EndTime_Min = value
        End Set
    End Property

    Public Property DayOfWeek_Type As Integer
        Get
            Return _DayOfWeek_Type
        End Get
        Set(value As Integer)
            _DayOfWeek_Type = value
        End Set
    End Property

    Public Property DayOfWeek As Integer
        Get
            Return _DayOfWeek
        End Get
        Set(value As Integer)
            _DayOfWeek = value
        End Set
    End Property

    Public Property DayOfMonth_L_Type As Integer
        Get
            Return _DayOfMonth_L_Type
        End Get
        Set(value As Integer)
            _DayOfMonth_L_Type = value
        End Set
    End Property

    Public Property DayOfMonth_L As Integer
        Get
            Return _DayOfMonth_L
        End Get
        Set(value As Integer)
            _DayOfMonth_L = value
        End Set
    End Property

    Public Property DayOfMonth_H_Type As Integer
        Get
            Return _DayOfMonth_H_Type
        End Get
        Set(value As Integer)
            _DayOfMonth_H_Type = value
        End Set
    End Property

    Public Property DayOfMonth_H As Integer
        Get
            Return _DayOfMonth_H
        End Get
        Set(value As Integer)
            _DayOfMonth_H = value
        End Set
    End Property

    Public Property WeekInMonth_Type As Integer
        Get
            Return _WeekInMonth_Type
        End Get
        Set(value As Integer)
            _WeekInMonth_Type = value
        End Set
    End Property

    Public Property WeekInMonth As Integer
        Get
            Return _WeekInMonth
        End Get
        Set(value As Integer)
            _WeekInMonth = value
        End Set
    End Property

    Public Property Month_Type As Integer
        Get
            Return _Month_Type
        End Get
        Set(value As Integer)
            _Month_Type = value
        End Set
    End Property

    Public Property Month As Integer
        Get
            Return _Month
        End Get
        Set(value As Integer)
            _Month = value
        End Set
    End Property

    Public Property Year_Type As Integer
        Get
            Return _Year_Type
        End Get
        Set(value As Integer)
            _Year_Type = value
        End Set
    End Property

    Public Property Year As Integer
        Get
            Return _Year
        End Get
        Set(value As Integer)
            _Year = value
        End Set
    End Property

    Public Property Buttons As UShort
        Get
            Return _Buttons
        End Get
        Set(value As UShort)
            _Buttons = value
        End Set
    End Property

    Public Property VariableNum As Integer
        Get
            Return _VariableNum
        End Get
        Set(value As Integer)
            _VariableNum = value
        End Set
    End Property

    Public Property Operator_ID As Integer
        Get
            Return _Operator_ID
        End Get
        Set(value As Integer)
            _Operator_ID = value
        End Set
    End Property

    Public Property Value_1 As Double
        Get
            Return _Value_1
        End Get
        Set(value As Double)
            _Value_1 = value
        End Set
    End Property

    Public Property Value_2 As Double
        Get
            Return _Value_2
        End Get
        Set(value As Double)
            _Value_2 = value
        End Set
    End Property

    Public Property Value_1_Type As Integer
        Get
            Return _Value_1_Type
        End Get
        Set(value As Integer)
            _Value_1_Type = value
        End Set
    End Property

    Public Property Value_2_Type As Integer
        Get
            Return _Value_2_Type
        End Get
        Set(value As Integer)
            _Value_2_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Pulls out the node that PnlMiddle_DragEnter parked, clearing EnterOtherMove first so the
    ''' removal happens once per insert. It does not redraw, because callers insert their own node
    ''' and redraw. DragNode must be set while the flag is True.
    ''' </summary>
    Public Shared Sub MoveCoverDragNode()
        If EnterOtherMove = True Then
            EnterOtherMove = False
            DragNode.MoveMyself()
        End If
    End Sub

    ''' <summary>
    ''' Carries out the removal deferred by PnlLeft_DragLeave. It then redraws through the node the
    ''' provisional one was inserted before, which is its LineRelatedNode.
    ''' </summary>
    Public Shared Sub MovePnlNoDeleteNode()
        If PnlLeftLeaveNoDelete = True Then
            PnlLeftLeaveNoDelete = False
            If DragNode IsNot Nothing Then
                DragNode.MoveMyself()
                DragNode.LineRelatedNode.CreateLadder()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the condition dialog on this node for in-place editing. The dialog result is not
    ''' checked here, and the node stays in the tree either way.
    ''' </summary>
    Private Sub Pic1_DoubleClick(sender As Object, e As EventArgs) Handles Pic1.DoubleClick, Pic2.DoubleClick
        Frm_PLC_Condition.EditNode = Me
        Frm_PLC_Condition.ShowDialog()
        Frm_PLC_Condition.Close()
    End Sub

    Private Sub LblTop_MouseEnter(sender As Object, e As EventArgs) Handles LblTop.MouseEnter

    End Sub

    Private Sub LblBottom_MouseEnter(sender As Object, e As EventArgs) Handles LblBottom.MouseEnter

    End Sub

#End Region
End Class
