' Builds a query from whichever region filters are non-empty, sends it to the tianapi area
' endpoint through DoGet, and turns the JSON reply into an MD_Area holding a list of Area records.
' Load runs the same LoadObject step on JSON text already in hand, with no request. Pairs are
' collected one per line, and the line breaks then become & separators.
Imports System.Text
Imports Utility.Network.Http.IM_Http
Imports Utility.FileSystem.String.IM_Json
Namespace Moudle
''' <summary>
''' 新型冠状病毒访问国内区县数据信息
''' </summary>
Public Class MD_Area
    Public Property code As String
    Public Property msg As String
    Public Property newslist As List(Of Area)

    ''' <summary>
    ''' 访问新型冠状病毒国内数据信息
    ''' </summary>
    Public Shared Function GetArea(country As String, province As String, city As String, county As String, town As String, village As String) As MD_Area
        Dim sb As New StringBuilder
        sb.AppendLine("key=YOUR_API_KEY")
        sb.AppendLine("num=200") ' 200没有分页，设置100就分页，需要使用page+1再访问

        ' In Visual Basic, Nothing compares equal to String.Empty, so a filter that is Nothing or
        ' "" is left out, while key and num are always sent.
        If country <> String.Empty Then
            sb.AppendLine(String.Format("country={0}", country))
        End If

        If province <> String.Empty Then
            sb.AppendLine(String.Format("province={0}", province))
        End If

        If city <> String.Empty Then
            sb.AppendLine(String.Format("city={0}", city))
        End If

        If county <> String.Empty Then
            sb.AppendLine(String.Format("county={0}", county))
        End If

        If town <> String.Empty Then
            sb.AppendLine(String.Format("town={0}", town))
        End If

        If village <> String.Empty Then
            sb.AppendLine(String.Format("village={0}", village))
        End If

        Dim Entity As String = sb.ToString
        ' Drops the line break (Environment.NewLine) left by the last AppendLine. The key and num
        ' lines are always present, so the string is never shorter than the line break.
        Entity = Entity.Substring(0, Entity.Length - Environment.NewLine.Length)
        ' Example: with only province set, three lines remain after trimming, and this joins the
        ' key, num and province pairs with two & signs between them.
        Entity = Entity.Replace(Environment.NewLine, "&")
        Dim result As String = DoGet("http://api.tianapi.com", "txapi/area/index", Entity, 0)

        ' The raw reply is printed before parsing, so it still shows when LoadObject fails.
        Console.WriteLine(result)

        Return LoadObject(Of MD_Area)(result)
    End Function

    Public Shared Function Load(Json As String) As MD_Area
        Return LoadObject(Of MD_Area)(Json)
    End Function
End Class

''' <summary>
''' One region record from newslist, with ids and names from province down to village, each kept as
''' a string.
''' </summary>
Public Class Area
    Public Property id As String
    Public Property provinceid As String
    Public Property provincename As String
    Public Property cityid As String
    Public Property cityname As String
    Public Property countyid As String
    Public Property countyname As String
    Public Property townid As String
    Public Property townname As String
    Public Property villageid As String
    Public Property villagename As String
End Class
End Namespace
