<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ContactUs
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.AlipayBox = New DevExpress.XtraEditors.PictureEdit()
        Me.WeChatPayBox = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.AlipayBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeChatPayBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AlipayBox
        '
        Me.AlipayBox.EditValue = My.Resources.Resources.Alipay
        Me.AlipayBox.Location = New System.Drawing.Point(12, 12)
        Me.AlipayBox.Name = "AlipayBox"
        Me.AlipayBox.Properties.ReadOnly = True
        Me.AlipayBox.Properties.ShowMenu = False
        Me.AlipayBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.AlipayBox.Size = New System.Drawing.Size(250, 250)
        Me.AlipayBox.TabIndex = 0
        '
        'WeChatPayBox
        '
        Me.WeChatPayBox.EditValue = My.Resources.Resources.WeChatPay
        Me.WeChatPayBox.Location = New System.Drawing.Point(274, 12)
        Me.WeChatPayBox.Name = "WeChatPayBox"
        Me.WeChatPayBox.Properties.ReadOnly = True
        Me.WeChatPayBox.Properties.ShowMenu = False
        Me.WeChatPayBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.WeChatPayBox.Size = New System.Drawing.Size(250, 250)
        Me.WeChatPayBox.TabIndex = 1
        '
        'ContactUs
        '
        Me.ClientSize = New System.Drawing.Size(536, 274)
        Me.Controls.Add(Me.AlipayBox)
        Me.Controls.Add(Me.WeChatPayBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ContactUs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "打赏作者"
        CType(Me.AlipayBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeChatPayBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AlipayBox As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents WeChatPayBox As DevExpress.XtraEditors.PictureEdit
End Class
