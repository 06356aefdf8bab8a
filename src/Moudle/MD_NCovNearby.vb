' Queries the tianapi ncovnearby endpoint with optional province, city and district filters and
' turns the JSON reply into an MD_NCovNearby whose newslist holds NCovNearby records. The query is
' built as in the area lookup: fixed key and num pairs come first, then each non-empty filter, one
' per line, and the lines are joined with &. Load parses JSON text already in hand without a
' request.
Imports System.Text
Imports Utility.Network.Http.IM_Http
Imports Utility.FileSystem.String.IM_Json
Namespace Moudle
''' <summary>
''' 新型冠状病毒疑似患者同行
''' </summary>
Public Class MD_NCovNearby
    Public Property code As String
    Public Property msg As String
    Public Property newslist As List(Of NCovNearby)

    ''' <summary>
    ''' 访问新型冠状病毒国内数据信息
    ''' </summary>
    Public Shared Function GetNCovNearby(province As String, city As String, district As String) As MD_NCovNearby
        Dim sb As New StringBuilder
        sb.AppendLine("key=YOUR_API_KEY")
        sb.AppendLine("num=200") ' 200没有分页，设置100就分页，需要使用page+1再访问

        ' A Nothing argument compares equal to String.Empty in Visual Basic, so it is skipped like
        ' an empty one.
        If province <> String.Empty Then
            sb.AppendLine(String.Format("province={0}", province))
        End If

        If city <> String.Empty Then
            sb.AppendLine(String.Format("city={0}", city))
        End If

        If district <> String.Empty Then
            sb.AppendLine(String.Format("district={0}", district))
        End If

        Dim Entity As String = sb.ToString
        ' Removes the trailing line break first; otherwise the Replace below would leave a stray & at
        ' the end of the query.
        Entity = Entity.Substring(0, Entity.Length - Environment.NewLine.Length)
        Entity = Entity.Replace(Environment.NewLine, "&")

        Dim result As String = DoGet("http://api.tianapi.com", "txapi/ncovnearby/index", Entity, 0)

        Console.WriteLine(result)

        Return LoadObject(Of MD_NCovNearby)(result)
    End Function

    Public Shared Function Load(Json As String) As MD_NCovNearby
        Return LoadObject(Of MD_NCovNearby)(Json)
    End Function
End Class

''' <summary>
''' lng and lat are kept as strings, so callers must convert them before doing arithmetic with them.
''' </summary>
Public Class NCovNearby
    Public Property locale As String
    Public Property address As String
    Public Property lng As String
    Public Property lat As String
    Public Property source As String
End Class
End Namespace
