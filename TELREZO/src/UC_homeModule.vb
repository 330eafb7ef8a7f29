''' <summary>
''' A dashboard tile that shows one home-page module: an icon, a status line and two value/unit
''' label pairs, all filled from the `homemodule` record. `ReadValue` runs on load, puts a default
''' ten-block layout into that record when it has none, and then paints the labels. Hovering shows a
''' tool panel with delete and edit buttons. Dragging with the left button hands the tile itself to
''' drag-and-drop. Editing passes this instance to `Frm_EditHomeModule`, which is shown modally.
''' </summary>
Public Class UC_homeModule
    Private _HowRow As Integer
    Public Property HowRow As Integer
        Set(value As Integer)
            _HowRow = value
            If value = 0 Then
                lbl1.Top = 4
                PictureBox1.Top = 25
                Panel2.Top = 112
                PictureBox2.Top = 208
                PictureBox2.Image = My.Resources.narrow_down
            Else
                lbl1.Top = 249
                PictureBox1.Top = 163
                Panel2.Top = 65
                PictureBox2.Top = 0
                PictureBox2.Image = My.Resources.narrow_up
            End If
        End Set
        Get
            Return _HowRow
        End Get
    End Property
    Dim dragBoxFromMouseDown As Rectangle
    Dim screenOffset As Point
    Friend homemodule As Mod_Structs._HomeSection1
    Dim _ModType As Mod_ParaSet.enum_Ico
    ''' <summary>
    ''' Setting this also writes the value into `homemodule.iconId` and reloads the icon image, so
    ''' the record and the display stay in step.
    ''' </summary>
    Friend Property ModType As Mod_ParaSet.enum_Ico
        Set(value As Mod_ParaSet.enum_Ico)
            _ModType = value
            homemodule.iconId = value
            PictureBox1.Image = GetIcoByIcoId(value)
        End Set
        Get
            Return _ModType
        End Get
    End Property
    Private Sub UC_homeModule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReadValue()
    End Sub
    Sub ReadValue()
        ' Defaults are applied only when no block array exists, so a record that is already
        ' populated keeps its own settings. The ten block ids run 0, 1, then 3 to 10, skipping 2.
        ' A `computationId` of -1 marks a block that has no variable bound to it.
        If homemodule.blocks Is Nothing Then
            ReDim homemodule.blocks(9)
            homemodule.title = ""

            homemodule.blocks(0).id = 0
            homemodule.blocks(0).title = "模块状态"
            homemodule.blocks(0).computationId = -1

            homemodule.blocks(1).id = 1
            homemodule.blocks(1).title = "电量状态"
            homemodule.blocks(1).computationId = -1

            homemodule.blocks(2).id = 3
            homemodule.blocks(2).title = GetLangString(enum_LangStr.今日发电)
            homemodule.blocks(2).unit = "kWh"
            homemodule.blocks(2).showSymbol = False
            homemodule.blocks(2).computationId = -1

            homemodule.blocks(3).id = 4
            homemodule.blocks(3).title = GetLangString(enum_LangStr.有功功率)
            homemodule.blocks(3).unit = "kW"
            homemodule.blocks(3).showSymbol = False
            homemodule.blocks(3).computationId = -1

            homemodule.blocks(4).id = 5
            homemodule.blocks(4).computationId = -1
            homemodule.blocks(5).id = 6
            homemodule.blocks(5).computationId = -1
            homemodule.blocks(6).id = 7
            homemodule.blocks(6).computationId = -1
            homemodule.blocks(7).id = 8
            homemodule.blocks(7).computationId = -1
            homemodule.blocks(8).id = 9
            homemodule.blocks(8).computationId = -1
            homemodule.blocks(9).id = 10
            homemodule.blocks(9).computationId = -1

        End If
        ' Assigning the property rather than the field re-runs its setter, so the icon image is
        ' loaded from the stored `iconId`.
        ModType = homemodule.iconId
        lbl1.Text = GetVarStrById(homemodule.blocks(0).computationId)
        ' When no variable is bound, the label falls back to the default caption and unit.
        ' Otherwise the caption and unit come from the variable's lookup.
        lbl2.Text = IIf(homemodule.blocks(2).computationId = -1, GetLangString(enum_LangStr.今日发电), GetVarStrById(homemodule.blocks(2).computationId))
        lbl3.Text = "1000" & IIf(homemodule.blocks(2).computationId = -1, "kWh", GetVarById(homemodule.blocks(2).computationId).unit)

        lbl4.Text = IIf(homemodule.blocks(3).computationId = -1, GetLangString(enum_LangStr.有功功率), GetVarStrById(homemodule.blocks(3).computationId))
        lbl5.Text = "1000" & IIf(homemodule.blocks(3).computationId = -1, "kW", GetVarById(homemodule.blocks(3).computationId).unit)

    End Sub
    Dim flag As Boolean
    ''' <summary>
    ''' Every child control shares this handler, so moving between children fires Leave then Enter.
    ''' The icon's +2 and -2 size changes cancel out, and `flag` ends up True again.
    ''' </summary>
    Private Sub Panel1_MouseEnter(sender As Object, e As EventArgs) Handles Panel1.MouseEnter, PictureBox2.MouseEnter, lbl2.MouseEnter, lbl1.MouseEnter, PictureBox1.MouseEnter, lbl5.MouseEnter, lbl4.MouseEnter, lbl3.MouseEnter, Panel2.MouseEnter, UiSymbolButton1.MouseEnter, UiSymbolButton2.MouseEnter
        pnlTool.Visible = True
        flag = True
        PictureBox1.Width += 2
        PictureBox1.Height += 2
    End Sub
    Private Sub Panel1_MouseLeave(sender As Object, e As EventArgs) Handles Panel1.MouseLeave, PictureBox2.MouseLeave, lbl2.MouseLeave, lbl1.MouseLeave, PictureBox1.MouseLeave, lbl5.MouseLeave, lbl4.MouseLeave, lbl3.MouseLeave, Panel2.MouseLeave, UiSymbolButton1.MouseLeave, UiSymbolButton2.MouseLeave
        ' Hiding is deferred to the timer so that the tool panel survives the Leave/Enter pair
        ' that fires when the pointer crosses from one child control to another.
        Timer1.Enabled = True
        flag = False
        PictureBox1.Width -= 2
        PictureBox1.Height -= 2
    End Sub
    Private Sub UiSymbolButton1_Click(sender As Object, e As EventArgs) Handles UiSymbolButton1.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ' The tile is detached from its container before it is disposed, which frees it and
            ' its child controls.
            Me.Parent.Controls.Remove(Me)
            Me.Dispose()
        End If
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        ' The panel is hidden only if no Enter event has set `flag` back to True since the Leave
        ' that started the timer.
        If flag = False Then
            pnlTool.Visible = False
        End If
    End Sub
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown, PictureBox2.MouseDown, PictureBox1.MouseDown, lbl5.MouseDown, lbl3.MouseDown, lbl4.MouseDown, lbl2.MouseDown, lbl1.MouseDown, Panel2.MouseDown
        Dim dragSize As Size
        dragSize = New Size(0, 0)
        ' With a zero size, the rectangle's `Contains` is false for every point, so any move with
        ' the left button held starts a drag. A press at (0,0) yields a rectangle equal to
        ' `Rectangle.Empty`, however, and no drag follows it.
        dragBoxFromMouseDown = New Rectangle(New Point(CInt(e.X - (dragSize.Width / 2)), CInt(e.Y - (dragSize.Height / 2))), dragSize)
    End Sub
    Private Sub Panel1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp, PictureBox2.MouseUp, PictureBox1.MouseUp, lbl5.MouseUp, lbl3.MouseUp, lbl4.MouseUp, lbl2.MouseUp, lbl1.MouseUp, Panel2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove, PictureBox2.MouseMove, PictureBox1.MouseMove, lbl5.MouseMove, lbl3.MouseMove, lbl4.MouseMove, lbl2.MouseMove, lbl1.MouseMove, Panel2.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then

            ' The empty check stops a drag from starting when the button was pressed outside these
            ' controls, or after `MouseUp` has cleared the box.
            If dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' The tile instance itself is the drag data, so a drop target receives this
                    ' control and can move it.
                    DoDragDrop(Me, DragDropEffects.Move)
                End Try
            End If
        End If
    End Sub
    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        Frm_EditHomeModule.ucd = Me
        ' `ShowDialog` blocks until the edit form closes. The form reads this tile through `ucd`.
        Frm_EditHomeModule.ShowDialog()
        Frm_EditHomeModule.Close()
    End Sub
    Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
        UiSymbolButton2_Click(Nothing, Nothing)
    End Sub
End Class
