Namespace Moudle
''' <summary>
''' 各省份疫情数据。Counts are Strings kept as sent, like Desc. City rows reuse this class through the
''' five-argument constructor.
''' </summary>
Public Class NCovCity

    Public Sub New()
    End Sub

    Public Sub New(provinceName As String, confirmedCount As String, suspectedCount As String, curedCount As String, deadCount As String)
        Me.provinceName = provinceName
        Me.confirmedCount = confirmedCount
        Me.suspectedCount = suspectedCount
        Me.curedCount = curedCount
        Me.deadCount = deadCount
    End Sub

    ''' <summary>
    ''' 省份名称
    ''' </summary>
    ''' <returns></returns>
    Public Property provinceName As String
    ''' <summary>
    ''' 累计确诊
    ''' </summary>
    ''' <returns></returns>
    Public Property confirmedCount As String
    ''' <summary>
    ''' 疑似
    ''' </summary>
    ''' <returns></returns>
    Public Property suspectedCount As String
    ''' <summary>
    ''' 治愈
    ''' </summary>
    ''' <returns></returns>
    Public Property curedCount As String
    ''' <summary>
    ''' 死亡
    ''' </summary>
    ''' <returns></returns>
    Public Property deadCount As String
    ''' <summary>
    ''' 治愈率，由 LoadNCovCity 计算
    ''' </summary>
    ''' <returns></returns>
    Public Property curedPercent As String
    ''' <summary>
    ''' 死亡率，由 LoadNCovCity 计算
    ''' </summary>
    ''' <returns></returns>
    Public Property deadPercent As String
    ''' <summary>
    ''' 下属城市
    ''' </summary>
    ''' <returns></returns>
    Public Property cities As List(Of City)

End Class

''' <summary>
''' 城市疫情数据
''' </summary>
Public Class City
    Public Property cityName As String
    Public Property confirmedCount As String
    Public Property suspectedCount As String
    Public Property curedCount As String
    Public Property deadCount As String
End Class
End Namespace
