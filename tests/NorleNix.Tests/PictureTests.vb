''' <summary>The two LCD picture editors, through ModDefine.selectPic as a host uses them.</summary>
Public Class PictureTests
    ''' <summary>
    ''' The protected OnMouseDown/OnMouseClick/OnMouseUp handler is called by name, with the left
    ''' button at (x, y).
    ''' </summary>
    Private Shared Sub Mouse(pb As Control, what As String, x As Integer, y As Integer)
        Raise(pb, "OnMouse" & what, New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    ''' <summary>Paints cell (cx, cy) with a click, presses the buttons named in more, then OK.</summary>
    Private Shared Function PaintCell(editor As Form, cell As Integer, cx As Integer, cy As Integer, ParamArray more As String()) As DialogResult
        Dim result As DialogResult
        Run(Sub()
                OnDialog(editor.GetType().Name, Sub(f)
                                                    Dim pb = Ctl(Of PictureBox)(f, "PictureBox1")
                                                    ' Each click point is 2 px inside the cell's
                                                    ' top-left corner. With cell 8 and cell (2,3), that
                                                    ' is (18,26), which lands on picture pixel (2,3).
                                                    Mouse(pb, "Down", cx * cell + 2, cy * cell + 2)
                                                    Mouse(pb, "Click", cx * cell + 2, cy * cell + 2)
                                                    Mouse(pb, "Up", cx * cell + 2, cy * cell + 2)
                                                    For Each b In more
                                                        Ctl(Of Button)(f, b).PerformClick()
                                                    Next
                                                    ' Button2 is pressed last in every run, and the
                                                    ' dialog then returns OK with the edited picture in
                                                    ' selectPic.
                                                    Ctl(Of Button)(f, "Button2").PerformClick()
                                                End Sub)
                result = editor.ShowDialog()
                editor.Dispose()
                ClearDialogs()
            End Sub)
        Return result
    End Function

    <Fact>
    Public Sub Editor132x64PaintsAndReturnsThePicture()
        ModDefine.selectPic = Nothing
        ' With no loaded picture, Frm_EditPic yields 132×64, with 8 px per cell on screen; only
        ' pixel (2,3) turns black and its neighbour (3,3) stays white.
        Assert.Equal(DialogResult.OK, PaintCell(New Frm_EditPic, 8, 2, 3))
        Dim pic = ModDefine.selectPic
        Assert.Equal(New Size(132, 64), pic.Size)
        Assert.Equal(Color.Black.ToArgb(), pic.GetPixel(2, 3).ToArgb())
        Assert.Equal(Color.White.ToArgb(), pic.GetPixel(3, 3).ToArgb())
        ' Saving as BMP and reading the file back checks that the black pixel survives a file
        ' round trip.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".bmp")
        pic.Save(file, Imaging.ImageFormat.Bmp)
        Using back As New Bitmap(file)
            Assert.Equal(Color.Black.ToArgb(), back.GetPixel(2, 3).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub Editor240x128KeepsTheLoadedPicture()
        Dim start As New Bitmap(240, 128)
        Using g = Graphics.FromImage(start)
            g.Clear(Color.White)
        End Using
        start.SetPixel(200, 100, Color.Black)
        ModDefine.selectPic = start
        ' Frm_EditPic95 uses 4 px per cell, so the click at (42,82) paints pixel (10,20). The
        ' loaded pixel (200,100) stays black, which shows that the editor starts from selectPic
        ' rather than a blank picture.
        Assert.Equal(DialogResult.OK, PaintCell(New Frm_EditPic95, 4, 10, 20))
        Dim pic = ModDefine.selectPic
        Assert.Equal(New Size(240, 128), pic.Size)
        Assert.Equal(Color.Black.ToArgb(), pic.GetPixel(200, 100).ToArgb())
        Assert.Equal(Color.Black.ToArgb(), pic.GetPixel(10, 20).ToArgb())
    End Sub

    <Fact>
    Public Sub UndoAfterAShiftOrAnInversionGoesBackOneStep()
        ' Undo, shift right, undo: the picture before the shift, not the undone stroke.
        ModDefine.selectPic = Nothing
        PaintCell(New Frm_EditPic, 8, 2, 3, "Button8", "Button5", "Button8")
        ' Both pixels are white: the stroke is gone and no shifted copy remains at (3,3).
        Assert.Equal(Color.White.ToArgb(), ModDefine.selectPic.GetPixel(2, 3).ToArgb())
        Assert.Equal(Color.White.ToArgb(), ModDefine.selectPic.GetPixel(3, 3).ToArgb())
        ' Invert, undo: the picture before the inversion.
        ModDefine.selectPic = New Bitmap(240, 128)
        ' Button10 inverts and Button8 undoes; the painted cell (10,20) must remain black and
        ' (11,20) white.
        PaintCell(New Frm_EditPic95, 4, 10, 20, "Button10", "Button8")
        Assert.Equal(Color.Black.ToArgb(), ModDefine.selectPic.GetPixel(10, 20).ToArgb())
        Assert.Equal(Color.White.ToArgb(), ModDefine.selectPic.GetPixel(11, 20).ToArgb())
    End Sub
End Class
