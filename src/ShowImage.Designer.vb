<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShowImage
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.ImageBox = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.ImageBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageBox
        '
        Me.ImageBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageBox.Name = "ImageBox"
        Me.ImageBox.Properties.ReadOnly = True
        Me.ImageBox.Properties.ShowMenu = False
        Me.ImageBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.ImageBox.TabIndex = 0
        '
        'ShowImage
        '
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.ImageBox)
        Me.Name = "ShowImage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "查看图片"
        CType(Me.ImageBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ImageBox As DevExpress.XtraEditors.PictureEdit
End Class
