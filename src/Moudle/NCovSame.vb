Namespace Moudle
''' <summary>
''' Every field is a String, so values stay exactly as the JSON carries them, including type and the
''' pos_ offsets. Parse them before comparing or counting. date and end are bracketed because both
''' are Visual Basic keywords, and the names still match the JSON keys.
''' </summary>
Public Class NCovSame

    Public Property id As String
    ''' <summary>
    ''' 日期
    ''' </summary>
    ''' <returns></returns>
    Public Property [date] As String
    ''' <summary>
    ''' 疫情开始时间
    ''' </summary>
    ''' <returns></returns>
    Public Property start As String
    ''' <summary>
    ''' 疫情终止时间
    ''' </summary>
    ''' <returns></returns>
    Public Property [end] As String
    ''' <summary>
    ''' 消息类型，0未知，1参考，2证实
    ''' </summary>
    ''' <returns></returns>
    Public Property type As String
    ''' <summary>
    ''' 消息具体序号,目前只有type为1时会出这个字段
    ''' </summary>
    ''' <returns></returns>
    Public Property no As String
    ''' <summary>
    ''' 摘要
    ''' </summary>
    ''' <returns></returns>
    Public Property memo As String
    ''' <summary>
    ''' 消息序号，只有type为1时会返回，只有当no不为空的时候，才有这个字段
    ''' </summary>
    ''' <returns></returns>
    Public Property no_sub As String
    ''' <summary>
    ''' no对应在原文中的位置
    ''' </summary>
    ''' <returns></returns>
    Public Property pos_start As String
    ''' <summary>
    ''' no对应在原文中的位置
    ''' </summary>
    ''' <returns></returns>
    Public Property pos_end As String
    ''' <summary>
    ''' 修改的日期
    ''' </summary>
    ''' <returns></returns>
    Public Property modifysourceTime As String
    ''' <summary>
    ''' 查询的人
    ''' </summary>
    ''' <returns></returns>
    Public Property who As String
    ''' <summary>
    ''' 是否被确认过(人为)
    ''' </summary>
    ''' <returns></returns>
    Public Property verified As String
    ''' <summary>
    ''' 创建时间
    ''' </summary>
    ''' <returns></returns>
    Public Property created_at As String
    ''' <summary>
    ''' 更新时间
    ''' </summary>
    ''' <returns></returns>
    Public Property updated_at As String

End Class
End Namespace
