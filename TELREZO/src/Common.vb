' Shared helpers for the configuration held in BigConfig, and for value conversion and small UI
' chores. InitConfig resets BigConfig to defaults. OpenConfig reads a file and passes its text to
' LoadConfig, which fills each section from JSON, and SaveConfig writes the same keys back, so a
' saved string can be loaded again. The lookup and unbind routines scan Computations, Devices,
' DataSet or Configs one element at a time, and treat a Nothing array as empty where they check
' for it. The other functions convert between signed and unsigned register words and between Unix
' seconds and local time, format durations, handle CSV fields and adjust WinForms controls.
Imports System.Text
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports System.Threading
Module Common
    ''' <summary>
    ''' Each tick turns the timer off, so once it is enabled it fires at most one Tick before it
    ''' must be enabled again.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New System.Windows.Forms.Timer
    ''' <summary>
    ''' Replaces all of BigConfig with a new value, so every section loaded earlier is dropped. It
    ''' then sets a few system defaults and raises LoadPLCFlag, and it always returns True.
    ''' </summary>
    Public Function InitConfig() As Boolean
        '初始化大配置文件
        '配置文件
        BigConfig = New _BigConfig

        '系统配置
        BigConfig.System.password = 318

        '屏幕亮度
        BigConfig.System.manualBacklightValue = 40
        BigConfig.System.proximitySensorEnable = True
        BigConfig.System.speakerEnable = True
        BigConfig.System.autoBacklightEnable = False
        LoadPLCFlag = True
        Return True
    End Function
    ''' <summary>
    ''' Shows a message and returns False both when the file cannot be read and when its text does
    ''' not load. After a load failure BigConfig may already hold part of the new file, as
    ''' LoadConfig explains.
    ''' </summary>
    Public Function OpenConfig(fileName As String) As Boolean

        Dim str = ""
        Try
            str = My.Computer.FileSystem.ReadAllText(fileName)
        Catch ex As Exception
            MsgBox(GetLangString(enum_LangStr.文件打开错误), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Return False
        End Try
        If (Not LoadConfig(str)) Then
            MsgBox(GetLangString(enum_LangStr.读取配置失败), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Return False
        End If
        Return True
    End Function

    Public Function LoadConfig(jstr As String) As Boolean

        ' Sections are assigned one after another, so if a later one throws, the earlier ones
        ' already hold the new data and the rest keep their old values. A missing key returns
        ' Nothing, so its ToObject call throws and the whole load fails; only dataSet and color,
        ' which older files lack, may be missing. A key set to null makes that section Nothing.
        Try
            ' Text that is not a JSON object throws here, before any section is assigned, so
            ' BigConfig is left unchanged.
            Dim jo = JObject.Parse(jstr)
            Dim token = jo("ports")
            BigConfig.Ports = token.ToObject(Of _Port())
            token = jo("devices")
            BigConfig.Devices = token.ToObject(Of _Device())
            token = jo("computations")
            BigConfig.Computations = token.ToObject(Of _Computation())
            token = jo("modules")
            BigConfig.Modules = token.ToObject(Of _Module())
            token = jo("home")
            BigConfig.Home = token.ToObject(Of _Home)
            token = jo("configs")
            BigConfig.Configs = token.ToObject(Of _Config())
            token = jo("plc")
            BigConfig.PLC = token.ToObject(Of _PLC)
            token = jo("system")
            BigConfig.System = token.ToObject(Of _System)
            token = jo("about")
            BigConfig.About = token.ToObject(Of _About)
            BigConfig.DataSet = jo(ConfigTitle.dataSet)?.ToObject(Of _Dataset())
            BigConfig.ColorSet = jo(ConfigTitle.colorSet)?.ToObject(Of _ColorSet())
            Return True
        Catch ex As Exception

            ' The exception is dropped here; OpenConfig turns the False into a message for the
            ' user.
            Return False
        End Try
    End Function
    Public Function SaveConfig() As String

        ' Builds a dictionary with the same keys LoadConfig reads and serializes it as indented
        ' JSON. This local BigConfig hides the module field, so the sections are taken through
        ' Mod_Define.BigConfig.
        Dim BigConfig = New Dictionary(Of String, Object)
        BigConfig.Add("ports", Mod_Define.BigConfig.Ports)
        BigConfig.Add("devices", Mod_Define.BigConfig.Devices)
        BigConfig.Add("computations", Mod_Define.BigConfig.Computations)
        BigConfig.Add("modules", Mod_Define.BigConfig.Modules)
        BigConfig.Add("home", Mod_Define.BigConfig.Home)
        BigConfig.Add("configs", Mod_Define.BigConfig.Configs)
        BigConfig.Add("plc", Mod_Define.BigConfig.PLC)
        BigConfig.Add("system", Mod_Define.BigConfig.System)
        BigConfig.Add("about", Mod_Define.BigConfig.About)
        BigConfig.Add(ConfigTitle.dataSet, Mod_Define.BigConfig.DataSet)
        BigConfig.Add(ConfigTitle.colorSet, Mod_Define.BigConfig.ColorSet)

        Dim jSetting As JsonSerializerSettings = New JsonSerializerSettings()
        ' Null members inside a section are left out of the output; a whole section that is
        ' Nothing is a dictionary value and is written as null, which LoadConfig reads back.
        jSetting.NullValueHandling = NullValueHandling.Ignore
        Return JsonConvert.SerializeObject(BigConfig, Formatting.Indented, jSetting)

    End Function

    ''' <summary>
    ''' Returns the first computation with the given id. When none matches, including when the array
    ''' is Nothing, it returns a new _Computation whose id is -1, so callers test the id for -1
    ''' rather than testing for Nothing.
    ''' </summary>
    Public Function GetVarById(id As Integer) As _Computation
        'id 识别码
        'name 别名
        Dim i As Integer
        If BigConfig.Computations IsNot Nothing Then
            For i = 0 To BigConfig.Computations.Length - 1
                If (BigConfig.Computations(i).id = id) Then
                    Return BigConfig.Computations(i)
                End If
            Next
        End If
        Return New _Computation With {
            .id = -1
        }
    End Function
    Public Function GetVarStrById(id As Integer) As String
        'id 识别码
        'name 别名
        Dim i As Integer
        ' -1 is the id GetVarById returns when nothing matches, so it gets an empty title without
        ' a search.
        If id = -1 Then
            Return ""
        End If
        If BigConfig.Computations IsNot Nothing Then
            For i = 0 To BigConfig.Computations.Length - 1
                If (BigConfig.Computations(i).id = id) Then
                    Return BigConfig.Computations(i).title

                End If
            Next
        End If
        Return ""
    End Function
    Public Function GetVarIdStrById(id As Integer) As String
        'id 识别码
        'name 别名
        Dim i As Integer
        If BigConfig.Computations IsNot Nothing Then
            For i = 0 To BigConfig.Computations.Length - 1
                If (BigConfig.Computations(i).id = id) Then
                    ' For id 5 titled Load the result is "[5]-Load"; an unknown id gives an empty
                    ' string.
                    Return "[" & id & "]-" & BigConfig.Computations(i).title

                End If
            Next
        End If
        Return ""
    End Function
    Public Function GetDataSetStrById(id As Integer) As String
        'id 识别码
        'name 别名
        Dim i As Integer
        ' Same search as GetVarStrById, but over the DataSet section, which LoadConfig leaves
        ' Nothing when the file has no dataSet key.
        If BigConfig.DataSet IsNot Nothing Then
            For i = 0 To BigConfig.DataSet.Length - 1
                If (BigConfig.DataSet(i).id = id) Then
                    Return BigConfig.DataSet(i).title

                End If
            Next
        End If
        Return ""
    End Function
    Public Function GetConfigSetDic() As Dictionary(Of Integer, String)
        '获取设置量dic
        Dim dic As New Dictionary(Of Integer, String)

        If BigConfig.Configs IsNot Nothing Then
            For Each config In BigConfig.Configs
                For Each var In config.configs
                    ' Ids from every config group go into one dictionary, so an id repeated in any
                    ' two groups makes Add throw ArgumentException.
                    dic.Add(var.id, var.title)
                Next
            Next
        End If
        Return dic
    End Function
    Public Function GetDeviceDic() As Dictionary(Of Integer, String)
        '获取设备dic
        Dim dic As New Dictionary(Of Integer, String)

        If BigConfig.Devices IsNot Nothing Then
            For Each var In BigConfig.Devices
                ' A repeated device id makes Add throw ArgumentException.
                dic.Add(var.id, var.title)
            Next
        End If
        Return dic
    End Function

    ''' <summary>
    ''' Converts to UTC first, so the result is whole seconds since the Unix epoch whatever the
    ''' DateTimeKind. Convert.ToUInt64 rounds the fraction to the nearest second and throws
    ''' OverflowException for a time more than half a second before the epoch.
    ''' </summary>
    Public Function GetTimeSpan(dtm As DateTime) As UInt64
        Dim timeStamp As UInt64 = 0
        Dim st As DateTime = New DateTime(1970, 1, 1, 0, 0, 0, 0, DateTimeKind.Utc)
        Dim t As Double = (dtm.ToUniversalTime() - st).TotalSeconds
        timeStamp = Convert.ToUInt64(t)
        Return timeStamp
    End Function
    Public Function TimeSpanToDateTime(ut As UInt64) As DateTime
        '时间戳转时间
        Dim time As DateTime = New DateTime(1970, 1, 1, 0, 0, 0, 0, DateTimeKind.Utc)
        ' Inverse of GetTimeSpan: the seconds are added to the epoch in UTC and the result is
        ' converted to local time. For example, 3600 gives one hour past the epoch, shown in the
        ' local zone.
        time = time.AddSeconds(ut).ToLocalTime()
        Return time
    End Function
    Public Function GetDeviceNameById(id As String) As String
        'name 别名
        Dim i As Integer
        If BigConfig.Devices IsNot Nothing Then
            For i = 0 To BigConfig.Devices.Length - 1
                If (BigConfig.Devices(i).id = id) Then
                    Return BigConfig.Devices(i).title
                End If
            Next
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Starts from 0, so an empty or Nothing array, or ids that are all negative, give 0. For ids
    ''' 3, 7 and -1 the result is 7.
    ''' </summary>
    Public Function GetComputationsMaxId() As Integer
        '获取变量controls最大id
        Dim max = 0
        If BigConfig.Computations IsNot Nothing Then
            For Each var In BigConfig.Computations
                If var.id > max Then
                    max = var.id
                End If
            Next
        End If
        Return max
    End Function
    ''' <summary>
    ''' Replaces only the first element whose id matches; with no match the array is left as it is.
    ''' </summary>
    Public Sub UpdateComputation(varb As _Computation)
        '编辑更新变量
        Dim i As Integer

        For i = 0 To BigConfig.Computations.Length - 1
            If (BigConfig.Computations(i).id = varb.id) Then
                BigConfig.Computations(i) = varb
                Exit Sub
            End If
        Next

    End Sub
    Public Sub UnBindComputationById(id As Integer)
        '解绑变量
        Dim i As Integer
        If BigConfig.Computations IsNot Nothing Then
            For i = 0 To BigConfig.Computations.Length - 1
                If (BigConfig.Computations(i).id = id) Then
                    ' -1 is the deviceId value the unbind routines write, and only the first
                    ' computation with this id is changed.
                    BigConfig.Computations(i).deviceId = -1
                    Exit Sub
                End If
            Next
        End If
    End Sub
    Public Sub UnBindComputationByDeviceId(id As Integer)
        '通过设备id 解绑变量
        Dim i As Integer
        If BigConfig.Computations IsNot Nothing Then
            For i = 0 To BigConfig.Computations.Length - 1
                ' Unlike UnBindComputationById there is no early exit, so every computation bound
                ' to this device is reset.
                If (BigConfig.Computations(i).deviceId = id) Then
                    BigConfig.Computations(i).deviceId = -1
                End If
            Next
        End If
    End Sub

    Public Sub UnBindAllComputation()
        Dim i As Integer
        If BigConfig.Computations IsNot Nothing Then
            For i = 0 To BigConfig.Computations.Length - 1
                BigConfig.Computations(i).deviceId = -1
            Next
        End If
    End Sub

    Public Function GetIcoByIcoId(icoId As Integer) As System.Drawing.Image
        ' Ids 0 to 11 each pick one resource image; any other id falls through to the same image
        ' as 0.
        Select Case icoId
            Case 0
                Return My.Resources.ic_pv
            Case 3
                Return My.Resources.ic_clouds
            Case 5
                Return My.Resources.ic_pcs
            Case 7
                Return My.Resources.ic_batHO
            Case 11
                Return My.Resources.ic_charge
            Case 1
                Return My.Resources.ic_gen
            Case 2
                Return My.Resources.ic_mains
            Case 4
                Return My.Resources.ic_load
            Case 6
                Return My.Resources.ic_savings
            Case 8
                Return My.Resources.ic_Car
            Case 9
                Return My.Resources.ic_CO2
            Case 10
                Return My.Resources.ic_money
        End Select
        Return My.Resources.ic_pv

    End Function
    ''' <summary>
    ''' Reads the 16 bits as two's complement: 65535 gives -1, 32768 gives -32768, and values below
    ''' 32768 pass through unchanged.
    ''' </summary>
    Public Function Cint16(Data As UInt16) As Int16
        'INT16按位转为UInt16
        If Data >= 32768 Then
            Return CShort(Data - 65536)
        Else
            Return CUShort(Data)
        End If
    End Function
    ''' <summary>
    ''' Inverse of Cint16: -1 gives 65535 and -32768 gives 32768.
    ''' </summary>
    Public Function Cuint16(Data As Int16) As UInt16
        ' UInt16按位转为Int16
        If Data < 0 Then
            Return CUShort(65536 + Data)
        Else
            Return CUShort(Data)
        End If
    End Function
    ''' <summary>
    ''' Same reading for 32 bits: 4294967295 gives -1 and 2147483648 gives -2147483648.
    ''' </summary>
    Public Function Cint32(Data As UInt32) As Int32
        'INT32按位转为UInt16
        If Data >= 2147483648 Then
            Return CInt(Data - 4294967296)
        Else
            Return CUInt(Data)
        End If
    End Function
    ''' <summary>
    ''' Joins a high word and a low word into one unsigned 32-bit value and reads it as signed. H16
    ''' = 65535 and L16 = 65534 give 4294967294, which becomes -2.
    ''' </summary>
    Public Function CU16toInt32(H16 As UInt16, L16 As UInt16) As Integer
        Return Cint32(H16 * Convert.ToUInt32(65536) + L16)
    End Function
    Public Sub Tmr_Rxd_Tick(sender As Object, e As EventArgs) Handles Tmr_Rxd.Tick
        Tmr_Rxd.Enabled = False
    End Sub
    ''' <summary>
    ''' Shifts the 16-bit value VH:VL right by one bit in place, carrying the low bit of VH into the
    ''' top bit of VL. VH = &amp;H03 and VL = &amp;H02 become &amp;H01 and &amp;H81, since
    ''' &amp;H0302 &gt;&gt; 1 = &amp;H0181.
    ''' </summary>
    Public Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        VL = VL \ 2
        If (VH And &H1) = 1 Then VL = VL Or &H80
        VH = VH \ 2
    End Sub

    Public Function ValueSet(ByVal a As UInt16, ByVal b As UInt16, ByVal c As UInt16) As UInt16
        Dim mask As UInt16 = &HF
        mask = Not mask
        Return CUShort((CUShort(a >> (c And &HF) And mask) + b) << (c And &HF) + a Mod 2 ^ c)
    End Function

    ' Value为填充的数值 Place表示要使用的位置 Checked表示真值还是伪值
    ' 返回新的完整数值
    Public Function BitSet(ByVal Checked As Boolean, ByVal a As UInt16, ByVal b As UInt16) As UInt16
        Dim mask As UInt16 = &HF
        ' b And &HF keeps the bit number in 0 to 15, so 18 acts as 2. With a = 5 and b = 1,
        ' Checked gives 7 and unchecked leaves 5, while b = 0 unchecked gives 4.
        Return CUShort(IIf(Checked, a Or CUShort(1 << (b And mask)), a And Not CUShort(1 << (b And mask))))
    End Function
    ''' <summary>
    ''' Maps event codes 0 to 11 to text in the current language. Any other code, or a language none
    ''' of the three branches covers, gives an empty string.
    ''' </summary>
    Public Function EventMainName(Num1 As Byte) As String
        Dim Value = ""
        If (Mod_Language.Language = Mod_Language._Language.简体中文) Then
            Select Case Num1
                Case 0
                    Value = "市电正常"
                Case 1
                    Value = "市电异常"
                Case 2
                    Value = "市电过频"
                Case 3
                    Value = "市电过压"
                Case 4
                    Value = "市电过流"
                Case 5
                    Value = "市电欠频"
                Case 6
                    Value = "市电欠压"
                Case 7
                    Value = "市电相序错误"
                Case 8
                    Value = "市电缺相"
                Case 9
                    Value = "市电过功率"
                Case 10
                    Value = "市电频率变化"
                Case 11
                    Value = "市电矢量漂移"
            End Select
        ElseIf (Mod_Language.Language = Mod_Language._Language.繁体中文) Then
            Select Case Num1
                Case 0
                    Value = "市電正常"
                Case 1
                    Value = "市電异常"
                Case 2
                    Value = "市電過頻"
                Case 3
                    Value = "市電過壓"
                Case 4
                    Value = "市電過流"
                Case 5
                    Value = "市電欠頻"
                Case 6
                    Value = "市電欠壓"
                Case 7
                    Value = "市電相序錯誤"
                Case 8
                    Value = "市電缺相"
                Case 9
                    Value = "市電過功率"
                Case 10
                    Value = "市電頻率變化"
                Case 11
                    Value = "市電矢量漂移"
            End Select
        ElseIf (Mod_Language.Language = Mod_Language._Language.英文) Then
            Select Case Num1
                Case 0
                    Value = "Mains OK"
                Case 1
                    Value = "Mains Abnormal"
                Case 2
                    Value = "Mains Over Freq"
                Case 3
                    Value = "Mains Over Voltage"
                Case 4
                    Value = "Mains Over Current"
                Case 5
                    Value = "Mains Under Freq"
                Case 6
                    Value = "Mains Under Voltage"
                Case 7
                    Value = "Mains Phase Seq Wrong"
                Case 8
                    Value = "Mains Loss of Phase"
                Case 9
                    Value = "Mains Over Power "
                Case 10
                    Value = "Mains ROCOF"
                Case 11
                    Value = "Mains Vector Shift"
            End Select
        End If
        Return Value
    End Function
    ''' <summary>
    ''' Scales Sec by multiple, a Decimal so fractions survive, and picks a format by size. Under a
    ''' minute it shows only seconds. Under an hour it shows minutes and leaves seconds off when
    ''' zero. Under a day it shows hours and leaves off zero minutes or seconds. From a day on it
    ''' shows every unit. For example, 3725 gives "1h 2min 5s", 3605 gives "1h 5s", and 25 with
    ''' multiple 0.1 gives "2.5s".
    ''' </summary>
    Public Function DisTime(Sec As UInt32, Optional multiple As Decimal = 1) As String
        Dim time = multiple * Sec
        Dim str As String
        If time < 60 Then
            str = time & "s"
        ElseIf (time < 3600) Then
            If time Mod 60 = 0 Then
                str = Int(time) \ 60 & "min "
            Else
                str = Int(time) \ 60 & "min " & (time Mod 60) & "s"
            End If
        ElseIf (time < 86400) Then
            If (Int(time Mod 3600) \ 60) = 0 Then
                If ((time Mod 3600) Mod 60) = 0 Then
                    str = Int(time) \ 3600 & "h "
                Else
                    str = Int(time) \ 3600 & "h " & ((time Mod 3600) Mod 60) & "s"
                End If

            Else
                If ((time Mod 3600) Mod 60) = 0 Then
                    str = Int(time) \ 3600 & "h " & Int(time Mod 3600) \ 60 & "min "
                Else
                    str = Int(time) \ 3600 & "h " & Int(time Mod 3600) \ 60 & "min " & ((time Mod 3600) Mod 60) & "s"
                End If
            End If
        Else
            str = Int(time) \ 86400 & "d " & Int(time Mod 86400) \ 3600 & "h " & Int((time Mod 86400) Mod 3600) \ 60 & "min " & ((time Mod 86400) Mod 3600) Mod 60 & "s"
        End If

        Return str
    End Function

    ''' <summary>
    ''' Counts bytes with the default system encoding. When the text is over MaxByte it grows a
    ''' character prefix from MaxByte/2 characters, keeping the first prefix of exactly MaxByte
    ''' bytes, or the one before the first prefix that exceeds MaxByte. Twelve two-byte characters
    ''' with MaxByte 20 are cut to ten. sender is late bound and needs Text and SelectionStart.
    ''' </summary>
    Public Sub ChkTxtMaxByte(sender As Object, Optional ByVal MaxByte As Integer = 20)
        Dim B = System.Text.Encoding.Default.GetBytes(sender.Text)
        If B.Length > MaxByte Then
            For i As Integer = Int(MaxByte / 2) To MaxByte
                Dim bb = Text.Encoding.Default.GetBytes(Strings.Left(sender.Text, i)).Length
                If bb = MaxByte Then
                    sender.Text = Strings.Left(sender.Text, i)
                    Exit Sub

                ElseIf bb > MaxByte Then
                    sender.Text = Strings.Left(sender.Text, i - 1)
                    Exit Sub
                End If
            Next
        End If
        ' Only text that needed no cut reaches this line, so the caret moves to the end only in
        ' that case.
        sender.SelectionStart = sender.Text.Length
    End Sub

    ''' <summary>
    ''' Widens the drop-down to fit the widest trimmed item, adding the scroll bar width when there
    ''' are more items than MaxDropDownItems. It never narrows the drop-down below its current
    ''' DropDownWidth.
    ''' </summary>
    Public Sub SetCombobox_DroplistWidth(Com As ComboBox)
        Dim maxWidth As System.Int16 = Com.DropDownWidth
        Dim curWidth As System.Int16 = 0
        Dim curFont As System.Drawing.Font = Com.Font
        Dim gDrawStr As System.Drawing.Graphics = Com.CreateGraphics
        Dim scrollBarWidth As Integer
        If Com.Items.Count > Com.MaxDropDownItems Then
            scrollBarWidth = SystemInformation.VerticalScrollBarWidth
        Else
            scrollBarWidth = 0
        End If
        Try
            For Each Str As String In Com.Items
                If Not (Str Is Nothing) Then
                    curWidth = gDrawStr.MeasureString(Str.ToString.Trim, curFont).Width + scrollBarWidth
                    If maxWidth < curWidth Then
                        maxWidth = curWidth
                    End If
                End If
            Next
            Com.DropDownWidth = maxWidth
        Catch ex As Exception
            ' An item that is not a String fails the cast and lands here, and the widest width
            ' measured so far is still applied.
            Com.DropDownWidth = maxWidth
        Finally
            gDrawStr.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Empties the collection and disposes every control that was in it.
    ''' </summary>
    Public Sub ClearControls(controls As Control.ControlCollection)
        ' The controls are copied out and the collection cleared before any is disposed, so none
        ' is disposed while it still belongs to the collection. An empty collection gives a
        ' zero-length array and nothing happens.
        Dim old(controls.Count - 1) As Control
        controls.CopyTo(old, 0)
        controls.Clear()
        For Each c In old
            c.Dispose()
        Next
    End Sub
    ''' <summary>
    ''' Waits num milliseconds by spinning on DoEvents, so the UI keeps handling messages and other
    ''' event handlers can run before this returns. A zero or negative num returns after one pass.
    ''' </summary>
    Public Sub DelayTime(ByVal num As Long)
        Dim t1, t2 As DateTime
        t1 = System.DateTime.Now
        Do
            My.Application.DoEvents()
            t2 = System.DateTime.Now
        Loop Until t2.Ticks - t1.Ticks >= num * 10000  ' 10000个Tick相当于1ms
    End Sub
    ''' <summary>
    ''' Puts cell into row at index in place of the cell there. Mono inserts an assigned cell and
    ''' pushes the old one on; that one is taken out again, so later columns keep their cells.
    ''' </summary>
    Public Sub SetCell(row As DataGridViewRow, index As Integer, cell As DataGridViewCell)
        Dim count = row.Cells.Count
        row.Cells(index) = cell
        ' The count check tells the two behaviours apart: where assignment replaces the cell, the
        ' count stays the same and nothing is removed.
        If row.Cells.Count > count Then row.Cells.RemoveAt(index + 1)
    End Sub

    ''' <summary>
    ''' Quotes a field only when it holds a comma or a double quote, doubling inner quotes, so a"b,c
    ''' becomes "a""b,c". Nothing becomes an empty field, and SplitCsvLine reads such fields back.
    ''' </summary>
    Public Function CsvField(s As String) As String
        If s Is Nothing Then Return ""
        If s.Contains(",") OrElse s.Contains("""") Then
            Return """" & s.Replace("""", """""") & """"
        End If
        Return s
    End Function

    ''' <summary>
    ''' Splits one line on commas that are outside quotes. A quote opens a quoted section only at
    ''' the start of a field. Inside a section, a doubled quote yields one quote and a single quote
    ''' closes it. A quote in the middle of unquoted text is kept as it is. For x,"a""b,c", the
    ''' fields are x, a"b,c and an empty last field; an empty line gives one empty field.
    ''' </summary>
    Public Function SplitCsvLine(s As String) As String()
        Dim fields As New List(Of String)
        Dim sb As New System.Text.StringBuilder
        Dim quoted As Boolean = False
        Dim i As Integer = 0
        Do While i < s.Length
            Dim c As Char = s(i)
            If quoted Then
                If c = """"c Then
                    If i + 1 < s.Length AndAlso s(i + 1) = """"c Then
                        sb.Append(c)
                        i += 1
                    Else
                        quoted = False
                    End If
                Else
                    sb.Append(c)
                End If
            ElseIf c = ","c Then
                fields.Add(sb.ToString)
                sb.Clear()
            ElseIf c = """"c AndAlso sb.Length = 0 Then
                quoted = True
            Else
                sb.Append(c)
            End If
            i += 1
        Loop
        fields.Add(sb.ToString)
        Return fields.ToArray
    End Function

End Module
