''' <summary>
''' The layout record of one rung: its panel, its outputs in display order and the filler lines of
''' the current layout. It is kept in the rung panel's Tag.
''' </summary>
Public Class PLC_Information
    Public HorizontalLineList As New List(Of PLC_Condition_Node)
    Public VerticalLineList As New List(Of Label)
    Public OldLineH As New List(Of PLC_Condition_Node)
    Public OldLineV As New List(Of Label)
    Public PLC_OUT_NodeList As New List(Of PLC_OUT_Node)
    Public ParentPNL As Panel
    Private outLine As Label

    ''' <summary>The record of the rung panel c (or of the rung that holds c).</summary>
    Public Shared Function FindInfoClass(c As Control) As PLC_Information
        While c IsNot Nothing
            If TypeOf c.Tag Is PLC_Information Then Return CType(c.Tag, PLC_Information)
            c = c.Parent
        End While
        Return Nothing
    End Function

    ''' <summary>A contact of this rung's condition tree (never a filler), or Nothing.</summary>
    Public ReadOnly Property FirstLeafNode As PLC_Condition_Node
        Get
            For Each c As Control In ParentPNL.Controls
                Dim n = TryCast(c, PLC_Condition_Node)
                If n IsNot Nothing AndAlso Not n.IsDisposed AndAlso n.NodeType = Enum_NodeType.Leaf AndAlso
                   (n.NodeDisplayType = Enum_NodeDisplayType.Display_Normal OrElse n.NodeDisplayType = Enum_NodeDisplayType.Display_Last) Then Return n
            Next
            Return Nothing
        End Get
    End Property

    ''' <summary>Puts node at position index of the outputs and onto the rung panel.</summary>
    Public Sub InsertToOUTList(node As PLC_OUT_Node, index As Integer)
        PLC_OUT_NodeList.Remove(node)
        PLC_OUT_NodeList.Insert(Math.Max(0, Math.Min(index, PLC_OUT_NodeList.Count)), node)
        If node.Parent IsNot ParentPNL Then ParentPNL.Controls.Add(node)
    End Sub

    ''' <summary>Places the outputs one a row, right of the condition area, joined by a line.</summary>
    Public Sub CreateOUTLadder()
        Dim x As Integer = 0
        For Each c As Control In ParentPNL.Controls
            If TypeOf c Is PLC_Condition_Node OrElse TypeOf c Is PLC_User_Head Then x = Math.Max(x, c.Right)
        Next
        If outLine IsNot Nothing Then ParentPNL.Controls.Remove(outLine) : outLine.Dispose() : outLine = Nothing
        For i = 0 To PLC_OUT_NodeList.Count - 1
            Dim o = PLC_OUT_NodeList(i)
            If o.Parent IsNot ParentPNL Then ParentPNL.Controls.Add(o)
            o.Location = New Point(x, i * o.Height)
        Next
        If PLC_OUT_NodeList.Count > 1 Then
            Dim h = PLC_OUT_NodeList(0).Height
            outLine = New Label With {.BackColor = Color.Black, .AutoSize = False,
                .Bounds = New Rectangle(x, h \ 2, 3, (PLC_OUT_NodeList.Count - 1) * h)}
            ParentPNL.Controls.Add(outLine)
            outLine.BringToFront()
        End If
    End Sub

    Public Sub DeleteFromInfoList()
        PLC_OUT_NodeList.Clear()
        HorizontalLineList.Clear()
        VerticalLineList.Clear()
    End Sub
End Class
