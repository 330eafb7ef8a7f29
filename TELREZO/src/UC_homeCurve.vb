' A home-page chart tile that previews the chart type held in homeSection3, can be dragged away as
' a move, and shows a hover toolbar for deleting or editing it. On load, ReadValue copies the type
' and title from homeSection3 into the display. Mouse down records the press point, a left-button
' move then starts a drag carrying the control itself, and mouse up cancels it. Entering any part
' of the tile shows the toolbar; leaving starts Timer1, which hides it only if nothing was
' re-entered meanwhile.
Imports Sunny.UI

Public Class UC_homeCurve


    Friend homeSection3 As Mod_Structs._HomeSection3


    Enum _EnumModType
        曲线图
        直方图
        上下直方图
        圆环图
        饼图


    End Enum

    Property ModType As _EnumModType
        Get

            Return Me._ModType
        End Get
        Set(value As _EnumModType)
            Me._ModType = value
            ' Writes the chosen type back into homeSection3, so the structure matches the picture
            ' shown.
            homeSection3.type = value
            Select Case value
                Case _EnumModType.曲线图
                    Me.PictureBox1.Image = My.Resources.cure_qx
                Case _EnumModType.直方图
                    Me.PictureBox1.Image = My.Resources.cure_zz
                Case _EnumModType.上下直方图
                    Me.PictureBox1.Image = My.Resources.cure_sxzz
                Case _EnumModType.圆环图
                    Me.PictureBox1.Image = My.Resources.cure_yh
                Case _EnumModType.饼图
                    Me.PictureBox1.Image = My.Resources.cure_bt
            End Select
        End Set
    End Property

    Private _ModType As _EnumModType

    Private dragBoxFromMouseDown As Rectangle
    Private screenOffset As Point
    Private Sub UC_homeCurve_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseDown, Me.MouseDown, Label2.MouseDown
        '在左键按下时，判断依据就不是 e.button = Windows.Forms.MouseButtons.Left 了
        Dim dragSize As Size = New Size(0, 0)
        ' With a 0×0 size this rectangle contains no point, so any left-button move after a press
        ' starts a drag. A press exactly at (0,0) yields a value equal to Rectangle.Empty, which
        ' the move handler treats as no press.
        Me.dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width / 2), e.Y - (dragSize.Height / 2)), dragSize)
    End Sub

    Private Sub UC_homeCurve_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseUp, Me.MouseUp, Label2.MouseUp
        Me.dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub UC_homeCurve_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseMove, Me.MouseMove, Label2.MouseMove
        If ((e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left) Then
            ' Empty after MouseUp, so moves with the button already released before entering never
            ' drag.
            If (Me.dragBoxFromMouseDown <> Rectangle.Empty And Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y)) Then

                Try

                Finally
                    Me.screenOffset = SystemInformation.WorkingArea.Location
                    Me.DoDragDrop(Me, DragDropEffects.Move)
                End Try

            End If
        End If
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' One-shot: each leave gives a single delayed check.
        Timer1.Enabled = False
        ' Moving between the tile's children fires leave then enter, and enter sets moveflag back
        ' to True, so the toolbar stays up.
        If Not moveflag Then
            pnlTool.Visible = False
        End If

    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter, pnlTool.MouseEnter, UiSymbolButton1.MouseEnter, UiSymbolButton2.MouseEnter, Label2.MouseEnter, Me.MouseEnter
        pnlTool.Visible = True
        moveflag = True
        ' Enter grows by 2 and leave shrinks by 2, so paired events leave the size unchanged.
        PictureBox1.Width = PictureBox1.Width + 2
        PictureBox1.Height = PictureBox1.Height + 2
    End Sub
    Dim moveflag As Boolean
    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave, pnlTool.MouseLeave, UiSymbolButton1.MouseLeave, UiSymbolButton2.MouseLeave, Label2.MouseLeave, Me.MouseLeave
        Timer1.Enabled = True
        moveflag = False
        PictureBox1.Width = PictureBox1.Width - 2
        PictureBox1.Height = PictureBox1.Height - 2
    End Sub

    Private Sub UiSymbolButton1_Click(sender As Object, e As EventArgs) Handles UiSymbolButton1.Click
        If MsgBox(Mod_Language.GetLangString(Mod_Language.enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, Mod_Language.GetLangString(Mod_Language.enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ' Only after OK; the tile is detached from its container before being disposed.
            Me.Parent.Controls.Remove(Me)
            Me.Dispose()

        End If
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        ' The editor gets this tile through ucd and is shown modally. Close runs after the dialog
        ' returns.
        Frm_EditHomeChart.ucd = Me
        Frm_EditHomeChart.ShowDialog()
        Frm_EditHomeChart.Close()
    End Sub

    Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
        ' Double-click behaves like the edit button; the Nothing arguments are not read there.
        UiSymbolButton2_Click(Nothing, Nothing)
    End Sub
    Private Sub UC_homeCurve_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReadValue()
    End Sub

    Sub ReadValue()
        If homeSection3.dataSetIds Is Nothing Then
            ' A missing id array becomes a one-element array holding 0.
            homeSection3.dataSetIds = New Integer(0) {0}
        End If
        ' Assigned through the property so the preview image is updated too.
        ModType = homeSection3.type
        Label2.Text = homeSection3.title

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
