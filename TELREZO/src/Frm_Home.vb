' Declares the controls of a Sunny UI page that implements BaseFrm as fields, builds them when the
' page is constructed, and releases them on disposal. Disposal frees the shared components
' container first, then hands off to the base page.
Imports TELREZO.utils
Imports System.Web
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Home
    Inherits Sunny.UI.UIPage
    Implements BaseFrm

    ''' <summary>
    ''' Disposed in Dispose only when disposing is True and the container exists.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Charge As System.Windows.Forms.PictureBox
    Friend WithEvents pic_H2O2 As System.Windows.Forms.PictureBox
    Dim dragBoxFromMouseDown As Rectangle
    Dim screenOffset As Point

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent runs, so it must come first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base page is disposed even if releasing the container throws.
        Try
            ' When disposing is False, the managed container is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
