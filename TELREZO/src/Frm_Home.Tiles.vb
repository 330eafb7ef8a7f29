' Builds the home page's tiles from BigConfig.Home and writes them back. Each time the page
' becomes visible, ReadValue clears the thirteen tile panels. It then puts one UC_homeModule per
' usable section1 entry into Pnl1–pnl10 and one UC_homeCurve per usable section3 entry into
' pnl11–pnl13, and fills four icon/label groups from section2. On Finalize, unless SystemCloseFlag
' is set, WriteValue rebuilds section1 and section3 from the first control of each panel. That
' control only exists if ReadValue ran first.
Imports TELREZOShare
Imports Newtonsoft.Json
Imports Sunny.UI

Partial Public Class Frm_Home
    Inherits Sunny.UI.UIPage
    Implements BaseFrm

    Private WithEvents UiSymbolButton1 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton

    ''' <summary>
    ''' Setting RectSides to None stops the flow panel and UiPanel2 from drawing border edges.
    ''' </summary>
    Private Sub Frm_PortSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UiFlowLayoutPanel1.RectSides = ToolStripStatusLabelBorderSides.None
        UiPanel2.RectSides = ToolStripStatusLabelBorderSides.None
    End Sub

    ''' <summary>
    ''' Runs on every show, so changes made elsewhere to BigConfig.Home appear on the next display;
    ''' hiding the page does nothing here. Texts are localised before the tiles are rebuilt.
    ''' </summary>
    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Linguister()
            ReadValue()

        End If
    End Sub

    ''' <summary>
    ''' Skipped when SystemCloseFlag is set, so the tile contents are not copied back into BigConfig
    ''' then; otherwise every close persists them through WriteValue.
    ''' </summary>
    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles Me.Finalize
        If SystemCloseFlag Then Return
        WriteValue()
    End Sub


    Sub ReadValue() Implements BaseFrm.ReadValue
        ' Panel4 to Panel7 are hidden on every read, whatever the configuration holds.
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        ' Each tile panel's controls go through ClearControls before any view is added. WriteValue
        ' reads back only Controls(0) of each panel, so that control must be the view added below.
        For Each OldPnl As Control In New Control() {Pnl1, Pnl2, Pnl3, Pnl4, Pnl5, pnl6, pnl7, pnl8, pnl9, pnl10, pnl11, pnl12, pnl13}
            ClearControls(OldPnl.Controls)
        Next
        If Not BigConfig.Home.section1 Is Nothing Then
            ' Entry i of section1 goes to panel i+1 only if the entry exists and has a non-empty
            ' blocks array. Example: with a length of 3, only Pnl1–Pnl3 can get a view. Entries
            ' past index 9 are never shown.
            If BigConfig.Home.section1.Length > 0 AndAlso Not BigConfig.Home.section1(0).blocks Is Nothing AndAlso BigConfig.Home.section1(0).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.homemodule = BigConfig.Home.section1(0)
                Pnl1.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 1 AndAlso Not BigConfig.Home.section1(1).blocks Is Nothing AndAlso BigConfig.Home.section1(1).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.homemodule = BigConfig.Home.section1(1)
                Pnl2.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 2 AndAlso Not BigConfig.Home.section1(2).blocks Is Nothing AndAlso BigConfig.Home.section1(2).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.homemodule = BigConfig.Home.section1(2)
                Pnl3.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 3 AndAlso Not BigConfig.Home.section1(3).blocks Is Nothing AndAlso BigConfig.Home.section1(3).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.homemodule = BigConfig.Home.section1(3)
                Pnl4.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 4 AndAlso Not BigConfig.Home.section1(4).blocks Is Nothing AndAlso BigConfig.Home.section1(4).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.homemodule = BigConfig.Home.section1(4)
                Pnl5.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 5 AndAlso Not BigConfig.Home.section1(5).blocks Is Nothing AndAlso BigConfig.Home.section1(5).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                ' The tiles for entries 5 to 9 (pnl6–pnl10) get HowRow = 1 before homemodule is
                ' assigned; the first five keep the control's default.
                View.HowRow = 1
                View.homemodule = BigConfig.Home.section1(5)
                pnl6.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 6 AndAlso Not BigConfig.Home.section1(6).blocks Is Nothing AndAlso BigConfig.Home.section1(6).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.HowRow = 1
                View.homemodule = BigConfig.Home.section1(6)
                pnl7.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 7 AndAlso Not BigConfig.Home.section1(7).blocks Is Nothing AndAlso BigConfig.Home.section1(7).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.HowRow = 1
                View.homemodule = BigConfig.Home.section1(7)
                pnl8.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 8 AndAlso Not BigConfig.Home.section1(8).blocks Is Nothing AndAlso BigConfig.Home.section1(8).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.HowRow = 1
                View.homemodule = BigConfig.Home.section1(8)
                pnl9.Controls.Add(View)
            End If
            If BigConfig.Home.section1.Length > 9 AndAlso Not BigConfig.Home.section1(9).blocks Is Nothing AndAlso BigConfig.Home.section1(9).blocks.Length > 0 Then
                Dim View As UC_homeModule = New UC_homeModule
                View.HowRow = 1
                View.homemodule = BigConfig.Home.section1(9)
                pnl10.Controls.Add(View)
            End If
        End If
        If Not BigConfig.Home.section3 Is Nothing Then
            ' Section3 entries 0 to 2 map to pnl11–pnl13, each only when its dataSetIds array is
            ' non-empty; later entries are ignored.
            If BigConfig.Home.section3.Length > 0 AndAlso Not BigConfig.Home.section3(0).dataSetIds Is Nothing AndAlso BigConfig.Home.section3(0).dataSetIds.Length > 0 Then
                Dim View As UC_homeCurve = New UC_homeCurve
                View.homeSection3 = BigConfig.Home.section3(0)
                pnl11.Controls.Add(View)
            End If
            If BigConfig.Home.section3.Length > 1 AndAlso Not BigConfig.Home.section3(1).dataSetIds Is Nothing AndAlso BigConfig.Home.section3(1).dataSetIds.Length > 0 Then
                Dim View As UC_homeCurve = New UC_homeCurve
                View.homeSection3 = BigConfig.Home.section3(1)
                pnl12.Controls.Add(View)
            End If
            If BigConfig.Home.section3.Length > 2 AndAlso Not BigConfig.Home.section3(2).dataSetIds Is Nothing AndAlso BigConfig.Home.section3(2).dataSetIds.Length > 0 Then
                Dim View As UC_homeCurve = New UC_homeCurve
                View.homeSection3 = BigConfig.Home.section3(2)
                pnl13.Controls.Add(View)
            End If
        End If
        If Not BigConfig.Home.section2 Is Nothing Then
            ' Grows the array held in BigConfig itself to exactly four slots, keeping existing
            ' entries, so indexes 0 to 3 below stay in range. A longer array is left as it is, and
            ' its entries past 3 are not displayed.
            If BigConfig.Home.section2.Length < 4 Then
                ReDim Preserve BigConfig.Home.section2(3)
            End If
            PictureBox1.Image = GetIcoByIcoId(BigConfig.Home.section2(0).iconId)
            PictureBox2.Image = GetIcoByIcoId(BigConfig.Home.section2(1).iconId)
            PictureBox3.Image = GetIcoByIcoId(BigConfig.Home.section2(2).iconId)
            PictureBox4.Image = GetIcoByIcoId(BigConfig.Home.section2(3).iconId)
            Label2.Text = BigConfig.Home.section2(0).title
            Label5.Text = BigConfig.Home.section2(1).title
            Label7.Text = BigConfig.Home.section2(2).title
            Label9.Text = BigConfig.Home.section2(3).title
            ' The value labels show the fixed text "1000" followed by the entry's unit, so a unit
            ' of "kW" gives "1000kW".
            Label3.Text = "1000" + BigConfig.Home.section2(0).unit
            Label4.Text = "1000" + BigConfig.Home.section2(1).unit
            Label6.Text = "1000" + BigConfig.Home.section2(2).unit
            Label8.Text = "1000" + BigConfig.Home.section2(3).unit
        Else
            ' With no section2 at all, all four icons fall back to the ic_pv resource and all
            ' eight labels are emptied.
            PictureBox1.Image = My.Resources.ic_pv
            PictureBox2.Image = My.Resources.ic_pv
            PictureBox3.Image = My.Resources.ic_pv
            PictureBox4.Image = My.Resources.ic_pv
            Label2.Text = ""
            Label5.Text = ""
            Label7.Text = ""
            Label9.Text = ""
            Label3.Text = ""
            Label4.Text = ""
            Label6.Text = ""
            Label8.Text = ""
        End If
    End Sub

    Sub WriteValue() Implements BaseFrm.WriteValue
        Try
            ' ReDim without Preserve replaces section1 with ten new slots, dropping the previous
            ' entries. Each slot is then refilled from its panel's view.
            ReDim BigConfig.Home.section1(9)
            SetValue(Pnl1, 0)
            SetValue(Pnl2, 1)
            SetValue(Pnl3, 2)
            SetValue(Pnl4, 3)
            SetValue(Pnl5, 4)
            SetValue(pnl6, 5)
            SetValue(pnl7, 6)
            SetValue(pnl8, 7)
            SetValue(pnl9, 8)
            SetValue(pnl10, 9)
            ' Section3 is likewise replaced by three new slots; a panel with no control leaves its
            ' slot unassigned.
            ReDim BigConfig.Home.section3(2)
            Dim SectionView As UC_homeCurve
            If pnl11.Controls.Count > 0 Then
                SectionView = CType(pnl11.Controls(0), UC_homeCurve)
                BigConfig.Home.section3(0) = SectionView.homeSection3
            End If
            If pnl12.Controls.Count > 0 Then
                SectionView = CType(pnl12.Controls(0), UC_homeCurve)
                BigConfig.Home.section3(1) = SectionView.homeSection3
            End If
            If pnl13.Controls.Count > 0 Then
                SectionView = CType(pnl13.Controls(0), UC_homeCurve)
                BigConfig.Home.section3(2) = SectionView.homeSection3
            End If
        Catch ex As Exception
            ' Any exception in the copy-back ends up here; the slots already written stay in
            ' BigConfig. The box caption comes from the language module.
            MsgBox("WriteValue Error", , Mod_Language.GetLangString(Mod_Language.enum_LangStr.提示))
        End Try


    End Sub
    ''' <summary>
    ''' Copies the homemodule of the panel's first control into section1(id). The CType throws if
    ''' that control is not a UC_homeModule, and WriteValue's Catch handles it. The slot's id is
    ''' then set to its index, so saved entries carry their position 0–9.
    ''' </summary>
    Private Sub SetValue(pnl As Panel, id As Integer)
        If pnl.Controls.Count > 0 Then
            Dim SectionView As UC_homeModule = CType(pnl.Controls(0), UC_homeModule)
            BigConfig.Home.section1(id) = SectionView.homemodule
        End If
        BigConfig.Home.section1(id).id = id
    End Sub

    ''' <summary>
    ''' WS_EX_COMPOSITED is the Win32 extended window style. ORing it into ExStyle makes the page
    ''' and its children paint bottom-to-top with double buffering, which reduces flicker when the
    ''' tile panels redraw.
    ''' </summary>
    Const WS_EX_COMPOSITED = &H2000000
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or WS_EX_COMPOSITED
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Example: a flow panel 1001 wide and UiPanel2 600 wide give 200.5. The conversion to Integer
    ''' rounds half to even, so the left margin is 200. The top, right and bottom margins stay fixed
    ''' at 5, 4 and 5.
    ''' </summary>
    Private Sub Frm_Home_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        '修改UiPanel2的左边距，以保证其水平居中停靠
        UiPanel2.Margin = New Padding((UiFlowLayoutPanel1.Width - UiPanel2.Width) / 2, 5, 4, 5)
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles Pic1.Click, pic11.Click, pic12.Click
    End Sub

    ''' <summary>
    ''' sender is typed Object, so Width and Height are resolved late at run time. Each mouse entry
    ''' shrinks the hovered picture by one pixel in each direction.
    ''' </summary>
    Private Sub PictureBox3_MouseEnter(sender As Object, e As EventArgs) Handles Pic6.MouseEnter, Pic5.MouseEnter, Pic4.MouseEnter, Pic3.MouseEnter, Pic2.MouseEnter, Pic1.MouseEnter, pic15.MouseEnter, pic14.MouseEnter, pic13.MouseEnter, pic11.MouseEnter, pic12.MouseEnter, Pic_Charge.MouseEnter, pic_H2O2.MouseEnter
        sender.Width -= 1
        sender.Height -= 1
    End Sub

End Class
