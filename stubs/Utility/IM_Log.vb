' Stand-in for the maker's Utility library (Utility.Log): shows a message to the user.
Namespace Log

    Public Enum MsgType
        Info
        Warning
    End Enum

    Public Class IM_Log

        ''' <summary>
        ''' Shows the message in a modal box whose caption and icon follow its type.
        ''' </summary>
        Public Shared Sub Showlog(message As String, type As MsgType)
            If type = MsgType.Warning Then
                MessageBox.Show(message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show(message, "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

    End Class

End Namespace
