' Holds typed shapes for the JSON replies of a remote epidemic news service, plus static methods
' that fetch and parse them. GetNCov and GetNCovCity each build a query string with an optional
' date, send it through IM_Http.DoGet, echo the raw reply to the console and hand the text to
' IM_Json.LoadObject. The matching Load methods run only the parsing step on JSON the caller
' already holds. An MD_NCov reply carries a code, a message and a list of NCov entries; each entry
' pairs a news list with a Desc summary whose figures stay as strings.
Namespace Moudle
Public Class MD_NCov
    Public Property code As String
    Public Property msg As String
    Public Property newslist As List(Of NCov)

    ''' <summary>
    ''' 获取当前新闻
    ''' </summary>
    ''' <param name="ScanDate">为空时为获取最新</param>
    ''' <returns></returns>
    Public Shared Function GetNCov(ScanDate As String) As MD_NCov

        Dim result As String = ""

        ' In Visual Basic, a Nothing string compares equal to String.Empty, so both null and ""
        ' take this branch and send no date parameter.
        If ScanDate = String.Empty Then
            result = Utility.Network.Http.IM_Http.DoGet("http://api.tianapi.com", "txapi/ncov/index", "key=YOUR_API_KEY", 0)
        Else
            ' Any other ScanDate is placed as is after "&date=", so its format must be one the
            ' service accepts.
            result = Utility.Network.Http.IM_Http.DoGet("http://api.tianapi.com", "txapi/ncov/index", $"key=YOUR_API_KEY&date={ScanDate}", 0)
        End If

        ' Writes the raw reply to the console before parsing, so the text can still be read when
        ' the parsed object comes back with missing fields.
        Console.WriteLine(result)
        ' LoadObject maps JSON keys onto these property names. Renaming a property therefore stops
        ' that field from being filled.
        Return Utility.FileSystem.String.IM_Json.LoadObject(Of MD_NCov)(result)
    End Function

    ''' <summary>
    ''' Parses JSON the caller already holds into the same shape that GetNCov returns, with no
    ''' network call.
    ''' </summary>
    Public Shared Function Load(Json As String) As MD_NCov
        Return Utility.FileSystem.String.IM_Json.LoadObject(Of MD_NCov)(Json)
    End Function

End Class

''' <summary>
''' Each newslist element groups the news items with the single Desc summary from the same reply.
''' </summary>
Public Class NCov

    Public Property news As List(Of News)

    Public Property desc As Desc


End Class

''' <summary>
''' Every field, including pubDate and the time fields, stays as raw text. Callers must parse them
''' before sorting or comparing.
''' </summary>
Public Class News
    Public Property id As String
    Public Property pubDate As String
    Public Property pubDateStr As String
    Public Property title As String
    Public Property summary As String
    Public Property infoSource As String
    Public Property sourceUrl As String
    Public Property provinceId As String
    Public Property provinceName As String
    Public Property createTime As String
    Public Property modifyTime As String
End Class

