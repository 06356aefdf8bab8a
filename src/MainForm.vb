Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports System.Security.Cryptography
Imports System.Net.Security
Imports Utility
Imports DevExpress.Data
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Threading

''' <summary>
''' NCov信息主对话框。
''' </summary>
''' <remarks></remarks>
Partial Public Class MainForm
    Inherits XtraForm

    ''' <summary>
    ''' Starts as Nothing. Once a container is assigned, disposing it also disposes each component
    ''' it holds, so they can all be released together.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
