' Provides a settings page for the controller's system options: language, password, buzzer,
' proximity sensor, backlight, time zone and clock. Each time the page becomes visible, it
' relabels its controls for the current language and then loads their values from
' BigConfig.System. When the page is finalized, WriteValue copies the controls back, unless the
' main window is closing. The Set button posts the chosen date, time and time zone to the device
' over HTTP on a worker task. A loop started on load polls device status once a second and passes
' results to the UI thread through Invoke until the page closes.
Imports Sunny.UI
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class Frm_SystemSet
    Inherits UIPage
    Implements BaseFrm
    ''' <summary>
    ''' Keeps the polling loop in ReadUSBStatus running; it is set true on load and false on close,
    ''' and the loop tests it only after each one-second sleep.
    ''' </summary>
    Dim taskRunFlag As Boolean = False
    Dim myTask As Task
    ''' <summary>
    ''' Captured on the UI thread by the Set button, so WriteConfig on its worker task uses the
    ''' selection made at the click.
    ''' </summary>
    Dim timeZoneIndex As Integer
    ''' <summary>
    ''' Counts failed status polls; on the third it resets and blanks the status labels. A good poll
    ''' leaves it unchanged, so those failures need not be consecutive.
    ''' </summary>
    Dim num As Integer
    ''' <summary>
    ''' Filled from the status JSON by matching field names through ToObject; the worker writes it
    ''' and setUSBText reads it on the UI thread.
    ''' </summary>
    Public Structure _WebSystemStat
        Dim uptime As Long
        Dim usbConnected As Boolean
        Dim warningLevel As Integer
        Dim timeString As String
    End Structure
    Dim WebSystemStat As _WebSystemStat
    Private Sub Frm_PortSet_Initialize(sender As Object, e As EventArgs) Handles MyBase.Initialize

    End Sub

    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Linguister runs first because it refills the time zone list that ReadValue then selects
        ' from.
        If Me.Visible = True Then
            Linguister()
            ReadValue()
        End If
    End Sub

    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize
        If SystemCloseFlag = False Then '不是为了关闭主窗体引起的
            WriteValue()
        End If
    End Sub

    Public Sub ReadValue() Implements BaseFrm.ReadValue
        Try
            UiComboBox1.SelectedIndex = BigConfig.System.language
            UiTextBox1.Text = BigConfig.System.password
            UiSwitch1.Active = BigConfig.System.speakerEnable
            UiSwitch2.Active = BigConfig.System.proximitySensorEnable
            UiSwitch3.Active = BigConfig.System.autoBacklightEnable
            UiTrackBar1.Value = BigConfig.System.manualBacklightValue
            Dim tempIndex As Integer = 0
            ' Finds the stored time zone id in the TimeZone array; when nothing matches, index 0
            ' stays selected.
            For i As Integer = 0 To TimeZone.Length - 1
                If BigConfig.System.timeZoneId = TimeZone(i) Then
                    tempIndex = i
                    Exit For
                End If
            Next
            UiComboBox2.SelectedIndex = tempIndex
        Catch ex As Exception
            MsgBox("LoadData Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Public Sub WriteValue() Implements BaseFrm.WriteValue
        Try
            BigConfig.System.language = UiComboBox1.SelectedIndex
            ' Takes the date from the date picker and the time of day from the time picker, joined
            ' into one DateTime.
            BigConfig.System.timestamp = Common.GetTimeSpan(New DateTime(UiDatePicker1.Value.Year, UiDatePicker1.Value.Month, UiDatePicker1.Value.Day, UiTimePicker1.Value.Hour, UiTimePicker1.Value.Minute, UiTimePicker1.Value.Second))
            BigConfig.System.speakerEnable = UiSwitch1.Active
            BigConfig.System.proximitySensorEnable = UiSwitch2.Active
            BigConfig.System.autoBacklightEnable = UiSwitch3.Active
            BigConfig.System.manualBacklightValue = UiTrackBar1.Value
            BigConfig.System.timeZoneId = TimeZone(UiComboBox2.SelectedIndex)
            ' CInt throws on empty or non-numeric text, so the password is taken last: the fields
            ' above keep their new values and only the password keeps its old one.
            BigConfig.System.password = CInt(UiTextBox1.Text)
        Catch ex As Exception
            MsgBox("WriteValue Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        UiDatePicker1.Value = Now
        UiTimePicker1.Value = Now
    End Sub
    Private Sub WriteConfig()
        Try
            Dim syncUri As Uri = New UriBuilder(Uri.UriSchemeHttp, RemoteIP, RemotePort, RouterSyncTime).Uri
            Dim mD As _DateTimeZone
            ' The device receives date and time as one text value formatted yyyy-MM-dd HH:mm:ss.
            mD.timeMillis = Format(UiDatePicker1.Value, "yyyy-MM-dd") & " " & Format(UiTimePicker1.Value, "HH:mm:ss")
            mD.timeZoneId = TimeZone(timeZoneIndex)
            Dim jsonSettings As JsonSerializerSettings = New JsonSerializerSettings()
            ' Fields left as Nothing are omitted from the posted JSON.
            jsonSettings.NullValueHandling = NullValueHandling.Ignore
            Dim jsondata As String = JsonConvert.SerializeObject(mD, Formatting.Indented, jsonSettings)
            Dim resStr As String = PostHTTPData(syncUri, jsondata)
            Dim jsonStr As JObject = JObject.Parse(resStr)
            Dim jData As _jData = jsonStr.ToObject(Of _jData)()
            ' A code of 1 means success; otherwise the device's own message is shown. Any failure
            ' in posting, parsing or converting ends in the generic write-failed message.
            If jData.code = 1 Then
                ShowResult(GetLangString(enum_LangStr.写入成功))
            Else
                ShowResult(jData.msg)
            End If
        Catch ex As Exception
            ShowResult(GetLangString(enum_LangStr.写入失败))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the result on the page's own thread, as FrmMain does for Read and Write; under Mono a
    ''' message box opened from the worker thread can corrupt the window system's state.
    ''' </summary>
    Private Sub ShowResult(msg As String)
        ' Invoke runs the message box on the page's thread and makes the worker wait until it is
        ' dismissed.
        Invoke(New Action(Sub() MsgBox(msg, MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))))
    End Sub
    Private Sub UiTrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles UiTrackBar1.ValueChanged
        ' Alpha is the slider value plus 10, so the swatch is never fully transparent; for
        ' example, a value of 50 gives alpha 60.
        Label7.BackColor = Color.FromArgb(UiTrackBar1.Value + 10, Color.Green)
    End Sub

    Private Sub Frm_SystemSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UICboAddItems(UiComboBox1, LangStr_C, LangStr_TW, LangStr_E)
        UiDatePicker1.Value = Now
        UiTimePicker1.Value = Now
        taskRunFlag = True
        ' Runs the status poll on its own task so the one-second sleeps never block the page.
        myTask = Task.Factory.StartNew(AddressOf ReadUSBStatus)
    End Sub
    Private Sub Linguister()
        Dim temp(TimeZone.Length - 1) As String
        ' Cleared first because this runs on every show; without it the time zone names would be
        ' appended again each time.
        UiComboBox2.Items.Clear()
        If Language = _Language.简体中文 Then
            Label1.Text = "系统语言"
            Label2.Text = "日期与时间"
            Label3.Text = "密码设置"
            Label4.Text = "蜂鸣器使能"
            Label5.Text = "距离传感器"
            Label16.Text = "自动亮度"
            Label6.Text = "背光调节"
            UiSymbolButton3.Text = "与电脑同步"
            UiSymbolButton1.Text = "设置"
            UiSwitch1.ActiveText = "开"
            UiSwitch1.InActiveText = "关"
            UiSwitch2.ActiveText = "开"
            UiSwitch2.InActiveText = "关"
            UiSwitch3.ActiveText = "开"
            UiSwitch3.InActiveText = "关"
            UILocalizeHelper.SetCH()
            UiComboBox2.Items.AddRange(TimeZone_C)
            Label8.Text = "U盘连接状态"
            Label10.Text = "备注：仅HMU15N-EMS产品具有此功能"
            Label11.Text = "控制器时间"
        ElseIf Language = _Language.繁体中文 Then
            Label1.Text = "系統語言"
            Label2.Text = "日期與時間"
            Label3.Text = "密碼設置"
            Label4.Text = "蜂鳴器使能"
            Label5.Text = "距離傳感器"
            Label16.Text = "自動亮度"
            Label6.Text = "背光調節"
            UiSymbolButton3.Text = "與電腦同步"
            UiSymbolButton1.Text = "設置"
            UiSwitch1.ActiveText = "開"
            UiSwitch1.InActiveText = "關"
            UiSwitch2.ActiveText = "開"
            UiSwitch2.InActiveText = "關"
            UiSwitch3.ActiveText = "開"
            UiSwitch3.InActiveText = "關"
            UILocalizeHelper.SetTW()
            UiComboBox2.Items.AddRange(TimeZone_TW)
            Label8.Text = "U盤連接狀態"
            Label10.Text = "備註：僅HMU15N-EMS產品具有此功能"
            Label11.Text = "控制器時間"
        Else
            Label1.Text = "Language"
            Label2.Text = "Date and time"
            Label3.Text = "Password"
            Label4.Text = "Buzzer"
            Label5.Text = "Distance sensor"
            Label16.Text = "Automatic light"
            Label6.Text = "Backlight adjustment"
            UiSymbolButton3.Text = "Use PC Time"
            UiSymbolButton1.Text = "Set"
            UiSwitch1.ActiveText = "ON"
            UiSwitch1.InActiveText = "Off"
            UiSwitch2.ActiveText = "ON"
            UiSwitch2.InActiveText = "Off"
            UiSwitch3.ActiveText = "ON"
            UiSwitch3.InActiveText = "Off"
            UILocalizeHelper.SetEN()
            UiComboBox2.Items.AddRange(TimeZone_E)
            Label8.Text = "U Disk Status"
            Label10.Text = "Remark：Only TELREZO15N-EMS have this feature"
            Label11.Text = "Controller Time"
        End If


    End Sub

    Private Sub UiSymbolButton1_Click(sender As Object, e As EventArgs) Handles UiSymbolButton1.Click
        timeZoneIndex = UiComboBox2.SelectedIndex
        ' The HTTP round trip runs on a worker task so the page stays responsive while the device
        ' answers.
        Task.Factory.StartNew(AddressOf WriteConfig)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub
    Private Sub ReadUSBStatus()
        Do
            Try
                Dim UsbUri As Uri = New UriBuilder(Uri.UriSchemeHttp, RemoteIP, RemotePort, RouterStat).Uri
                Dim strData As String = GetLiveData(UsbUri)
                ' A poll counts as good only when the shared ReadLiveOk flag is set and some text
                ' came back.
                If ReadLiveOk = True And strData <> "" Then
                    Dim json As JObject = JObject.Parse(strData)
                    WebSystemStat = json.ToObject(Of _WebSystemStat)()
                    ' Invoke waits for the UI thread, so the labels show the WebSystemStat just
                    ' stored before the next poll can overwrite it.
                    Invoke(New UpDateData(AddressOf setUSBText))
                Else
                    num += 1
                    If num >= 3 Then
                        num = 0
                        Invoke(New UpDateData(AddressOf setUSBInit))
                    End If
                End If
            Catch ex As Exception
            Finally
                ' Errors in a poll are swallowed by the empty Catch, and the loop carries on after
                ' this pause.
                System.Threading.Thread.Sleep(1000)
            End Try
        Loop While (taskRunFlag = True)
    End Sub
    Public Delegate Sub UpDateData()
    Public Sub setUSBText()
        Label12.Text = WebSystemStat.timeString
        If WebSystemStat.usbConnected = True Then
            Label9.Text = GetLangString(enum_LangStr.已连接)
        Else
            Label9.Text = GetLangString(enum_LangStr.未连接)
        End If
    End Sub
    Public Sub setUSBInit()
        ' Placeholder text shown once repeated polls have failed.
        Label9.Text = "---"
        Label12.Text = "---"
    End Sub

    Private Sub Frm_SystemSet_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Stops the poll loop; the worker exits after its current sleep ends and the flag is
        ' tested.
        taskRunFlag = False
    End Sub
End Class
