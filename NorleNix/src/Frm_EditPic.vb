' Lets the user edit a 132 by 64 monochrome picture as a grid of 8-pixel cells. Mouse strokes set
' or clear cells in a Boolean array, and the on-screen bitmap is always repainted from that array.
' Buttons shift the picture by one cell, invert it, save it as a BMP, or hand it back through
' ModDefine.selectPic. Each finished change pushes a copy of the array onto a 50-entry history,
' and CurrIndex tracks which entry is shown while stepping through it. Editing paths therefore
' record the shown state before changing it and reset CurrIndex afterwards.
Imports System.Drawing.Drawing2D

Public Class Frm_EditPic

#Region "Fields"

    Private CellSize As Integer = 8
    ''' <summary>
    ''' Cell states indexed (column, row) over 0..131 and 0..63, where True is a black cell. The
    ''' loops in DrawRec, DrawPic and MovePic use the same literal bounds.
    ''' </summary>
    Private PointArr(131, 63) As Boolean
    ''' <summary>
    ''' Position in TempArrList of the snapshot being shown. The value -1 means the live state,
    ''' which is also entry 0. Button8 and Button9 move it, and edits set it back to -1.
    ''' </summary>
    Private CurrIndex As Integer = -1
    ''' <summary>
    ''' 1056 by 512 pixels, used only as the extent of the grid lines in DrawTable.
    ''' </summary>
    Private PicWidth As Integer = 132 * CellSize
    Private PicHeight As Integer = 64 * CellSize
    ''' <summary>
    ''' Brush colour for the current stroke: black draws and the PictureBox back colour erases.
    ''' DrawPic overwrites it per cell and leaves it at the colour of cell (131,63), so it holds the
    ''' stroke colour only after MouseDown sets it.
    ''' </summary>
    Private SBColor As Color
    ''' <summary>
    ''' True between MouseDown and MouseUp, so MouseMove paints only while a button is held.
    ''' </summary>
    Private IfDraw As Boolean = False
    Private BMP As Bitmap

#End Region

#Region " Enums "

    Private Enum Direction
        top
        button
        left
        right
    End Enum

#End Region

#Region "PictureBox"

    ''' <summary>
    ''' Undo history, newest first: entry 0 is the latest recorded state.
    ''' </summary>
    Private TempArrList As New List(Of Boolean(,))
    ''' <summary>
    ''' ifRecond marks that the current stroke changed at least one cell, so MouseUp records it.
    ''' firstDraw lets a stroke that starts while browsing history push the shown state once, before
    ''' its first change.
    ''' </summary>
    Private ifRecond As Boolean, firstDraw As Boolean

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Dim X As Integer = e.X \ CellSize
        Dim Y As Integer = e.Y \ CellSize
        If e.Button = Windows.Forms.MouseButtons.Left Then
            SBColor = Color.Black
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            SBColor = PictureBox1.BackColor
        End If
        IfDraw = True
        firstDraw = True
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        IfDraw = False
        ' Only strokes that changed a cell create an entry. After recording, the view is the live
        ' state again, so stepping back is enabled and stepping forward disabled.
        If ifRecond = True Then
            AddRecord()
            CurrIndex = -1
            Button8.Enabled = True
            Button9.Enabled = False
            ifRecond = False
        End If
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If IfDraw Then
            DrawRec(e.X, e.Y)
        End If
    End Sub

    ''' <summary>
    ''' A click without movement still paints the cell under the cursor. After a drag, it repeats on
    ''' a cell already set, which changes nothing.
    ''' </summary>
    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        DrawRec(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' 先检查该区域是否被选中，如果选中则重画
    ''' </summary>
    ''' <param name="X"></param>
    ''' <param name="y"></param>
    ''' <remarks></remarks>
    Private Sub DrawRec(ByVal X As Integer, ByVal y As Integer)
        ' Tested on raw pixels because integer division truncates toward zero. For example, -3 \ 8
        ' is 0, so a drag past the left or top edge would otherwise paint cell 0.
        If X < 0 Or y < 0 Then Exit Sub
        Dim g As Graphics
        g = Graphics.FromImage(BMP)
        Dim x1, y1 As Integer
        x1 = X \ CellSize
        y1 = y \ CellSize
        ' Drags beyond the grid are ignored: X = 1060 gives cell 132 and exits, while X = 1055
        ' gives 131.
        If x1 > 131 Or y1 > 63 Then
            g.Dispose()
            Exit Sub
        End If
        Dim sb As New SolidBrush(SBColor)
        ' Fills the 7 by 7 interior one pixel past the cell corner, so the dotted lines at
        ' multiples of 8 stay visible. For example, cell (2,1) covers pixels 17..23 by 9..15.
        g.FillRectangle(sb, CellSize * x1 + 1, CellSize * y1 + 1, CellSize - 1, CellSize - 1)
        sb.Dispose()
        g.Dispose()
        ' The array is compared before it is updated below, so only a real change counts. If the
        ' stroke started while an older snapshot was shown, that snapshot is pushed once, and the
        ' stroke's result lands above it at MouseUp.
        If SBColor = Color.Black And PointArr(x1, y1) = False Then
            ifRecond = True 'True用 For Move
            If CurrIndex <> -1 And firstDraw = True Then
                firstDraw = False
                AddRecord()
            End If
        End If
        If SBColor = PictureBox1.BackColor And PointArr(x1, y1) = True Then
            ifRecond = True 'True用 For Move
            If CurrIndex <> -1 And firstDraw = True Then
                firstDraw = False
                AddRecord()
            End If
        End If
        PictureBox1.Image = BMP
        If SBColor = Color.Black Then
            PointArr(x1, y1) = True
        Else
            PointArr(x1, y1) = False
        End If
    End Sub

    ''' <summary>
    ''' Repaints the whole bitmap from PointArr: the grid first, then every cell. It is used after
    ''' changes made to the array outside DrawRec.
    ''' </summary>
    Private Sub DrawPic()
        DrawTable()
        Dim g As Graphics
        g = Graphics.FromImage(BMP)
        Dim x, y As Integer
        For x = 0 To 131
            For y = 0 To 63
                If PointArr(x, y) Then
                    SBColor = Color.Black
                Else
                    SBColor = PictureBox1.BackColor
                End If
                Dim sb As New SolidBrush(SBColor)
                g.FillRectangle(sb, CellSize * x + 1, CellSize * y + 1, CellSize - 1, CellSize - 1)
                sb.Dispose()
            Next
        Next
        g.Dispose()

        PictureBox1.Image = BMP
    End Sub

    Private Sub DrawTable()
        Dim g As Graphics
        g = Graphics.FromImage(BMP)
        Dim p As New Pen(Color.Black)
        p.DashStyle = Drawing2D.DashStyle.Dot
        Dim X, y As Integer
        ' Lines fall at 8, 16, ... up to 512 vertically and 1056 horizontally, with none drawn at
        ' 0.
        For y = CellSize To PicHeight Step CellSize
            g.DrawLine(p, 1, y, PicWidth, y)
        Next
        For X = CellSize To PicWidth Step CellSize
            g.DrawLine(p, X, 1, X, PicHeight)
        Next
        p.Dispose()
        g.Dispose()
        PictureBox1.Image = BMP
    End Sub
#End Region

#Region "Form"

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()

        ' Reads the top-left 132 by 64 pixels of the supplied image, so the image must be at least
        ' that size. Only exact black becomes a set cell.
        If ModDefine.selectPic IsNot Nothing Then
            Dim i, j As Integer
            For i = 0 To PointArr.GetLength(0) - 1
                For j = 0 To PointArr.GetLength(1) - 1
                    If ModDefine.selectPic.GetPixel(i, j).ToArgb = Color.Black.ToArgb Then
                        PointArr(i, j) = True
                    Else
                        PointArr(i, j) = False
                    End If
                Next
            Next
        Else
            ReDim PointArr(131, 63)
        End If
        BMP = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        DrawPic()

        ' Seeds the history with the starting picture as entry 0.
        AddRecord()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes without writing ModDefine.selectPic or setting DialogResult to OK.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '输出截面的内容
        Dim bm As Bitmap
        ' Converts cells one-to-one into a 132 by 64 bitmap: black for set cells and white
        ' otherwise, which Form2_Load reads back.
        bm = New Bitmap(PointArr.GetLength(0), PointArr.GetLength(1))
        Dim i, j As Integer
        For i = 0 To PointArr.GetLength(0) - 1
            For j = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) = True Then
                    bm.SetPixel(i, j, Color.Black)
                Else
                    bm.SetPixel(i, j, Color.White)
                End If
            Next
        Next
        ModDefine.selectPic = bm

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub MovePic(ByVal direc As Direction)
        ' If an older snapshot is shown, it is pushed first so the shift is recorded on top of
        ' what the user sees.
        If CurrIndex <> -1 Then
            AddRecord()
        End If
        CurrIndex = -1
        Button8.Enabled = True
        Button9.Enabled = False

        Dim i, j As Integer
        ' Shift up copies row j into j-1 in ascending order, so each source row is read before it
        ' is overwritten. The top row is lost and the bottom row cleared.
        If direc = Direction.top Then
            For i = 0 To 131
                For j = 1 To 63
                    PointArr(i, j - 1) = PointArr(i, j)
                Next
            Next
            For i = 0 To 131
                PointArr(i, 63) = False
            Next
            DrawPic()
        ElseIf direc = Direction.button Then
            ' Shift down copies 62 into 63, then 61 into 62, and so on. Walking downward means no
            ' row is overwritten before it is copied; row 0 is then cleared.
            For i = 0 To 131
                For j = 1 To 63
                    PointArr(131 - i, 63 - j + 1) = PointArr(131 - i, 63 - j)
                Next
            Next
            For i = 0 To 131
                PointArr(i, 0) = False
            Next
            DrawPic()
        ElseIf direc = Direction.left Then
            ' Shift left mirrors the upward case on columns, and column 131 is cleared.
            For i = 1 To 131
                For j = 0 To 63
                    PointArr(i - 1, j) = PointArr(i, j)
                Next
            Next
            For i = 0 To 63
                PointArr(131, i) = False
            Next
            DrawPic()
        ElseIf direc = Direction.right Then
            ' Shift right walks from column 130 into 131 downward, like the downward shift, and
            ' column 0 is cleared.
            For i = 1 To 131
                For j = 0 To 63
                    PointArr(131 - i + 1, 63 - j) = PointArr(131 - i, 63 - j)
                Next
            Next
            For i = 0 To 63
                PointArr(0, i) = False
            Next
            DrawPic()
        End If
        AddRecord()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MovePic(Direction.top)
    End Sub

    ''' <summary>
    ''' Copies element by element into the existing target, so the stored snapshot never becomes
    ''' PointArr itself. Bounds come from Source.
    ''' </summary>
    Private Sub CopyArr(ByRef Source(,) As Boolean, ByRef Target(,) As Boolean)
        Dim i, j As Integer

        For i = 0 To UBound(Source, 1)
            For j = 0 To UBound(Source, 2)
                Target(i, j) = Source(i, j)
            Next
        Next
    End Sub

    Private Sub AddRecord()

        ' At 50 entries, the oldest at the end is dropped before inserting, which keeps the count
        ' at 50. Clone gives a separate Boolean array, so later edits do not alter stored entries.
        If TempArrList.Count < 50 Then
            TempArrList.Insert(0, DirectCast(PointArr.Clone, Boolean(,)))
        Else
            TempArrList.RemoveAt(TempArrList.Count - 1)
            TempArrList.Insert(0, DirectCast(PointArr.Clone, Boolean(,)))
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MovePic(Direction.button)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MovePic(Direction.left)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MovePic(Direction.right)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Steps back into history. From -1 it jumps to entry 1, since entry 0 equals what is
        ' shown. With three entries, clicks show 1 then 2, and the button disables at index 2,
        ' which is Count - 1.
        If CurrIndex = -1 Then
            CurrIndex = 0
        End If
        CurrIndex += 1
        CopyArr(TempArrList(CurrIndex), PointArr)
        DrawPic()
        If CurrIndex > 0 Then
            Button9.Enabled = True
        End If
        If CurrIndex = TempArrList.Count - 1 Then
            Button8.Enabled = False
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Steps toward newer entries; reaching entry 0 disables this button.
        CurrIndex = CurrIndex - 1
        CopyArr(TempArrList(CurrIndex), PointArr)
        DrawPic()
        Button8.Enabled = True
        If CurrIndex = 0 Then
            Button9.Enabled = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '输出截面的内容
        Dim bm As Bitmap
        bm = New Bitmap(PointArr.GetLength(0), PointArr.GetLength(0))
        Dim i, j As Integer
        For i = 0 To PointArr.GetLength(0) - 1
            For j = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) = True Then
                    bm.SetPixel(i, j, Color.Black)
                Else
                    bm.SetPixel(i, j, Color.White)
                End If
            Next
        Next
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' When browsing history, records the shown snapshot first, as MovePic does. It then flips
        ' every cell and records the result.
        If CurrIndex <> -1 Then
            AddRecord()
        End If
        For i As Integer = 0 To PointArr.GetLength(0) - 1
            For j As Integer = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) Then
                    PointArr(i, j) = False
                Else
                    PointArr(i, j) = True
                End If
            Next
        Next
        DrawPic()
        AddRecord()
        CurrIndex = -1
        Button8.Enabled = True
        Button9.Enabled = False
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Writes the same black-and-white 132 by 64 bitmap as Button2 to a user-chosen file. The
        ' bitmap is built and disposed whether or not the dialog is confirmed.
        Dim saveDialog As New SaveFileDialog()
        saveDialog.Filter = "bmp files (*.bmp)|*.bmp"
        saveDialog.DefaultExt = "bmp"
        saveDialog.RestoreDirectory = True

        Dim bm As Bitmap
        bm = New Bitmap(PointArr.GetLength(0), PointArr.GetLength(1))
        Dim i, j As Integer
        For i = 0 To PointArr.GetLength(0) - 1
            For j = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) = True Then
                    bm.SetPixel(i, j, Color.Black)
                Else
                    bm.SetPixel(i, j, Color.White)
                End If
            Next
        Next
        If saveDialog.ShowDialog() = DialogResult.OK Then
            ' The dialog adds ".bmp" when the name has no extension.
            bm.Save(saveDialog.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
        End If
        bm.Dispose()
        saveDialog.Dispose()
    End Sub

    Public Sub Linguister()
        ' Any language other than the two Chinese options falls back to English. It runs first in
        ' Form2_Load, so captions are set before the form shows.
        If Common.Language = Common._Language.简体中文 Then
            Me.Text = "编辑图片"

            Me.Button10.Text = "颜色翻转"
            Me.Button3.Text = "保存液晶图片"
            Me.Button2.Text = "确定"
            Me.Button1.Text = "取消"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Me.Text = "編輯圖片"

            Me.Button10.Text = "顔色翻轉"
            Me.Button3.Text = "保存液晶圖片"
            Me.Button2.Text = "確定"
            Me.Button1.Text = "取消"
        Else
            Me.Text = "Edit Picture"

            Me.Button10.Text = "Color Invert"
            Me.Button3.Text = "Save Picture"
            Me.Button2.Text = "Ok"
            Me.Button1.Text = "Cancel"
        End If
    End Sub

#End Region

End Class
