''' <summary>
''' 打赏作者：显示支付宝和微信收款码。
''' </summary>
Public Class ContactUs

End Class
