' Queries the tianapi ncovsame endpoint and turns the JSON reply into an MD_NCovSame, while Load
' parses JSON already in hand instead. The three arguments map to the query names type, no and
' arrive, and each is sent only when non-empty, after the fixed key and num pairs.
Imports System.Text
Imports Utility.Network.Http.IM_Http
Imports Utility.FileSystem.String.IM_Json

Namespace Moudle
Public Class MD_NCovSame
    Public Property code As String
    Public Property msg As String
    Public Property newslist As List(Of NCovSame)

    ''' <summary>
    ''' 访问新型冠状病毒国内数据信息
    ''' </summary>
    Public Shared Function GetNCovSame(sameType As String, sameNo As String, sameArrive As String) As MD_NCovSame
        Dim sb As New StringBuilder
        sb.AppendLine("key=YOUR_API_KEY")
        sb.AppendLine("num=200") ' 200没有分页，设置100就分页，需要使用page+1再访问

        If sameType <> String.Empty Then
            sb.AppendLine(String.Format("type={0}", sameType))
        End If

        If sameNo <> String.Empty Then
            sb.AppendLine(String.Format("no={0}", sameNo))
        End If

        If sameArrive <> String.Empty Then
            sb.AppendLine(String.Format("arrive={0}", sameArrive))
        End If

        Dim Entity As String = sb.ToString
        ' Strips the final line break so the joined query has no trailing &.
        Entity = Entity.Substring(0, Entity.Length - Environment.NewLine.Length)
        Entity = Entity.Replace(Environment.NewLine, "&")

        ' The reply goes to the console before LoadObject parses it, so a failed parse still
        ' leaves the raw text visible.
        Dim result As String = DoGet("http://api.tianapi.com", "txapi/ncovsame/index", Entity, 0)

        Console.WriteLine(result)

        Return LoadObject(Of MD_NCovSame)(result)
    End Function

    Public Shared Function Load(Json As String) As MD_NCovSame
        Return LoadObject(Of MD_NCovSame)(Json)
    End Function
End Class
End Namespace
