''' <summary>
''' Shows the about page: each time the form becomes visible it sets the caption labels for the
''' current language, then fills the value labels from BigConfig.About. When the form is finalized,
''' WriteValue runs unless SystemCloseFlag is set, but WriteValue does nothing, so no values are
''' saved.
''' </summary>
Public Class Frm_About
    Implements BaseFrm


    Private Sub Frm_PortSet_Initialize(sender As Object, e As EventArgs) Handles MyBase.Initialize  'A

    End Sub

    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' This runs on every show, so a language or config change made while the form was hidden
        ' appears the next time it opens.
        If Me.Visible = True Then   'R ,show时读配置
            Linguister()
            ReadValue()    '读本地固定的配置

        End If
    End Sub

    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize 'F
        If SystemCloseFlag = False Then   '人为关闭程序不再保存
            WriteValue()
        End If
    End Sub

    Sub ReadValue() Implements BaseFrm.ReadValue

        Try
            Label12.Text = BigConfig.About.model
            ' Version strings get a "V" prefix, so a softwareVersion of "1.2" is shown as "V1.2".
            Label13.Text = "V" + BigConfig.About.softwareVersion
            Label14.Text = "V" + BigConfig.About.hardwareVersion
            Label15.Text = BigConfig.About.PD
        Catch ex As Exception
            ' Labels filled before the failing line keep their new text, and later labels keep
            ' their old text.
            MsgBox("LoadData Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try

    End Sub

    Sub WriteValue() Implements BaseFrm.WriteValue

    End Sub

    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            Label8.Text = "型号"
            Label9.Text = "软件版本"
            Label10.Text = "硬件版本"

            Exit Sub
        End If
        If Language = _Language.繁体中文 Then
            Label8.Text = "型號"
            Label9.Text = "軟件版本"
            Label10.Text = "硬件版本"

            Exit Sub
        End If
        ' English is the fallback for any language other than the two Chinese variants.
        Label8.Text = "Module Type"
        Label9.Text = "Software Ver."
        Label10.Text = "Hardware Ver."

    End Sub
End Class
