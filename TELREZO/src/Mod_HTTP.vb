' Wraps HttpWebRequest for blocking GET and POST calls that return the response body as text, an
' asynchronous POST whose request stream goes to a caller's callback, and a multipart upload of
' form fields and files. Failures during a synchronous request come back as the returned string
' instead of an exception. After a GET, callers check ReadConfigOK or ReadLiveOk to tell a body
' from error text. The GET functions and PostHTTPData read the timeout fields each time they build
' a request, so changes affect only later calls.
Imports System.Net
Imports Newtonsoft.Json
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports System.Threading

Public Module Mod_HTTP
    Public Enum _HttpRecevieState
        成功
        失败
    End Enum
    ''' <summary>
    ''' HttpUploadFile sends fileKey as the form field name, fileName as the filename, and the whole
    ''' content of fileStream as the part body.
    ''' </summary>
    Public Structure _FileInfo
        Dim fileKey As String     '文件对应key
        Dim fileName As String   '文件名称
        Dim filePath As String    '文件路径
        Dim fileStream As MemoryStream  '文件字节流
    End Structure
    ''' <summary>
    ''' Passed as the async state of BeginGetRequestStream, giving the callback both the request and
    ''' the bytes to write into it.
    ''' </summary>
    Public Structure PostCallBackParas
        Public request As HttpWebRequest
        Public bys As Byte()
    End Structure

    ''' <summary>
    ''' In milliseconds; used by GetHTTPDataArrived and PostHTTPData.
    ''' </summary>
    Public RequestTimeOut As Integer = 10000 '请求超时
    ''' <summary>
    ''' Shorter timeout in milliseconds, used only by GetLiveData.
    ''' </summary>
    Public LiveTimeOut As Integer = 3000 '请求超时
    ''' <summary>
    ''' Set False at the start of GetHTTPDataArrived and True only once a response arrives, so it
    ''' separates a real body from returned error text.
    ''' </summary>
    Public ReadConfigOK As Boolean = False   ' 读配置表OK
    Public ReadLiveOk As Boolean = False
    Public Function GetHTTPDataArrived(url As Uri, Optional data As String = "") As String
        ReadConfigOK = False
        Dim request As HttpWebRequest = WebRequest.Create(url)
        request.Method = "GET"
        request.Timeout = RequestTimeOut '10秒超时时间
        Dim str As String
        Try
            ' GetResponse throws WebException for error status codes as well as network failures,
            ' so the flag is set only after a successful response. In the error case the exception
            ' message is returned instead.
            Dim sr = New StreamReader(request.GetResponse().GetResponseStream())
            ReadConfigOK = True
            str = sr.ReadToEnd()
            sr.Close()
        Catch ex As System.Net.WebException
            str = ex.Message
        Catch ex As Exception
            str = ex.ToString
        End Try
        Return str
    End Function

    ''' <summary>
    ''' Works the same way as GetHTTPDataArrived, but uses LiveTimeOut and its own flag, ReadLiveOk.
    ''' </summary>
    Public Function GetLiveData(url As Uri) As String
        ReadLiveOk = False
        Dim request As HttpWebRequest = WebRequest.Create(url)
        request.Method = "GET"
        request.Timeout = LiveTimeOut '3秒超时时间
        Dim str As String
        Try
            Dim sr = New StreamReader(request.GetResponse().GetResponseStream())
            ReadLiveOk = True
            str = sr.ReadToEnd()
            sr.Close()
        Catch ex As System.Net.WebException
            str = ex.Message
        Catch ex As Exception
            str = ex.ToString
        End Try
        Return str
    End Function

    ''' <summary>
    ''' When timedOut is True, the request given as state is aborted and a message box is shown.
    ''' When it is False, nothing happens.
    ''' </summary>
    Private Sub TimeoutCallback(ByVal state As Object, ByVal timedOut As Boolean)
        If timedOut Then
            Dim request As HttpWebRequest = state
            If request IsNot Nothing Then
                request.Abort()
            End If
            MsgBox("超时")
        End If
    End Sub

    Public Function PostHTTPData(url As Uri, data As String) As String
        ' The outer handler covers request setup, such as WebRequest.Create rejecting the URI, and
        ' returns only the message.
        Try
            '这句注释了上传不了，服务端获取不到数据，设置应该是上传数据大时才会提交，小时不提交，估计err.Number时100
            System.Net.ServicePointManager.Expect100Continue = False

            Dim request As HttpWebRequest = WebRequest.Create(url)
            ' The body is UTF-8, and ContentLength is its byte count rather than the string
            ' length, so non-ASCII text is sized correctly.
            Dim buffer = (New System.Text.UTF8Encoding).GetBytes(data)
            request.Method = "POST"
            request.ContentType = "application/json;charset=UTF-8"
            request.ContentLength = buffer.Length
            request.Timeout = RequestTimeOut '10秒超时时间

            Try
                ' The request stream must be written and closed before GetResponse is called.
                Dim w = request.GetRequestStream()
                w.Write(buffer, 0, buffer.Length)
                w.Close()

                Dim sr = New StreamReader(request.GetResponse().GetResponseStream())
                Dim str = sr.ReadToEnd()
                sr.Close()
                Return str
            Catch ex As System.Net.WebException
                Return ex.Message
            Catch ex As Exception
                Return ex.ToString
            End Try

        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    Public Sub BeginPostHTTPData(url As Uri, data As String, de_Callback As System.AsyncCallback)
        '这句注释了上传不了，服务端获取不到数据，设置应该是上传数据大时才会提交，小时不提交，估计err.Number时100
        System.Net.ServicePointManager.Expect100Continue = False

        Dim request As HttpWebRequest = WebRequest.Create(url)
        Dim buffer = (New System.Text.UTF8Encoding).GetBytes(data)
        request.Method = "POST"
        ' Unlike PostHTTPData, this sends a form-urlencoded content type, sets no timeout and
        ' returns at once.
        request.ContentType = "application/x-www-form-urlencoded"
        request.ContentLength = buffer.Length

        Dim para As PostCallBackParas
        para.request = request
        para.bys = buffer
        ' The callback receives the PostCallBackParas as AsyncState.
        request.BeginGetRequestStream(de_Callback, para)
    End Sub

    '      url: 要提交的目的地址
    '      dicKeyValue: 其他参数
    '      listFileInfo： 图片所在的文件路径集合/文件名称：键  创建时间：值
    Public Function HttpUploadFile(url As String, dicKeyValue As Dictionary(Of String, String), listFileInfo As List(Of _FileInfo)) As String
        ' Builds the whole multipart body in memory before opening the request, so ContentLength
        ' is known in advance. Any failure returns the fixed text "load Error".
        Try
            Dim responseContent As String
            '每个boundary一个文件
            Dim boundary = "-----------------------------" & DateTime.Now.Ticks.ToString("x")
            Dim memStream As New MemoryStream
            If dicKeyValue IsNot Nothing Then '其他参数
                Dim builder As New StringBuilder
                ' Each field becomes one part: a delimiter line, a Content-Disposition header, a
                ' blank line, the value, then CRLF.
                For Each key In dicKeyValue.Keys
                    builder.Append("--" + boundary)
                    builder.Append(vbCrLf)
                    builder.Append("Content-Disposition: form-data; name= """ & key & """")
                    builder.Append(vbCrLf)
                    builder.Append(vbCrLf)
                    builder.Append(dicKeyValue(key))
                    builder.Append(vbCrLf)
                Next
                Dim paramBytes = System.Text.Encoding.UTF8.GetBytes(builder.ToString())
                memStream.Write(paramBytes, 0, paramBytes.Length)
            End If

            If listFileInfo IsNot Nothing Then '文件流写入
                For Each fileInfo In listFileInfo

                    Dim strInfo As New System.Text.StringBuilder
                    Dim bysInfo As Byte() = Nothing
                    ' Each file part starts with CRLF before its delimiter. It always carries an
                    ' image/jpeg content type, whatever the file is.
                    strInfo.Append(vbCrLf)
                    strInfo.Append("--" & boundary)
                    strInfo.Append(vbCrLf)
                    strInfo.Append("Content-Disposition: form-data; name=""" & fileInfo.fileKey & """;filename=""" & fileInfo.fileName & """")
                    strInfo.Append(vbCrLf)
                    strInfo.Append("Content-Type: ")
                    strInfo.Append("image/jpeg")
                    strInfo.Append(vbCrLf)
                    strInfo.Append(vbCrLf)
                    bysInfo = System.Text.Encoding.UTF8.GetBytes(strInfo.ToString)
                    memStream.Write(bysInfo, 0, bysInfo.Length)

                    ' fileStream must not be Nothing. ToArray writes its full content regardless
                    ' of the stream's current position.
                    memStream.Write(fileInfo.fileStream.ToArray, 0, fileInfo.fileStream.Length)
                Next
            End If

            ' The closing delimiter ends in two dashes, which marks the end of the multipart body.
            Dim boundaryFotter As String = vbCrLf & "--" & boundary & "--" & vbCrLf
            Dim boundaryByte As Byte() = Encoding.UTF8.GetBytes(boundaryFotter)

            memStream.Write(boundaryByte, 0, boundaryByte.Length)

            Dim request As HttpWebRequest = WebRequest.Create(url)
            request.ContentType = "multipart/form-data; boundary=" + boundary
            request.Method = "POST"

            request.ContentLength = memStream.ToArray.Length

            Dim bys(memStream.Length - 1) As Byte
            bys = memStream.ToArray

            memStream.Close()

            Dim requestStream As Stream = request.GetRequestStream()

            requestStream.Write(bys, 0, bys.Length)
            requestStream.Close()


            ' The response stream is read to its end and returned as the result.
            Dim responseStream As Stream = request.GetResponse.GetResponseStream()

            responseContent = New StreamReader(responseStream).ReadToEnd()

            Return responseContent
        Catch
            Return "load Error"
        End Try
    End Function


End Module