''' <summary>
''' Each count and each Incr value is a string. A caller who wants arithmetic, for example
''' confirmedCount minus curedCount, must convert both values to numbers first.
''' </summary>
Public Class Desc

    Public Property id As String
    Public Property createTime As String
    Public Property modifyTime As String
    Public Property imgUrl As String
    ''' <summary>
    ''' 走势图
    ''' </summary>
    ''' <returns></returns>
    Public Property quanguoTrendChart As List(Of quanguoTrendChart)
    Public Property summary As String
    Public Property deleted As String
    Public Property countRemark As String
    ''' <summary>
    ''' 现存确认
    ''' </summary>
    ''' <returns></returns>
    Public Property currentConfirmedCount As String
    ''' <summary>
    ''' 累计确认
    ''' </summary>
    ''' <returns></returns>
    Public Property confirmedCount As String
    ''' <summary>
    ''' 疑似
    ''' </summary>
    ''' <returns></returns>
    Public Property suspectedCount As String
    ''' <summary>
    ''' 重症
    ''' </summary>
    ''' <returns></returns>
    Public Property seriousCount As String
    ''' <summary>
    ''' 痊愈
    ''' </summary>
    ''' <returns></returns>
    Public Property curedCount As String
    ''' <summary>
    ''' 死亡
    ''' </summary>
    ''' <returns></returns>
    Public Property deadCount As String
    ''' <summary>
    ''' 较昨日
    ''' </summary>
    ''' <returns></returns>
    Public Property currentConfirmedIncr As String
    ''' <summary>
    ''' 较昨日
    ''' </summary>
    ''' <returns></returns>
    Public Property confirmedIncr As String
    ''' <summary>
    ''' 较昨日
    ''' </summary>
    ''' <returns></returns>
    Public Property suspectedIncr As String
    ''' <summary>
    ''' 较昨日
    ''' </summary>
    ''' <returns></returns>
    Public Property seriousIncr As String
    ''' <summary>
    ''' 较昨日
    ''' </summary>
    ''' <returns></returns>
    Public Property curedIncr As String
    ''' <summary>
    ''' 较昨日
    ''' </summary>
    ''' <returns></returns>
    Public Property deadIncr As String
    ''' <summary>
    ''' 备注信息1
    ''' </summary>
    ''' <returns></returns>
    Public Property note1 As String
    ''' <summary>
    ''' 备注信息2
    ''' </summary>
    ''' <returns></returns>
    Public Property note2 As String
    ''' <summary>
    ''' 备注信息3
    ''' </summary>
    ''' <returns></returns>
    Public Property note3 As String
    ''' <summary>
    ''' 备注1
    ''' </summary>
    ''' <returns></returns>
    Public Property remark1 As String
    ''' <summary>
    ''' 备注2
    ''' </summary>
    ''' <returns></returns>
    Public Property remark2 As String
    ''' <summary>
    ''' 备注3
    ''' </summary>
    ''' <returns></returns>
    Public Property remark3 As String
    ''' <summary>
    ''' 备注4
    ''' </summary>
    ''' <returns></returns>
    Public Property remark4 As String
    ''' <summary>
    ''' 备注5
    ''' </summary>
    ''' <returns></returns>
    Public Property remark5 As String
    ''' <summary>
    ''' 公告信息
    ''' </summary>
    ''' <returns></returns>
    Public Property generalRemark As String
    ''' <summary>
    ''' 境外输入（境外新冠轨迹）
    ''' </summary>
    ''' <returns></returns>
    Public Property abroadRemark As String


End Class

''' <summary>
''' Holds one trend chart entry from Desc: a title and the image location for that chart.
''' </summary>
Public Class quanguoTrendChart

    Public Property imgUrl As String
    Public Property title As String

End Class

''' <summary>
''' Has the same structure and flow as MD_NCov, but targets the city endpoint, and its newslist
''' holds NCovCity items.
''' </summary>
Public Class MD_NCovCity
    Public Property code As String
    Public Property msg As String
    Public Property newslist As List(Of NCovCity)

    ''' <summary>
    ''' 获取当前新闻
    ''' </summary>
    ''' <param name="ScanDate">为空时为获取最新</param>
    ''' <returns></returns>
    Public Shared Function GetNCovCity(ScanDate As String) As MD_NCovCity

        Dim result As String = ""

        ' As in GetNCov, a Nothing or empty ScanDate leaves the date parameter off.
        If ScanDate = String.Empty Then
            result = Utility.Network.Http.IM_Http.DoGet("http://api.tianapi.com", "txapi/ncovcity/index", "key=YOUR_API_KEY", 0)
        Else
            result = Utility.Network.Http.IM_Http.DoGet("http://api.tianapi.com", "txapi/ncovcity/index", $"key=YOUR_API_KEY&date={ScanDate}", 0)
        End If

        Console.WriteLine(result)
        ' Parsing fills MD_NCovCity, so JSON keys must match its property names and those of
        ' NCovCity.
        Return Utility.FileSystem.String.IM_Json.LoadObject(Of MD_NCovCity)(result)
    End Function

    ''' <summary>
    ''' Runs only the deserialization step, for city JSON obtained elsewhere.
    ''' </summary>
    Public Shared Function Load(Json As String) As MD_NCovCity
        Return Utility.FileSystem.String.IM_Json.LoadObject(Of MD_NCovCity)(Json)
    End Function
End Class
End Namespace
