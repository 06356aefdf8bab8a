' Starts the application by applying DevExpress skin settings and Windows Forms visual styles,
' then opening MainForm only when this is the first running instance; a later launch logs a
' warning and exits.
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

Friend NotInheritable Class Program
    Private Sub New()
    End Sub
    <STAThread()> _
    Public Shared Sub Main()
        SkinManager.EnableFormSkins()
        BonusSkins.Register()
        UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        Dim createdNew As Boolean
        Dim mutexName As String = Assembly.GetEntryAssembly().FullName

        ' The mutex name is the entry assembly's full name, so a second launch finds it already
        ' existing and gets createdNew False; the Using block holds it until Application.Run
        ' returns.
        Using mu As New Mutex(False, mutexName, createdNew)

            If createdNew Then
                Application.Run(New MainForm())
            Else
                Utility.Log.IM_Log.Showlog("另一个程序已在进行", Utility.Log.MsgType.Warning)
                Application.Exit()
            End If

        End Using


    End Sub
End Class
