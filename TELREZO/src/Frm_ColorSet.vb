' Edits the colour entries kept in BigConfig.ColorSet, showing each one as a UC_ColorSet row in a
' flow panel. Each time the form becomes visible it relabels its buttons and rebuilds the rows
' from the config through ReadValue. On Finalize, unless SystemCloseFlag is set, WriteValue turns
' the rows back into eight-hex-digit ARGB strings. The loadFailed flag links the two, so a load
' that threw never overwrites the stored colours.
Imports Sunny.UI

Public Class Frm_ColorSet
    Implements BaseFrm

    ''' <summary>
    ''' ReadValue clears this at its start and sets it when its load throws; while it is True,
    ''' WriteValue saves nothing.
    ''' </summary>
    Private loadFailed As Boolean

    Private Sub Frm_PortSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.UiFlowLayoutPanel1.RectSides = ToolStripStatusLabelBorderSides.None
    End Sub


    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            Linguister()
            ReadValue()
        End If
    End Sub

    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize
        If Not SystemCloseFlag Then
            WriteValue()
        End If


    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' The new row keeps its default control values and is appended last; SetColorID then
        ' renumbers every row, so it shows the row count.
        Dim aData As New UC_ColorSet
        aData.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
        aData.frmColorSet = Me
        Me.UiFlowLayoutPanel1.Add(aData)
        SetColorID()
    End Sub


    Public Sub ReadValue() Implements BaseFrm.ReadValue
        Dim aData As UC_ColorSet

        ''读取配色数据
        loadFailed = False
        Try
            ' Old rows are removed before the empty checks, so a null or empty ColorSet leaves an
            ' empty panel and never starts Timer1.
            ClearControls(Me.UiFlowLayoutPanel1.FlowLayoutPanel.Controls)

            If BigConfig.ColorSet Is Nothing Then Exit Sub
            If BigConfig.ColorSet.Length = 0 Then Exit Sub

            Dim itemList As New List(Of UC_ColorSet)

            ''添加项目
            For x As Integer = 0 To BigConfig.ColorSet.Length - 1
                aData = New UC_ColorSet
                aData.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
                aData.UiTextBox1.Text = BigConfig.ColorSet(x).description
                aData.id = BigConfig.ColorSet(x).id

                ''ARGB
                Dim atmp1 As String = BigConfig.ColorSet(x).value
                ' Short values are padded with zeros and long ones are cut to eight characters;
                ' for example "FF12" becomes "FF120000", giving a=255, r=18, g=0, b=0.
                atmp1 = Microsoft.VisualBasic.Left(atmp1 & "00000000", 8)
                ' A non-hex pair throws on conversion, and the catch below then stops the whole
                ' load; the stored colours are then kept when the page is left.
                Dim a As Integer = "&H" & Mid(atmp1, 1, 2)
                Dim r As Integer = "&H" & Mid(atmp1, 3, 2)
                Dim g As Integer = "&H" & Mid(atmp1, 5, 2)
                Dim b As Integer = "&H" & Mid(atmp1, 7, 2)

                ' The dialog holds only RGB; alpha lives in the up-down control, and the preview
                ' label combines both.
                aData.ColorDialog1.Color = Color.FromArgb(r, g, b)
                aData.UiIntegerUpDown1.Value = a

                aData.Label1.BackColor = Color.FromArgb(a, r, g, b)

                itemList.Add(aData)
                aData.frmColorSet = Me
                ' The shown number is the row position plus one, not the stored id.
                aData.ColorID.Text = x + 1
            Next

            ''局部刷新
            Me.UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = False
            Me.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.AddRange(itemList.ToArray)

            ''局部刷新
            Me.Timer1.Enabled = True
        Catch ex As Exception
            loadFailed = True
            MsgBox("LoadData Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Exit Sub
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ''局部刷新
        Me.Timer1.Enabled = False
        Me.UiFlowLayoutPanel1.FlowLayoutPanel.VerticalScroll.Value = 0
        Me.UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = True
    End Sub


    Public Sub WriteValue() Implements BaseFrm.WriteValue
        If loadFailed Then Exit Sub
        Dim aData As UC_ColorSet

        Try
            ' The array is sized from all panel controls, but x advances only for UC_ColorSet
            ' rows. An empty panel gives Count - 1 = -1, which is a zero-length array.
            ReDim BigConfig.ColorSet(Me.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count - 1)
            Dim x As Integer

            For Each none In Me.UiFlowLayoutPanel1.FlowLayoutPanel.Controls
                If TypeOf none Is UC_ColorSet Then
                    aData = none


                    ' The id saved is the shown position number, not aData.id, so saved ids run 1
                    ' to n in panel order.
                    BigConfig.ColorSet(x).id = CInt(Val(aData.ColorID.Text))
                    BigConfig.ColorSet(x).description = aData.UiTextBox1.Text
                    Dim atmp1 As String

                    ' Alpha comes first, then R, G and B, each as two uppercase hex digits. For
                    ' example, alpha 128, R 5, G 255, B 0 gives "8005FF00", the layout ReadValue
                    ' parses.
                    atmp1 = Strings.Right("00" & Hex(aData.UiIntegerUpDown1.Value), 2)
                    atmp1 = atmp1 & Strings.Right("00" & Hex(aData.ColorDialog1.Color.R), 2)
                    atmp1 = atmp1 & Strings.Right("00" & Hex(aData.ColorDialog1.Color.G), 2)
                    atmp1 = atmp1 & Strings.Right("00" & Hex(aData.ColorDialog1.Color.B), 2)

                    BigConfig.ColorSet(x).value = atmp1
                    x += 1
                End If
            Next

        Catch ex As Exception
            MsgBox("WriteValue Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Exit Sub
        End Try

    End Sub


    Protected Overrides ReadOnly Property CreateParams As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' &H2000000 is WS_EX_COMPOSITED, which paints the window and its children
            ' double-buffered.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property


    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ' Only the panel is cleared; the config changes when WriteValue runs on Finalize.
            Me.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Clear()
        End If
    End Sub


#Region "语言切换"
    Private Sub Linguister()
        ' Traditional Chinese differs only in the delete label; any other language falls through
        ' to English.
        If Language = _Language.简体中文 Then
            Me.uiSymbolButton1.Text = "添加配色"
            Me.UiSymbolButton2.Text = "删除全部"
        ElseIf Language = _Language.繁体中文 Then
            Me.uiSymbolButton1.Text = "添加配色"
            Me.UiSymbolButton2.Text = "刪除全部"
        Else
            Me.uiSymbolButton1.Text = "  Add"
            Me.UiSymbolButton2.Text = "Delete All"
        End If
    End Sub

#End Region

    Private Sub UiFlowLayoutPanel1_Click(sender As Object, e As EventArgs) Handles UiFlowLayoutPanel1.Click

    End Sub


    ''' <summary>
    ''' Numbers the rows from 1 in panel order, skipping controls that are not UC_ColorSet.
    ''' </summary>
    Public Sub SetColorID()
        Dim atmpcolorID As Integer = 1
        For Each none In Me.UiFlowLayoutPanel1.FlowLayoutPanel.Controls
            If TypeOf none Is UC_ColorSet Then
                CType(none, UC_ColorSet).ColorID.Text = atmpcolorID
                atmpcolorID += 1
            End If
        Next

    End Sub


End Class
