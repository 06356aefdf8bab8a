Imports System.Text
Imports Utility.Network.Http.IM_Http
Imports Utility.FileSystem.String.IM_Json

Namespace Moudle
''' <summary>
''' 谣言鉴别
''' </summary>
Public Class MD_Rumour
    Public Property code As String
    Public Property msg As String
    Public Property newslist As List(Of Rumour)

    ''' <summary>
    ''' 按关键词查询谣言鉴别信息
    ''' </summary>
    Public Shared Function GetRumour(word As String) As MD_Rumour
        ' The keyword is sent as word; an empty or Nothing keyword is left out.
        Dim sb As New StringBuilder
        sb.AppendLine("key=YOUR_API_KEY")
        sb.AppendLine("num=200") ' 200没有分页，设置100就分页，需要使用page+1再访问

        If word <> String.Empty Then
            sb.AppendLine(String.Format("word={0}", word))
        End If

        Dim Entity As String = sb.ToString
        Entity = Entity.Substring(0, Entity.Length - Environment.NewLine.Length)
        Entity = Entity.Replace(Environment.NewLine, "&")

        Dim result As String = DoGet("http://api.tianapi.com", "txapi/rumour/index", Entity, 0)

        Console.WriteLine(result)

        Return LoadObject(Of MD_Rumour)(result)
    End Function

    Public Shared Function Load(Json As String) As MD_Rumour
        Return LoadObject(Of MD_Rumour)(Json)
    End Function
End Class

Public Class Rumour
    ''' <summary>
    ''' 日期
    ''' </summary>
    ''' <returns></returns>
    Public Property [date] As String
    ''' <summary>
    ''' 鉴别结果
    ''' </summary>
    ''' <returns></returns>
    Public Property explain As String
    ''' <summary>
    ''' 标题
    ''' </summary>
    ''' <returns></returns>
    Public Property title As String
    ''' <summary>
    ''' 摘要
    ''' </summary>
    ''' <returns></returns>
    Public Property desc As String
    ''' <summary>
    ''' 来源
    ''' </summary>
    ''' <returns></returns>
    Public Property author As String
End Class
End Namespace
