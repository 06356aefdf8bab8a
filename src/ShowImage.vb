''' <summary>
''' 查看大图：ImageBox 显示双击的图片。
''' </summary>
Public Class ShowImage

End Class
