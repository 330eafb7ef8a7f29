' Stand-in for the energy-management controller that TELREZO configures over HTTP (a device, not
' rebuilt here). It holds one configuration in memory and answers from it and from its own clock:
'   GET /       {"code":1,"msg":…,"data":<configuration>}
'   POST /      stores the JSON body as the configuration; a body that is not JSON gets code 0
'   POST /time  {"timeMillis":"yyyy-MM-dd HH:mm:ss","timeZoneId":…} sets its clock and time zone
'   GET /stat   {"uptime":…,"usbConnected":…,"warningLevel":…,"timeString":…}
'   GET /live   live values of the flags, timers, computations and settings of the configuration
' Usage: Controller PORT [CONFIG.json] [--usb]   (listens on 127.0.0.1 only)
Imports System.Net
Imports System.IO
Imports System.Text

Public Class ControllerServer
    Private ReadOnly listener As New HttpListener
    Private ReadOnly started As Date = Date.Now
    Private ReadOnly gate As New Object
    ''' <summary>The configuration held; Nothing until one is written or loaded.</summary>
    Public Property Config As JObject
    Public Property UsbConnected As Boolean
    ''' <summary>Difference between the controller's clock and this machine's.</summary>
    Public Property ClockOffset As TimeSpan
    Public Property TimeZoneId As String = ""

    Public Sub New(port As Integer)
        listener.Prefixes.Add($"http://127.0.0.1:{port}/")
    End Sub

    Public Sub Start()
        listener.Start()
        Threading.Tasks.Task.Run(AddressOf Serve)
    End Sub

    Public Sub [Stop]()
        listener.Abort()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch
                Return
            End Try
            Dim reply As JToken
            Try
                Dim body = New StreamReader(ctx.Request.InputStream, Encoding.UTF8).ReadToEnd()
                SyncLock gate
                    reply = Answer(ctx.Request.HttpMethod, ctx.Request.Url, body)
                End SyncLock
            Catch ex As Exception
                reply = Result(0, ex.Message)
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(reply.ToString(Newtonsoft.Json.Formatting.None))
            ctx.Response.ContentType = "application/json;charset=UTF-8"
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End While
    End Sub

    Private Shared Function Result(code As Integer, msg As String) As JObject
        Return New JObject From {{"code", code}, {"msg", msg}}
    End Function

    ''' <summary>The reply to one request; the path may come with a backslash ("\stat").</summary>
    Public Function Answer(method As String, url As Uri, body As String) As JToken
        Dim path = "/" & Uri.UnescapeDataString(url.AbsolutePath).Replace("\", "/").Trim("/"c)
        Dim jo As JObject = Nothing
        If method = "POST" Then
            Try
                jo = JObject.Parse(body)
            Catch ex As Exception
                Return Result(0, ex.Message)
            End Try
        End If
        Select Case method & " " & path
            Case "GET /"
                If Config Is Nothing Then Return Result(0, "no configuration")
                Dim r = Result(1, "ok")
                r("data") = Config
                Return r
            Case "POST /"
                Config = jo
                Return Result(1, "stored " & jo.Properties().Count() & " sections")
            Case "POST /time"
                Dim t As Date
                If Not Date.TryParseExact(CStr(jo("timeMillis")), "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture,
                                          Globalization.DateTimeStyles.None, t) Then Return Result(0, "bad timeMillis")
                ClockOffset = t - Date.Now
                TimeZoneId = If(CStr(jo("timeZoneId")), "")
                Return Result(1, "time set")
            Case "GET /stat"
                Return New JObject From {
                    {"uptime", CLng((Date.Now - started).TotalSeconds)},
                    {"usbConnected", UsbConnected},
                    {"warningLevel", Computations().Count(Function(c) CBool(If(c("warningFlag"), False)))},
                    {"timeString", (Date.Now + ClockOffset).ToString("yyyy-MM-dd HH:mm:ss")}}
            Case "GET /live"
                Return Live()
            Case Else
                Return Result(0, "unknown request " & method & " " & path)
        End Select
    End Function

    Private Function Section(name As String) As IEnumerable(Of JToken)
        Dim t = Config?(name)
        Return If(TypeOf t Is JArray, CType(t, JArray), New JArray())
    End Function

    Private Function Computations() As IEnumerable(Of JToken)
        Return Section("computations")
    End Function

    ''' <summary>
    ''' Live values from the configuration held: computation and setting values as stored, a flag
    ''' is on while an output of the ladder sets it, a timer named by the ladder counts the seconds
    ''' of the controller's uptime up to its target.
    ''' </summary>
    Private Function Live() As JObject
        Dim plc = TryCast(Config?("plc"), JObject)
        Dim nodes = If(TryCast(plc?("PlcNode"), JArray), New JArray())
        Dim setFlags As New HashSet(Of Integer)
        Dim usedTimers As New HashSet(Of (Integer, Integer))
        For Each n In nodes
            Dim p = TryCast(n("parameters"), JArray)
            If p Is Nothing OrElse p.Count = 0 Then Continue For
            Dim a0 = CInt(If(n("action0"), 0)), index = CInt(If(p(0)("value"), 0))
            If CInt(If(n("logicType"), 0)) = 8 AndAlso a0 = 0 AndAlso CInt(If(n("action1"), 0)) = 0 Then setFlags.Add(index)
            If a0 = 2 OrElse a0 = 3 Then usedTimers.Add((a0, index))
        Next
        Dim up = CInt((Date.Now - started).TotalSeconds)
        Dim flags As New JArray
        For i = 0 To 199
            flags.Add(New JObject From {{"value", setFlags.Contains(i)}})
        Next
        Dim timers As New JArray, cycTimers As New JArray
        For i = 0 To 99
            timers.Add(TimerEntry(plc?("PlcTimer"), i, "Timer# ", usedTimers.Contains((2, i)), up, False))
            cycTimers.Add(TimerEntry(plc?("PlcCycTimer"), i, "Cycle Timer# ", usedTimers.Contains((3, i)), up, True))
        Next
        Dim settings = Section("configs").SelectMany(Function(g) If(TryCast(g("configs"), JArray), New JArray()))
        Return New JObject From {
            {"flag", flags},
            {"computation", New JArray(Computations().Select(Function(c) New JObject From {{"value", CStr(If(c("value"), 0))}}))},
            {"configuration", New JArray(settings.Select(Function(c) New JObject From {{"value", CStr(If(c("value"), 0))}}))},
            {"timer", timers},
            {"cycTimer", cycTimers}}
    End Function

    Private Shared Function TimerEntry(titles As JToken, i As Integer, name As String, used As Boolean, up As Integer, cycle As Boolean) As JObject
        Dim title = If(TryCast(titles, JArray)?.ElementAtOrDefault(i)?("title")?.ToString(), name & (i + 1))
        Const target As Integer = 10
        Dim progress = If(used, up Mod (target + 1), 0)
        Dim e As New JObject From {{"title", title}, {"progress", CStr(progress)}, {"target", CStr(target)}, {"value", used AndAlso progress = target}}
        If cycle Then e("pulse") = CStr(If(used, up Mod 2, 0))
        Return e
    End Function
End Class

Module Program
    Sub Main(args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: Controller PORT [CONFIG.json] [--usb]")
            Environment.Exit(2)
        End If
        Dim server As New ControllerServer(CInt(args(0)))
        For Each a In args.Skip(1)
            If a = "--usb" Then
                server.UsbConnected = True
            Else
                server.Config = JObject.Parse(File.ReadAllText(a))
            End If
        Next
        server.Start()
        Console.WriteLine("controller stand-in on http://127.0.0.1:" & args(0) & "/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
