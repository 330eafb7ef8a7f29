' Stand-in for the Sunny.UI library (not served by any registry here): the form, the page, the
' navigation menu and the page host, written from TELREZO's own callers. Windows Forms does the work.

''' <summary>A window that hosts pages in its MainTabControl and shows short tips.</summary>
Public Class UIForm
    Inherits Form

    ''' <summary>
    ''' In this stub, Style, StyleCustomMode, ShowRadius, ShowShadow and the other look-and-feel
    ''' properties through ZoomScaleRect are only stored: nothing here reads them, so setting them
    ''' leaves the plain Windows Forms window as it is. Sunny.UI draws the form from them, for
    ''' example its style colours, rounded corners and shadow.
    ''' </summary>
    Public Property Style As UIStyle = UIStyle.Blue
    Public Property StyleCustomMode As Boolean
    Public Property AllowShowTitle As Boolean = True
    Public Property ShowTitle As Boolean = True
    Public Property ShowRadius As Boolean
    Public Property ShowShadow As Boolean
    Public Property ShowDragStretch As Boolean
    Public Property ShowTitleIcon As Boolean
    Public Property ExtendMenu As ContextMenuStrip
    Private extendButton As Button
    Private _extendBox As Boolean

    ''' <summary>Shows a small button at the top right of the window that drops ExtendMenu down.</summary>
    Public Property ExtendBox As Boolean
        Get
            Return _extendBox
        End Get
        Set(v As Boolean)
            _extendBox = v
            If v AndAlso extendButton Is Nothing Then
                extendButton = New Button With {.Name = "ExtendBox", .Text = "▼", .Size = New Size(30, 26), .TabStop = False,
                    .Anchor = AnchorStyles.Top Or AnchorStyles.Right, .Location = New Point(ClientSize.Width - 34, 4)}
                AddHandler extendButton.Click, Sub() ExtendMenu?.Show(extendButton, New Point(0, extendButton.Height))
                Controls.Add(extendButton)
                extendButton.BringToFront()
            End If
            If extendButton IsNot Nothing Then extendButton.Visible = v
        End Set
    End Property
    Public Property ControlBoxFillHoverColor As Color
    Public Property RectColor As Color
    Public Property TitleColor As Color
    Public Property TitleFont As Font
    Public Property TextAlignment As StringAlignment
    Public Property ZoomScaleRect As Rectangle

    Private ReadOnly pages As New Dictionary(Of Integer, UIPage)

    ''' <summary>The tab control whose tabs hold the pages.</summary>
    Public Property MainTabControl As TabControl

    Public Function AddPage(page As UIPage, pageIndex As Integer) As UIPage
        RemovePage(pageIndex)
        Dim tp As New TabPage(page.Text)
        page.TopLevel = False
        page.FormBorderStyle = FormBorderStyle.None
        page.Dock = DockStyle.Fill
        tp.Controls.Add(page)
        MainTabControl.TabPages.Add(tp)
        pages(pageIndex) = page
        AddHandler page.Disposed, Sub()
                                      If pages.ContainsKey(pageIndex) AndAlso pages(pageIndex) Is page Then pages.Remove(pageIndex)
                                      If Not tp.IsDisposed AndAlso Not tp.Disposing Then
                                          tp.Controls.Remove(page)
                                          tp.Parent?.Controls.Remove(tp)
                                          tp.Dispose()
                                      End If
                                  End Sub
        AddHandler page.FormClosed, Sub() If pages.ContainsKey(pageIndex) AndAlso pages(pageIndex) Is page Then pages.Remove(pageIndex)
        page.Show()
        Return page
    End Function

    Public Function GetPage(pageIndex As Integer) As UIPage
        Dim page As UIPage = Nothing
        If pages.TryGetValue(pageIndex, page) AndAlso Not page.IsDisposed Then Return page
        Return Nothing
    End Function

    Public Function ExistPage(pageIndex As Integer) As Boolean
        Return GetPage(pageIndex) IsNot Nothing
    End Function

    Public Sub RemovePage(pageIndex As Integer)
        Dim page = GetPage(pageIndex)
        If page Is Nothing Then Return
        page.Close()
        If Not page.IsDisposed Then page.Dispose()
        pages.Remove(pageIndex)
    End Sub

    Public Function SelectPage(pageIndex As Integer) As Boolean
        Dim page = GetPage(pageIndex)
        If page Is Nothing Then Return False
        For Each other In pages.Values
            If other IsNot page AndAlso other.Parent Is MainTabControl.SelectedTab Then other.RaiseFinalize()
        Next
        MainTabControl.SelectedTab = CType(page.Parent, TabPage)
        If Not page.Visible Then page.Show()
        Return True
    End Function

    ''' <summary>
    ''' The floating argument is ignored in this stub, and the tip is a separate centred window.
    ''' Sunny.UI shows the tip over the form itself.
    ''' </summary>
    Public Sub ShowSuccessTip(text As String, Optional delay As Integer = 1000, Optional floating As Boolean = True)
        TipWindow.Tip(text, delay, Color.FromArgb(110, 190, 40))
    End Sub

    Public Sub ShowErrorTip(text As String, Optional delay As Integer = 1000, Optional floating As Boolean = True)
        TipWindow.Tip(text, delay, Color.FromArgb(230, 80, 80))
    End Sub
End Class

''' <summary>A small top-most window that shows a text and closes itself.</summary>
Public Class TipWindow
    Inherits Form

    Public Shared Sub Tip(text As String, delay As Integer, back As Color)
        Dim f As New TipWindow With {.FormBorderStyle = FormBorderStyle.None, .TopMost = True, .ShowInTaskbar = False,
            .StartPosition = FormStartPosition.CenterScreen, .BackColor = back, .Size = New Size(320, 48)}
        f.Controls.Add(New Label With {.Text = text, .Dock = DockStyle.Fill, .ForeColor = Color.White,
                                       .TextAlign = ContentAlignment.MiddleCenter})
        Dim t As New Timer With {.Interval = Math.Max(delay, 100)}
        ' Disposed, not closed: Mono ignores Close while another window is modal, and the tip would stay.
        AddHandler t.Tick, Sub()
                               t.Dispose()
                               f.Dispose()
                           End Sub
        f.Show()
        t.Start()
    End Sub
