' Stand-in for the web data service NCov reads (api.tianapi.com, paths txapi/.../index). It listens
' on 127.0.0.1 and answers plain and proxy-form GET requests (NCov reaches it through http_proxy),
' computing each reply from the JSON files in data/ and the query: the envelope {code, msg, newslist}
' with 200 and the rows that fit, 250 when none fits, 230 when the key is empty.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Module Program

    Private dataFolder As String

    ''' <summary>
    ''' Serves on the port given as the first argument (8765 when none) until the process ends.
    ''' </summary>
    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8765)
        dataFolder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("data service on 127.0.0.1:{0}", port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(client))
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine As String = reader.ReadLine()
            Do
                Dim header As String = reader.ReadLine()
                If String.IsNullOrEmpty(header) Then Exit Do
            Loop
            Dim status As String = "200 OK"
            Dim body As String = ""
            Dim parts As String() = If(requestLine, "").Split(" "c)
            If parts.Length < 2 OrElse parts(0) <> "GET" Then
                status = "405 Method Not Allowed"
            Else
                ' A proxy-form target carries the scheme and host; only the path and query count.
                Dim target As String = parts(1)
                If target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Then target = New Uri(target).PathAndQuery
                Dim reply As JObject = Answer(target)
                If reply Is Nothing Then status = "404 Not Found" Else body = reply.ToString(Formatting.None)
            End If
            Dim content As Byte() = Encoding.UTF8.GetBytes(body)
            Dim head As Byte() = Encoding.ASCII.GetBytes(String.Format("HTTP/1.1 {0}{1}Content-Type: application/json; charset=utf-8{1}Content-Length: {2}{1}Connection: close{1}{1}", status, vbCrLf, content.Length))
            stream.Write(head, 0, head.Length)
            stream.Write(content, 0, content.Length)
        End Using
    End Sub

    ''' <summary>
    ''' The reply to a path and query such as /txapi/ncov/index?key=K&amp;date=2020-02-20, or Nothing
    ''' for a path the service does not have.
    ''' </summary>
    Public Function Answer(target As String) As JObject
        Dim pathPart As String = target.Split("?"c)(0).TrimEnd("/"c)
        Dim query As New Dictionary(Of String, String)
        If target.Contains("?") Then
            For Each pair As String In target.Substring(target.IndexOf("?"c) + 1).Split("&"c)
                Dim kv As String() = pair.Split({"="c}, 2)
                If kv(0) <> "" Then query(Uri.UnescapeDataString(kv(0))) = If(kv.Length > 1, Uri.UnescapeDataString(kv(1)), "")
            Next
        End If
        Dim q As Func(Of String, String) = Function(name) If(query.ContainsKey(name), query(name), "")

        Dim rows As IEnumerable(Of JToken)
        Select Case pathPart
            Case "/txapi/ncov/index"
                Dim day As JToken = ByDate("ncov", q("date"))
                rows = If(day Is Nothing, New JToken() {}, New JToken() {day})
            Case "/txapi/ncovcity/index"
                Dim day As JToken = ByDate("ncovcity", q("date"))
                rows = If(day Is Nothing, New JToken() {}, day.Children().ToArray())
            Case "/txapi/ncovsame/index"
                rows = RowsOf("ncovsame").Where(Function(row) Fits(row("type"), q("type"), True) AndAlso Fits(row("no"), q("no"), False) AndAlso Fits(row("pos_end"), q("arrive"), False))
            Case "/txapi/ncovnearby/index"
                rows = RowsOf("ncovnearby").Where(Function(row) Fits(row("province"), q("province"), False) AndAlso Fits(row("city"), q("city"), False) AndAlso Fits(row("district"), q("district"), False))
            Case "/txapi/area/index"
                ' Each filter is an id, province down to village; the reply is the level below the
                ' last one given (the provinces when none is), or that village itself.
                Dim levels As String() = {"province", "city", "county", "town", "village"}
                Dim depth As Integer = Math.Min(Array.FindLastIndex(levels, Function(level) q(level) <> "") + 2, levels.Length)
                rows = RowsOf("area").Where(Function(row) levels.All(Function(level) Fits(row(level & "id"), q(level), True)) AndAlso levels.Count(Function(level) row(level & "id") IsNot Nothing) = depth)
            Case "/txapi/rumour/index"
                rows = RowsOf("rumour").Where(Function(row) Fits(row("title"), q("word"), False) OrElse Fits(row("desc"), q("word"), False))
            Case Else
                Return Nothing
        End Select

        If q("key") = "" Then Return New JObject(New JProperty("code", 230), New JProperty("msg", "key错误或为空"))
        Dim num As Integer
        If Integer.TryParse(q("num"), num) AndAlso num > 0 Then rows = rows.Take(num)
        Dim found As New JArray(rows)
        If found.Count = 0 Then Return New JObject(New JProperty("code", 250), New JProperty("msg", "数据返回为空"))
        Return New JObject(New JProperty("code", 200), New JProperty("msg", "success"), New JProperty("newslist", found))
    End Function

    ''' <summary>
    ''' The entry of data/name.json (an object keyed by day) for that day, or for the newest day when
    ''' date is empty; Nothing when the day is not there.
    ''' </summary>
    Private Function ByDate(name As String, [date] As String) As JToken
        Dim days As JObject = CType(Load(name), JObject)
        If [date] = "" Then [date] = days.Properties().Max(Function(p) p.Name)
        Return days([date])
    End Function

    ''' <summary>
    ''' The rows of data/name.json (an array).
    ''' </summary>
    Private Function RowsOf(name As String) As IEnumerable(Of JToken)
        Return CType(Load(name), JArray)
    End Function

    Private Function Load(name As String) As JToken
        Return JToken.Parse(File.ReadAllText(Path.Combine(dataFolder, name & ".json"), Encoding.UTF8))
    End Function

    ''' <summary>
    ''' An empty filter fits every row; else the field must equal it (exact) or hold it.
    ''' </summary>
    Private Function Fits(field As JToken, filter As String, exact As Boolean) As Boolean
        If filter = "" Then Return True
        Dim value As String = If(field Is Nothing, "", field.ToString())
        Return If(exact, value = filter, value.IndexOf(filter, StringComparison.OrdinalIgnoreCase) >= 0)
    End Function

End Module
