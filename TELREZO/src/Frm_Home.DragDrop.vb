' Lets the user build the home dashboard by dragging palette pictures onto slot panels, and edit
' four summary tiles through a dialog. The drag runs in order: MouseDown records the press point
' in the shared dragBoxFromMouseDown field, MouseMove starts DoDragDrop with a newly built
' UC_homeModule or UC_homeCurve, DragOver decides which panels accept which type, and DragDrop
' places, replaces or swaps the control. MouseUp clears the shared rectangle so later moves don't
' start a drag. Hover handlers reveal one edit button per tile, and each button opens
' Frm_homeSaving for that tile's section2 index.
Imports Newtonsoft.Json

Partial Public Class Frm_Home
    Inherits Sunny.UI.UIPage
    Implements BaseFrm

    ''' <summary>
    ''' Runs for every palette picture and grows the one under the pointer, identified by sender, by
    ''' one pixel in each direction.
    ''' </summary>
    Private Sub PictureBox3_MouseLeave(sender As Object, e As EventArgs) Handles Pic6.MouseLeave, Pic5.MouseLeave, Pic4.MouseLeave, Pic3.MouseLeave, Pic2.MouseLeave, Pic1.MouseLeave, pic15.MouseLeave, pic14.MouseLeave, pic13.MouseLeave, pic11.MouseLeave, pic12.MouseLeave, Pic_Charge.MouseLeave, pic_H2O2.MouseLeave
        sender.Width = sender.Width + 1
        sender.Height = sender.Height + 1
    End Sub

    Private Sub Pic1_MouseDown(sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic6.MouseDown, Pic5.MouseDown, Pic4.MouseDown, Pic3.MouseDown, Pic2.MouseDown, Pic1.MouseDown, pic15.MouseDown, pic14.MouseDown, pic13.MouseDown, pic11.MouseDown, pic12.MouseDown, Pic_Charge.MouseDown, pic_H2O2.MouseDown
        ' The drag box has zero size, so Rectangle.Contains is false for every point and any move
        ' with the left button held starts a drag. For a press at (10, 20) the box is (10, 20, 0,
        ' 0).
        Dim dragSize As Size = New Size(0, 0)
        ' A press exactly at (0, 0) gives a rectangle equal to Rectangle.Empty, so MouseMove
        ' treats it the same as no press.
        dragBoxFromMouseDown = New Rectangle(New Point(CInt(e.X - (dragSize.Width / 2)), CInt(e.Y - (dragSize.Height / 2))), dragSize)
    End Sub

    Private Sub Pic1_MouseMove(sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic6.MouseMove, Pic5.MouseMove, Pic4.MouseMove, Pic3.MouseMove, Pic2.MouseMove, Pic1.MouseMove, pic15.MouseMove, pic14.MouseMove, pic13.MouseMove, pic11.MouseMove, pic12.MouseMove, Pic_Charge.MouseMove, pic_H2O2.MouseMove
        ' Both conditions must hold: the left button is down and a press was recorded since the
        ' last MouseUp.
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = System.Windows.Forms.MouseButtons.Left AndAlso (dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
            Try
            Finally
                ' Stores the working area's origin in the shared screenOffset field. Nothing else
                ' in this file reads it.
                screenOffset = SystemInformation.WorkingArea.Location
                ' Controls are matched by Name and not by reference, so each palette picture needs
                ' a unique name. Pictures 1–6 plus the H2O2 and Charge pictures produce an
                ' equipment module; pictures 11–15 produce a chart.
                Select Case sender.name
                    Case Pic1.Name, Pic2.Name, Pic3.Name, Pic4.Name, Pic5.Name, Pic6.Name, pic_H2O2.Name, Pic_Charge.Name
                        Dim mod1 As New UC_homeModule
                        Select Case sender.name
                            Case Pic1.Name
                                mod1.ModType = enum_Ico.PV
                            Case Pic2.Name
                                mod1.ModType = enum_Ico.Gen
                            Case Pic3.Name
                                mod1.ModType = enum_Ico.Mains
                            Case Pic4.Name
                                mod1.ModType = enum_Ico.Cloud
                            Case Pic5.Name
                                mod1.ModType = enum_Ico.Load
                            Case Pic6.Name
                                mod1.ModType = enum_Ico.Pcs
                            Case pic_H2O2.Name
                                mod1.ModType = enum_Ico.H2O2
                            Case Pic_Charge.Name
                                mod1.ModType = enum_Ico.Charge
                        End Select
                        ' These sources offer only Copy, so the dragged instance itself goes into
                        ' the target panel. If the drop is refused or cancelled, the control was
                        ' never parented and is disposed here.
                        If DoDragDrop(mod1, DragDropEffects.Copy) = DragDropEffects.None Then
                            If mod1 IsNot Nothing Then mod1.Dispose()
                        End If
                    Case pic11.Name, pic12.Name, pic13.Name, pic14.Name, pic15.Name
                        Dim mod1 As New UC_homeCurve
                        Select Case sender.name
                            Case pic11.Name
                                mod1.ModType = UC_homeCurve._EnumModType.直方图
                            Case pic12.Name
                                mod1.ModType = UC_homeCurve._EnumModType.上下直方图
                            Case pic13.Name
                                mod1.ModType = UC_homeCurve._EnumModType.圆环图
                            Case pic14.Name
                                mod1.ModType = UC_homeCurve._EnumModType.饼图
                            Case pic15.Name
                                mod1.ModType = UC_homeCurve._EnumModType.曲线图
                        End Select
                        ' Same rule as for modules: an undropped chart control is disposed because
                        ' no panel took ownership of it.
                        If DoDragDrop(mod1, DragDropEffects.Copy) = DragDropEffects.None Then
                            If mod1 IsNot Nothing Then mod1.Dispose()
                        End If
                End Select
            End Try

        End If
    End Sub

    Private Sub Pic1_MouseUp(sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic6.MouseUp, Pic5.MouseUp, Pic4.MouseUp, Pic3.MouseUp, Pic2.MouseUp, Pic1.MouseUp, pic15.MouseUp, pic14.MouseUp, pic13.MouseUp, pic11.MouseUp, pic12.MouseUp, Pic_Charge.MouseUp, pic_H2O2.MouseUp
        ' Clearing the rectangle makes the MouseMove test fail until the next press.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub Pnl1_DragEnter(sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Pnl1.DragEnter, Pnl5.DragEnter, Pnl4.DragEnter, Pnl3.DragEnter, Pnl2.DragEnter, pnl10.DragEnter, pnl9.DragEnter, pnl8.DragEnter, pnl7.DragEnter, pnl6.DragEnter, pnl13.DragEnter, pnl12.DragEnter, pnl11.DragEnter
        e.Data.GetDataPresent(GetType(UC_homeModule))
    End Sub

    ''' <summary>
    ''' Pnl1–Pnl5 and pnl6–pnl10 accept only UC_homeModule, and pnl11–pnl13 accept only
    ''' UC_homeCurve. Any other combination gets None, so DragDrop never fires for a mismatched
    ''' type.
    ''' </summary>
    Private Sub Pnl1_DragOver(sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Pnl1.DragOver, Pnl5.DragOver, Pnl4.DragOver, Pnl3.DragOver, Pnl2.DragOver, pnl10.DragOver, pnl9.DragOver, pnl8.DragOver, pnl7.DragOver, pnl6.DragOver, pnl13.DragOver, pnl12.DragOver, pnl11.DragOver
        Select Case sender.name
            Case Pnl1.Name, Pnl2.Name, Pnl3.Name, Pnl4.Name, Pnl5.Name, pnl6.Name, pnl7.Name, pnl8.Name, pnl9.Name, pnl10.Name
                If e.Data.GetDataPresent(GetType(UC_homeModule)) Then
                    ' Copy is preferred whenever the source allows it. Move is chosen only for a
                    ' drag whose source offers Move without Copy.
                    If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                        e.Effect = DragDropEffects.Copy
                    ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                        e.Effect = DragDropEffects.Move
                    Else
                        e.Effect = DragDropEffects.None
                    End If
                Else
                    e.Effect = DragDropEffects.None
                End If
            Case pnl11.Name, pnl12.Name, pnl13.Name
                If e.Data.GetDataPresent(GetType(UC_homeCurve)) Then
                    If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                        e.Effect = DragDropEffects.Copy
                    ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                        e.Effect = DragDropEffects.Move
                    Else
                        e.Effect = DragDropEffects.None
                    End If
                Else
                    e.Effect = DragDropEffects.None
                End If
        End Select
    End Sub

    Private Sub Pnl1_DragDrop(sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Pnl1.DragDrop, Pnl5.DragDrop, Pnl4.DragDrop, Pnl3.DragDrop, Pnl2.DragDrop, pnl10.DragDrop, pnl9.DragDrop, pnl8.DragDrop, pnl7.DragDrop, pnl6.DragDrop, pnl13.DragDrop, pnl12.DragDrop, pnl11.DragDrop
        ' Each slot panel is expected to hold at most one control, so only Controls(0) is ever
        ' examined.
        Dim TgtPnl As Panel = sender
        Dim MC_Mod As UC_homeModule
        If e.Data.GetDataPresent(GetType(UC_homeModule)) Then
            MC_Mod = e.Data.GetData(GetType(UC_homeModule))
            ' On Copy the dropped control replaces whatever the panel held.
            If e.Effect = DragDropEffects.Copy Then '复制
                Select Case TgtPnl.Name
                    Case Pnl1.Name, Pnl2.Name, Pnl3.Name, Pnl4.Name, Pnl5.Name
                        ' HowRow records the target row: 0 for Pnl1–Pnl5 and 1 for pnl6–pnl10.
                        MC_Mod.HowRow = 0
                    Case pnl6.Name, pnl7.Name, pnl8.Name, pnl9.Name, pnl10.Name
                        MC_Mod.HowRow = 1
                End Select
                If TgtPnl.Controls.Count > 0 Then
                    Dim oldCtl As Control = TgtPnl.Controls(0)
                    ' The panel is cleared before the old control is disposed, so the disposed
                    ' control is already detached. The identity check keeps the dropped control
                    ' alive if it was already this panel's child.
                    TgtPnl.Controls.Clear()
                    If oldCtl IsNot MC_Mod Then oldCtl.Dispose()
                End If
                TgtPnl.Controls.Add(MC_Mod)
            ElseIf e.Effect = DragDropEffects.Move Then '移动
                ' On Move into an occupied panel, the two controls swap places. The occupant goes
                ' to the dragged control's current parent, and the dragged control goes to the
                ' target.
                If TgtPnl.Controls.Count > 0 Then
                    Dim mtc_control As UC_homeModule = TgtPnl.Controls(0)
                    ' Dropping a control back onto its own panel changes nothing, so the handler
                    ' returns before any reparenting.
                    If MC_Mod Is mtc_control Then Exit Sub
                    ' The occupant is about to live in the source panel, so its HowRow follows the
                    ' source row, not the target row. For example, dragging from Pnl2 onto pnl7
                    ' gives the occupant HowRow 0 and the dragged module HowRow 1.
                    Select Case MC_Mod.Parent.Name
                        Case Pnl1.Name, Pnl2.Name, Pnl3.Name, Pnl4.Name, Pnl5.Name  '源Panel为现场Panel
                            mtc_control.HowRow = 0
                        Case pnl6.Name, pnl7.Name, pnl8.Name, pnl9.Name, pnl10.Name  '源Panel为下位机Panel
                            mtc_control.HowRow = 1
                    End Select
                    ' Adding a control to another Controls collection removes it from its previous
                    ' parent, so the target panel is emptied here without calling Clear.
                    MC_Mod.Parent.Controls.Add(mtc_control) '将选中的Panel内的Control移到源Panel中
                End If
                ' This runs whether or not the target was occupied, so a move into an empty panel
                ' still updates the row.
                Select Case TgtPnl.Name
                    Case Pnl1.Name, Pnl2.Name, Pnl3.Name, Pnl4.Name, Pnl5.Name
                        MC_Mod.HowRow = 0
                    Case pnl6.Name, pnl7.Name, pnl8.Name, pnl9.Name, pnl10.Name
                        MC_Mod.HowRow = 1
                End Select
                TgtPnl.Controls.Add(MC_Mod)  '移动
            End If
        ElseIf e.Data.GetDataPresent(GetType(UC_homeCurve)) Then
            Dim MC_Mod2 As UC_homeCurve
            MC_Mod2 = e.Data.GetData(GetType(UC_homeCurve))
            If e.Effect = DragDropEffects.Copy Then  '复制
                ' Charts follow the same replace-and-dispose rule as modules but carry no row
                ' value.
                If TgtPnl.Controls.Count > 0 Then
                    Dim oldCtl As Control = TgtPnl.Controls(0)
                    TgtPnl.Controls.Clear()
                    If oldCtl IsNot MC_Mod2 Then oldCtl.Dispose()
                End If
                TgtPnl.Controls.Add(MC_Mod2)
            ElseIf e.Effect = DragDropEffects.Move Then  '移动
                ' The chart swap mirrors the module swap: the target's chart goes to the source
                ' panel, then the dragged chart is added to the target.
                If TgtPnl.Controls.Count > 0 Then
                    Dim mtc_control As UC_homeCurve = TgtPnl.Controls(0)
                    If MC_Mod2 Is mtc_control Then Exit Sub
                    MC_Mod2.Parent.Controls.Add(mtc_control) '将选中的控件移到源panel中
                End If
                TgtPnl.Controls.Add(MC_Mod2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hovering any part of the first tile (panel, picture or labels) shows only that tile's edit
    ''' button and enlarges its picture by 2 pixels. The matching MouseLeave shrinks it by the same
    ''' amount.
    ''' </summary>
    Private Sub Panel4_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter, Panel4.MouseEnter, Label3.MouseEnter, Label2.MouseEnter
        UiSymbolButton1.Visible = True
        UiSymbolButton2.Visible = False
        UiSymbolButton3.Visible = False
        UiSymbolButton4.Visible = False
        PictureBox1.Width = PictureBox1.Width + 2
        PictureBox1.Height = PictureBox1.Height + 2
    End Sub

    ''' <summary>
    ''' Subtracting exactly the 2 pixels added on enter keeps the picture at its designed size over
    ''' repeated hovers.
    ''' </summary>
    Private Sub Panel4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave, Panel4.MouseLeave, Label3.MouseLeave, Label2.MouseLeave
        PictureBox1.Width = PictureBox1.Width - 2
        PictureBox1.Height = PictureBox1.Height - 2
    End Sub

    ''' <summary>
    ''' The second tile works the same way as the first, using UiSymbolButton2 and PictureBox2.
    ''' </summary>
    Private Sub Panel5_MouseEnter(sender As Object, e As EventArgs) Handles Panel5.MouseEnter, Label4.MouseEnter, Label5.MouseEnter, PictureBox2.MouseEnter
        UiSymbolButton2.Visible = True

        UiSymbolButton1.Visible = False
        UiSymbolButton3.Visible = False
        UiSymbolButton4.Visible = False
        PictureBox2.Width = PictureBox2.Width + 2
        PictureBox2.Height = PictureBox2.Height + 2
    End Sub

    Private Sub Panel5_MouseLeave(sender As Object, e As EventArgs) Handles Panel5.MouseLeave, Label4.MouseLeave, Label5.MouseLeave, PictureBox2.MouseLeave
        PictureBox2.Width = PictureBox2.Width - 2
        PictureBox2.Height = PictureBox2.Height - 2
    End Sub

    ''' <summary>
    ''' The third tile follows the same hover pattern, using UiSymbolButton3 and PictureBox3.
    ''' </summary>
    Private Sub Panel6_MouseEnter(sender As Object, e As EventArgs) Handles Panel6.MouseEnter, Label6.MouseEnter, Label7.MouseEnter, PictureBox3.MouseEnter
        UiSymbolButton3.Visible = True

        UiSymbolButton1.Visible = False
        UiSymbolButton2.Visible = False
        UiSymbolButton4.Visible = False
        PictureBox3.Width = PictureBox3.Width + 2
        PictureBox3.Height = PictureBox3.Height + 2
    End Sub

    Private Sub Panel6_MouseLeave(sender As Object, e As EventArgs) Handles Panel6.MouseLeave, Label6.MouseLeave, Label7.MouseLeave, PictureBox3.MouseLeave
        PictureBox3.Width = PictureBox3.Width - 2
        PictureBox3.Height = PictureBox3.Height - 2
    End Sub

    ''' <summary>
    ''' The fourth tile follows the same hover pattern, using UiSymbolButton4 and PictureBox4.
    ''' </summary>
    Private Sub Panel7_MouseEnter(sender As Object, e As EventArgs) Handles Panel7.MouseEnter, Label8.MouseEnter, Label9.MouseEnter, PictureBox4.MouseEnter
        UiSymbolButton4.Visible = True

        UiSymbolButton1.Visible = False
        UiSymbolButton2.Visible = False
        UiSymbolButton3.Visible = False
        PictureBox4.Width = PictureBox4.Width + 2
        PictureBox4.Height = PictureBox4.Height + 2
    End Sub

    Private Sub Panel7_MouseLeave(sender As Object, e As EventArgs) Handles Panel7.MouseLeave, Label8.MouseLeave, Label9.MouseLeave, PictureBox4.MouseLeave
        PictureBox4.Width = PictureBox4.Width - 2
        PictureBox4.Height = PictureBox4.Height - 2
    End Sub

    ''' <summary>
    ''' Moving onto the page background or its container panels hides all four edit buttons, so no
    ''' tile stays selected.
    ''' </summary>
    Private Sub Frm_Home_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter, UiFlowLayoutPanel1.MouseEnter, UiPanel2.MouseEnter
        UiSymbolButton1.Visible = False
        UiSymbolButton2.Visible = False
        UiSymbolButton3.Visible = False
        UiSymbolButton4.Visible = False
    End Sub

    ''' <summary>
    ''' The button hides itself before the dialog opens. It reappears only on the next hover over
    ''' the tile.
    ''' </summary>
    Private Sub UiSymbolButton1_Click(sender As Object, e As EventArgs) Handles UiSymbolButton1.Click
        UiSymbolButton1.Visible = False
        ' Index 0 is set before the dialog opens. The same index then selects
        ' BigConfig.Home.section2(0) once the dialog returns OK.
        Frm_homeSaving.savingID = 0
        If Frm_homeSaving.ShowDialog() = DialogResult.OK Then
            ' On OK, the tile takes the title and unit from the configuration entry and the image
            ' from the dialog's picture box. These replace the captions Linguister sets.
            Label2.Text = BigConfig.Home.section2(0).title
            PictureBox1.Image = Frm_homeSaving.PictureBox1.Image
            ' String concatenation puts the unit straight after the fixed text. For a unit "t",
            ' the label reads "1000t".
            Label3.Text = "1000" + BigConfig.Home.section2(0).unit
        End If
        ' The dialog is closed whether the result was OK or not.
        Frm_homeSaving.Close()
    End Sub

    Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
        ' Double-clicking the picture reuses the button handler. That handler reads neither
        ' argument, so Nothing is passed for both.
        UiSymbolButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        UiSymbolButton2.Visible = False
        ' Index 1 links this tile to section2(1). Otherwise the flow matches the first tile.
        Frm_homeSaving.savingID = 1
        If Frm_homeSaving.ShowDialog() = DialogResult.OK Then
            Label5.Text = BigConfig.Home.section2(1).title
            PictureBox2.Image = Frm_homeSaving.PictureBox1.Image
            Label4.Text = "1000" + BigConfig.Home.section2(1).unit
        End If
        Frm_homeSaving.Close()
    End Sub

    Private Sub PictureBox2_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox2.DoubleClick
        UiSymbolButton2_Click(Nothing, Nothing)
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        UiSymbolButton3.Visible = False
        ' Index 2 links the third tile to section2(2).
        Frm_homeSaving.savingID = 2
        If Frm_homeSaving.ShowDialog() = DialogResult.OK Then
            Label7.Text = BigConfig.Home.section2(2).title
            PictureBox3.Image = Frm_homeSaving.PictureBox1.Image
            Label6.Text = "1000" + BigConfig.Home.section2(2).unit
        End If
        Frm_homeSaving.Close()
    End Sub

    Private Sub PictureBox3_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox3.DoubleClick
        UiSymbolButton3_Click(Nothing, Nothing)
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        UiSymbolButton4.Visible = False
        ' Index 3 links the fourth tile to section2(3).
        Frm_homeSaving.savingID = 3
        If Frm_homeSaving.ShowDialog() = DialogResult.OK Then
            Label9.Text = BigConfig.Home.section2(3).title
            PictureBox4.Image = Frm_homeSaving.PictureBox1.Image
            Label8.Text = "1000" + BigConfig.Home.section2(3).unit
        End If
        Frm_homeSaving.Close()
    End Sub

    Private Sub PictureBox4_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox4.DoubleClick
        UiSymbolButton4_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Sets the default captions of the four tiles from the current Language. Simplified and
    ''' Traditional Chinese have their own text, and every other language falls to English.
    ''' </summary>
    Private Sub Linguister()
        Select Case Language
            Case _Language.简体中文
                Label2.Text = "等效植树量(棵)"
                Label5.Text = "等效植树量(棵)"
                Label7.Text = "等效植树量(棵)"
                Label9.Text = "等效植树量(棵)"
            Case _Language.繁体中文
                Label2.Text = "等效植樹量(棵)"
                Label5.Text = "等效植樹量(棵)"
                Label7.Text = "等效植樹量(棵)"
                Label9.Text = "等效植樹量(棵)"

            ' Case Else covers any language other than the two Chinese variants, so a newly added
            ' language shows English until it gets its own case.
            Case Else
                Label2.Text = "Tree planting"
                Label5.Text = "Tree planting"
                Label7.Text = "Tree planting"
                Label9.Text = "Tree planting"

        End Select
    End Sub


End Class