End Class

''' <summary>A page hosted by a UIForm; raises Initialize when loaded and Finalize when left or closed.</summary>
Public Class UIPage
    Inherits Form

    Public Event Initialize As EventHandler
    Public Shadows Event Finalize As EventHandler
    Public Property TitleFont As Font

    Public Sub New()
        TopLevel = False
    End Sub

    Friend Sub RaiseFinalize()
        RaiseEvent Finalize(Me, EventArgs.Empty)
    End Sub

    Private loaded As Boolean

    ' Load comes before the first VisibleChanged, as for a window of its own.
    Protected Overrides Sub OnLoad(e As EventArgs)
        If loaded Then Return
        loaded = True
        MyBase.OnLoad(e)
        RaiseEvent Initialize(Me, EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        If Visible AndAlso Not loaded Then OnLoad(EventArgs.Empty)
        MyBase.OnVisibleChanged(e)
    End Sub

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        RaiseEvent Finalize(Me, EventArgs.Empty)
        MyBase.OnFormClosing(e)
    End Sub
End Class

''' <summary>The left navigation menu: one root node per page index.</summary>
Public Class UINavMenu
    Inherits TreeView

    Public Event MenuItemClick(node As TreeNode, item As NavMenuItem, pageIndex As Integer)
    Public Property MenuStyle As UIMenuStyle
    Public Property ScrollBarColor As Color
    Public Property ScrollBarHoverColor As Color
    Public Property ScrollBarPressColor As Color
    Public Property Style As UIStyle
    Public Property StyleCustomMode As Boolean
    Public Property TipsFont As Font
    Public Property ZoomScaleRect As Rectangle

    ' The designer asks for owner drawing; the stand-in keeps the default drawing so nodes show.
    Public Shadows Property DrawMode As TreeViewDrawMode

    Public Sub New()
        BackColor = Color.FromArgb(56, 56, 56)
    End Sub

    Public Function CreateNode(text As String, pageIndex As Integer) As TreeNode
        Dim node = Nodes.Add(text)
        node.Tag = pageIndex
        Return node
    End Function

    Public Sub ClearAll()
        Nodes.Clear()
    End Sub

    Public Sub SelectPage(pageIndex As Integer)
        For Each node As TreeNode In Nodes
            If CInt(node.Tag) = pageIndex Then
                SelectedNode = node
                RaiseEvent MenuItemClick(node, New NavMenuItem, pageIndex)
                Return
            End If
        Next
    End Sub

    Protected Overrides Sub OnNodeMouseClick(e As TreeNodeMouseClickEventArgs)
        MyBase.OnNodeMouseClick(e)
        SelectedNode = e.Node
        RaiseEvent MenuItemClick(e.Node, New NavMenuItem, CInt(e.Node.Tag))
    End Sub
End Class

''' <summary>The tab control that holds the pages.</summary>
Public Class UITabControl
    Inherits TabControl
    ''' <summary>
    ''' In this stub, TabVisible and the other properties are only stored, so the tab headers always
    ''' show. In Sunny.UI, setting TabVisible to False hides the headers.
    ''' </summary>
    Public Property Frame As Form
    Public Property MainPage As String
    Public Property Style As UIStyle
    Public Property TabVisible As Boolean = True
    Public Property TipsFont As Font
    Public Property ZoomScaleRect As Rectangle
End Class
