' Lets the user edit a 240 by 128 monochrome picture as a grid of enlarged cells. Left-drag paints
' cells black, right-drag clears them, and buttons shift the whole picture by one cell, invert it,
' step through an undo history, save it as a BMP or hand it back. PointArr holds the picture:
' DrawRec changes one cell and its on-screen square, while DrawPic repaints the grid and every
' cell from the array after bulk changes. Each change ends with AddRecord pushing a copy of the
' array onto TempArrList, newest first, and CurrIndex tracks which entry is being viewed, with -1
' meaning the latest. The picture is exchanged with the rest of the program through
' ModDefine.selectPic, which is read on load and replaced on OK, with black pixels meaning set
' cells.
Imports System.Drawing
Imports ThoughtWorks.QRCode.Codec
Imports System.Drawing.Imaging
Imports System.Windows.Forms


Public Class Frm_EditPic95
    ''' <summary>
    ''' Screen pixels per picture cell; each cell gets CellSize-1 pixels of fill and one pixel of
    ''' grid line.
    ''' </summary>
    Private CellSize As Integer = 4
    ''' <summary>
    ''' VB bounds are inclusive, so this is 240 columns by 128 rows, indexed (x, y); True means a
    ''' black cell.
    ''' </summary>
    Private PointArr(239, 127) As Boolean
    ''' <summary>
    ''' Position in TempArrList currently shown; -1 means the newest state is displayed and no undo
    ''' is in progress, otherwise PointArr holds a copy of TempArrList(CurrIndex).
    ''' </summary>
    Private CurrIndex As Integer = -1
    ''' <summary>
    ''' 960 by 512 pixels of grid; these depend on CellSize being initialized first, which the
    ''' declaration order ensures.
    ''' </summary>
    Private PicWidth As Integer = 240 * CellSize
    Private PicHeight As Integer = 128 * CellSize
    ''' <summary>
    ''' Color for the current stroke; DrawPic also overwrites it, so MouseDown must set it again
    ''' before painting.
    ''' </summary>
    Private SBColor As Color
    Private IfDraw As Boolean = False
    Private BMP As Bitmap
    ''' <summary>
    ''' Undo history of up to 50 snapshots, index 0 the newest.
    ''' </summary>
    Private TempArrList As New List(Of Boolean(,))
    ''' <summary>
    ''' Set when a stroke actually flips a cell, so MouseUp records history only for strokes that
    ''' changed something.
    ''' </summary>
    Private ifRecond As Boolean
    ''' <summary>
    ''' True from MouseDown until the first changing cell of the stroke, so the state before the
    ''' stroke is recorded at most once.
    ''' </summary>
    Private firstDraw As Boolean

    Private Enum Direction
        top
        button
        left
        right
    End Enum

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Dim X As Integer = e.X \ CellSize
        Dim y As Integer = e.Y \ CellSize
        If e.Button = Windows.Forms.MouseButtons.Left Then
            SBColor = Color.Black
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            ' Right button erases by painting with the background color, which DrawRec treats as
            ' clearing the cell.
            SBColor = PictureBox1.BackColor
        End If
        IfDraw = True
        Me.firstDraw = True
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        IfDraw = False
        If ifRecond Then
            AddRecord()
            ' After a changed stroke the new state is at index 0, so navigation resets to the
            ' newest entry and only stepping back is possible.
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

    Private Sub PictureBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        ' Covers a press and release without movement, where MouseMove would not have painted.
        DrawRec(e.X, e.Y)
    End Sub

    Private Sub DrawRec(ByVal X As Integer, ByVal y As Integer)
        Dim gr As Graphics
        Dim x1, y1 As Integer
        ' Checked before dividing, since integer division truncates toward zero: during a drag
        ' that leaves the box, X = -3 gives -3 \ 4 = 0 and would paint column 0.
        If X < 0 Or y < 0 Then Return
        x1 = X \ CellSize
        y1 = y \ CellSize
        If x1 > 239 Or y1 > 127 Then Return
        gr = Graphics.FromImage(BMP)
        Dim cellBrush As New SolidBrush(SBColor)
        ' Example: mouse at (10, 7) maps to cell (2, 1), filled at (9, 5) with size 3 by 3,
        ' leaving the grid lines at x = 8 and y = 4 untouched.
        gr.FillRectangle(cellBrush, CellSize * x1 + 1, CellSize * y1 + 1, CellSize - 1, CellSize - 1)
        cellBrush.Dispose()
        gr.Dispose()

        ' Only a real change counts: painting an already black cell or clearing an empty one
        ' leaves ifRecond alone.
        If SBColor = Color.Black And Not PointArr(x1, y1) Then
            Me.ifRecond = True
            ' A shown undone state is not at index 0, so it is pushed first; the array is still
            ' unmodified here because PointArr is updated only at the end.
            If CurrIndex <> -1 And Me.firstDraw Then
                Me.firstDraw = False
                AddRecord()
            End If

        End If
        If SBColor = PictureBox1.BackColor And PointArr(x1, y1) Then
            Me.ifRecond = True
            If CurrIndex <> -1 And Me.firstDraw Then
                Me.firstDraw = False
                AddRecord()
            End If
        End If

        ' The array is updated after the history check so a snapshot taken above holds the
        ' pre-stroke cell.
        PictureBox1.Image = BMP
        If SBColor = Color.Black Then
            PointArr(x1, y1) = True
        Else
            PointArr(x1, y1) = False
        End If
    End Sub
    ''' <summary>
    ''' Repaints the grid and every cell from PointArr; used after any change to many cells.
    ''' </summary>
    Private Sub DrawPic()
        DrawTable()
        Dim gr As Graphics
        Dim x1, y1 As Integer
        gr = Graphics.FromImage(BMP)
        For x1 = 0 To 239
            For y1 = 0 To 127
                If PointArr(x1, y1) Then
                    SBColor = Color.Black
                Else
                    SBColor = PictureBox1.BackColor
                End If
                Dim cellBrush As New SolidBrush(SBColor)
                gr.FillRectangle(cellBrush, CellSize * x1 + 1, CellSize * y1 + 1, CellSize - 1, CellSize - 1)
                cellBrush.Dispose()
            Next
        Next
        gr.Dispose()
        PictureBox1.Image = BMP
    End Sub
    ''' <summary>
    ''' Draws dotted lines at every multiple of CellSize, 4 to 960 across and 4 to 512 down, which
    ''' the cell fills of DrawRec and DrawPic never cover.
    ''' </summary>
    Private Sub DrawTable()
        Dim gr As Graphics
        Dim i As Integer
        gr = Graphics.FromImage(BMP)

        '设置画笔
        Dim dotPen As New Pen(Color.Black)
        dotPen.DashStyle = Drawing2D.DashStyle.Dot

        '画横线
        For i = CellSize To PicHeight Step CellSize
            gr.DrawLine(dotPen, 1, i, PicWidth, i)
        Next
        '画竖线
        For i = CellSize To PicWidth Step CellSize
            gr.DrawLine(dotPen, i, 1, i, PicHeight)
        Next
        dotPen.Dispose()
        gr.Dispose()
        PictureBox1.Image = BMP
    End Sub


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ' Black pixels become set cells and any other color, including near-black, clears;
        ' GetPixel reads columns 0 to 239 and rows 0 to 127, so the image must be at least 240 by
        ' 128.
        If ModDefine.selectPic IsNot Nothing Then
            For i As Integer = 0 To PointArr.GetLength(0) - 1
                For j As Integer = 0 To PointArr.GetLength(1) - 1
                    If ModDefine.selectPic.GetPixel(i, j).ToArgb = Color.Black.ToArgb Then
                        Me.PointArr(i, j) = True
                    Else
                        Me.PointArr(i, j) = False
                    End If
                Next
            Next
        Else
            Me.PointArr = New Boolean(239, 127) {}

        End If
        ' The bitmap is sized to the picture box, so grid drawing beyond that size is clipped.
        Me.BMP = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        DrawPic()
        ' The initial state becomes history entry 0, which stepping back depends on.
        AddRecord()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Builds a 240 by 128 bitmap, black for set cells and white otherwise, matching what
        ' Form2_Load reads back.
        Dim B As New Bitmap(PointArr.GetLength(0), PointArr.GetLength(1))
        For i As Integer = 0 To PointArr.GetLength(0) - 1
            For j As Integer = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) Then
                    B.SetPixel(i, j, Color.Black)
                Else
                    B.SetPixel(i, j, Color.White)
                End If
            Next
        Next
        ' The shared picture is replaced only here; Button1 closes without touching it.
        ModDefine.selectPic = B
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub MovePic(ByVal direc As Direction)
        ' A shown undone state is pushed first so the shift lands on top of it in history.
        If Me.CurrIndex <> -1 Then
            AddRecord()
        End If
        Me.CurrIndex = -1
        Button8.Enabled = True
        Button9.Enabled = False

        If direc = Direction.top Then
            ' Each row moves up one; row 0 is lost and row 127 is cleared afterwards.
            For j As Integer = 0 To 239
                For i As Integer = 1 To 127
                    Me.PointArr(j, i - 1) = Me.PointArr(j, i)
                Next
            Next
            For j As Integer = 0 To 239
                Me.PointArr(j, 127) = False
            Next
            DrawPic()
        ElseIf direc = Direction.button Then

            ' Walks from the bottom up so each source row is copied before being overwritten:
            ' first (x, 127) takes (x, 126), last (x, 1) takes (x, 0); then row 0 is cleared.
            For j As Integer = 0 To 239
                For i As Integer = 1 To 127
                    Me.PointArr(239 - j, 127 - i + 1) = Me.PointArr(239 - j, 127 - i)
                Next
            Next
            For j As Integer = 0 To 239
                Me.PointArr(j, 0) = False
            Next
            DrawPic()

        ElseIf direc = Direction.left Then
            For j As Integer = 1 To 239
                For i As Integer = 0 To 127
                    Me.PointArr(j - 1, i) = Me.PointArr(j, i)
                Next
            Next
            For j As Integer = 0 To 127
                Me.PointArr(239, j) = False
            Next
            DrawPic()
        ElseIf direc = Direction.right Then
            ' Same reverse order for columns: column 239 takes 238 first, and column 0 is cleared
            ' afterwards.
            For j As Integer = 1 To 239
                For i As Integer = 0 To 127
                    Me.PointArr(239 - j + 1, 127 - i) = Me.PointArr(239 - j, 127 - i)
                Next
            Next
            For j As Integer = 0 To 127
                Me.PointArr(0, j) = False
            Next
            DrawPic()
        End If
        ' Records the shifted state as the new index 0.
        AddRecord()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        MovePic(Direction.top)
    End Sub

    ''' <summary>
    ''' Copies element by element so PointArr never becomes the same array as a history entry;
    ''' drawing would otherwise alter the stored snapshot.
    ''' </summary>
    Private Sub CopyArr(ByRef Source As Boolean(,), ByRef Target As Boolean(,))
        For i As Integer = 0 To UBound(Source, 1)
            For j As Integer = 0 To UBound(Source, 2)
                Target(i, j) = Source(i, j)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clone gives an independent Boolean array since the elements are values; when 50 entries
    ''' exist the oldest, at the end, is dropped before inserting.
    ''' </summary>
    Private Sub AddRecord()
        If Me.TempArrList.Count < 50 Then
            Me.TempArrList.Insert(0, DirectCast(Me.PointArr.Clone(), Boolean(,)))
        Else
            Me.TempArrList.RemoveAt(TempArrList.Count - 1)
            Me.TempArrList.Insert(0, DirectCast(Me.PointArr.Clone(), Boolean(,)))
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
        ' Stepping back from the newest state starts at index 1, because index 0 holds what is
        ' already displayed. Example with entries [C, B, A] and C shown: the first press shows B
        ' at 1, the second shows A at 2 and disables this button.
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
        ' Steps toward newer entries; reaching index 0 shows the newest recorded state and
        ' disables this button.
        CurrIndex -= 1
        CopyArr(TempArrList(CurrIndex), PointArr)
        DrawPic()
        Button8.Enabled = True
        If CurrIndex = 0 Then
            Button9.Enabled = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim B As New Bitmap(PointArr.GetLength(0), PointArr.GetLength(0))
        For i As Integer = 0 To PointArr.GetLength(0) - 1
            For j As Integer = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) Then
                    B.SetPixel(i, j, Color.Black)
                Else
                    B.SetPixel(i, j, Color.White)
                End If
            Next
        Next
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' As in MovePic, a shown undone state is pushed before the change so the inverted state
        ' sits above it.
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
        Dim saveFD As New SaveFileDialog
        saveFD.Filter = "bmp files (*.bmp)|*.bmp"
        saveFD.DefaultExt = "bmp"
        saveFD.RestoreDirectory = True
        ' Builds the same black-and-white 240 by 128 bitmap as Button2 before asking for a file
        ' name; it is disposed whether or not the user saves.
        Dim B As New Bitmap(PointArr.GetLength(0), PointArr.GetLength(1))
        For i As Integer = 0 To PointArr.GetLength(0) - 1
            For j As Integer = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) Then
                    B.SetPixel(i, j, Color.Black)
                Else
                    B.SetPixel(i, j, Color.White)
                End If
            Next
        Next
        If saveFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The dialog adds ".bmp" to the chosen name when it has no extension.
            B.Save(saveFD.FileName, Imaging.ImageFormat.Bmp)
        End If
        B.Dispose()
        saveFD.Dispose()
    End Sub
    ''' <summary>
    ''' Sets captions for the form and four buttons from Common.Language; any value other than the
    ''' two Chinese ones gets English text.
    ''' </summary>
    Public Sub Linguister()
        If Common.Language = Common._Language.简体中文 Then
            Me.Text = "编辑图片"
            Button10.Text = "颜色翻转"
            Button3.Text = "保存液晶图片"
            Button2.Text = "确定"
            Button1.Text = "取消"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Me.Text = "編輯圖片"
            Button10.Text = "顔色翻轉"
            Button3.Text = "保存液晶圖片"
            Button2.Text = "確定"
            Button1.Text = "取消"
        Else
            Me.Text = "Edit Picture"
            Button10.Text = "Color Invert"
            Button3.Text = "Save Picture"
            Button2.Text = "Ok"
            Button1.Text = "Cancel"
        End If
    End Sub
End Class
