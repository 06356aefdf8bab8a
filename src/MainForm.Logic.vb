' Drives the main window of an epidemic-information viewer: it fills DevExpress tree lists and
' text boxes from the MD_* query classes and refreshes itself on a countdown. The constructor and
' the timer both call LoadNCov and LoadNCovCity, while the four search buttons and the refresh
' button call the matching Load or Scan method with values taken from the form's editors. Every
' load method follows the same order: query, stop on Nothing, log and stop unless code is "200",
' log and stop on no results, then rebuild its tree between BeginUnboundLoad and EndUnboundLoad.
' Each tree row keeps its source object in column 0, which the news handlers read back. The tick
' field is shared by the timer, the welcome text and reset.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports NCov.Moudle
Imports Utility.Log
Imports Utility.Path

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "  定义  "
    ''' <summary>
    ''' Maps the transport-type codes "1" to "8" to their display names; it fills NCovSameTypeBox
    ''' and turns the type code of each ScanNCovSame result back into a name.
    ''' </summary>
    Private objType As New Dictionary(Of String, String)

    ''' <summary>
    ''' Countdown, in timer ticks, until the next automatic reload; SayHello shows it as seconds and
    ''' reset puts it back to 600.
    ''' </summary>
    Private tick As Integer = 600

#End Region

#Region "  初始化  "
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。

        objType.Add("1", "飞机")
        objType.Add("2", "火车")
        objType.Add("3", "地铁")
        objType.Add("4", "长途客大巴")
        objType.Add("5", "公交车")
        objType.Add("6", "出租车")
        objType.Add("7", "轮船")
        objType.Add("8", "其他公共场所")

        NCovSameTypeBox.Properties.Items.Clear()
        For Each item As KeyValuePair(Of String, String) In objType
            ' Each combo item shows the name and carries the code as its value, so
            ' NCovSameTypeBox.EditValue is the code that ScanNCovSame sends.
            NCovSameTypeBox.Properties.Items.Add(item.Value, item.Key, -1)
        Next
        ' Selecting the first item makes sure EditValue is set before ScanNCovSame calls ToString
        ' on it.
        NCovSameTypeBox.SelectedIndex = 0

        ' 初始化主窗体
        ShowTime()
        SayHello()
        ' Both loads get an empty date here and from the timer; only the refresh button passes the
        ' date chosen in ScanDateBox.
        LoadNCov(String.Empty)
        LoadNCovCity(String.Empty)

        ScanDateBox.EditValue = DateTime.Now
    End Sub

#End Region

#Region "  退出系统  "

    '退出系统
    Private Sub ExitSystemBtn_Click(sender As Object, e As EventArgs) Handles ExitSystemBtn.Click
        If XtraMessageBox.Show("是否退出系统？", "退出？", MessageBoxButtons.YesNo, MessageBoxIcon.Question, DefaultBoolean.True) = Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    '关闭主窗体
    Private Sub MainForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WinForm.AnimateWindow(Me.Handle, 1500, AwHide Or AwCenter)
    End Sub

#End Region

#Region "  联系我们  "
    '联系我们
    Private Sub ContactUsBtn_Click(sender As Object, e As EventArgs) Handles ContactUsBtn.Click
        Dim frm As New ContactUs()
        frm.ShowDialog()
        frm.Dispose()
    End Sub
#End Region

#Region "  显示主窗体  "

    '显示主窗体
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        WinForm.AnimateWindow(Me.Handle, 1500, AwActivate Or AwBlend)
    End Sub

    '重置时间
    Public Sub reset()
        ' LoadNCov and LoadNCovCity both call this when they finish, and Tm_Tick calls it as well,
        ' so the countdown restarts even when a load returns early.
        tick = 600

        '更新最大值
        ScanDateBox.Properties.MaxValue = DateTime.Now
    End Sub

    Public Sub ShowTime()
        TimeLbl.Caption = String.Format("当前时间： {0}", DateTime.Now.ToString("yyyy年MM月dd日 HH时mm分ss秒"))
    End Sub

    Public Sub SayHello()
        WelComeLbl.Caption = String.Format("您好，欢迎使用 {0} ！预计 {1} 秒后自动刷新", My.Application.Info.Title, tick)
        Text = String.Format("新型肺炎疫情实时动态查询 V{0}    BY： jalvano", Application.ProductVersion.Substring(0, Application.ProductVersion.Length - 2))
    End Sub

    ''' <summary>
    ''' Runs the countdown: the clock and the welcome text are redrawn on every tick, and both
    ''' overview loads run again once tick reaches 0.
    ''' </summary>
    Private Sub Tm_Tick(sender As Object, e As EventArgs) Handles Tm.Tick
        ShowTime()
        SayHello()
        tick -= 1
        If tick = 0 Then
            LoadNCov(String.Empty)
            LoadNCovCity(String.Empty)
            reset()
        End If
    End Sub

    ''' <summary>
    ''' Copies the node's check state to its direct children only; deeper levels are not visited. No
    ''' Handles clause is given, so this runs only where it is attached elsewhere.
    ''' </summary>
    Private Sub DataTree_AfterCheckNode(sender As Object, e As DevExpress.XtraTreeList.NodeEventArgs)
        Dim item As TreeListNode = e.Node
        For Each child As TreeListNode In item.Nodes
            child.Checked = item.Checked
        Next
    End Sub

#End Region

#Region "  通用文本框事件  "
    ''' <summary>
    ''' Shared by the five search boxes: the Ellipsis button does nothing, and the Delete button
    ''' clears both Text and EditValue so the next search sees an empty value.
    ''' </summary>
    Private Sub Box_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles NCovSameNoBox.ButtonClick, NCovSameArriveBox.ButtonClick, provinceBox.ButtonClick, cityBox.ButtonClick, districtBox.ButtonClick
        Select Case e.Button.Kind
            Case DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis
            Case DevExpress.XtraEditors.Controls.ButtonPredefines.Delete
                CType(sender, ButtonEdit).Text = String.Empty
                CType(sender, ButtonEdit).EditValue = String.Empty
        End Select
    End Sub


#End Region

#Region "  加载数据  "

    ''' <summary>
    ''' Fills the summary tab from the first entry of newslist: descriptive notes, totals, changes
    ''' against yesterday, ratios and the news tree.
    ''' </summary>
    Private Sub LoadNCov(ScanDate As String)
        Dim NCov As MD_NCov = MD_NCov.GetNCov(ScanDate)
        If NCov Is Nothing Then Return

        If Not NCov.code = "200" Then
            IM_Log.Showlog(NCov.msg, MsgType.Info)
            Return
        End If

        If NCov.newslist Is Nothing OrElse NCov.newslist.Count = 0 Then
            IM_Log.Showlog("查询无结果！", MsgType.Info)
            Return
        End If

        Dim item = NCov.newslist(0)
        '加载病毒信息
        NCovVirusBox.Text = item.desc.note1.Replace(NCovVirusLbl.Text, "")
        NCovInfectSourceBox.Text = item.desc.note2.Replace(NCovInfectSourceLbl.Text, "")
        NCovPassWayBox.Text = item.desc.note3.Replace(NCovPassWayLbl.Text, "")
        NCovRemark1Box.Text = item.desc.remark1.Replace(NCovRemark1Lbl.Text, "")
        NCovRemark2Box.Text = item.desc.remark2.Replace(NCovRemark2Lbl.Text, "")
        NCovRemark3Box.Text = item.desc.remark3.Replace(NCovRemark3Lbl.Text, "")
        ' A missing count shows a placeholder; otherwise the value is shown as it came from the
        ' query.
        If item.desc.currentConfirmedCount Is Nothing Then
            NCovCurrentConfirmedCountBox.Text = "暂无数据"
        Else
            NCovCurrentConfirmedCountBox.Text = String.Format("{0}", item.desc.currentConfirmedCount)
        End If
        If item.desc.confirmedCount Is Nothing Then
            NCovConfirmedCountBox.Text = "暂无数据"
        Else
            NCovConfirmedCountBox.Text = String.Format("{0}", item.desc.confirmedCount)
        End If
        If item.desc.suspectedCount Is Nothing Then
            NCovSuspectedCountBox.Text = "暂无数据"
        Else
            NCovSuspectedCountBox.Text = String.Format("{0}", item.desc.suspectedCount)
        End If
        If item.desc.seriousCount Is Nothing Then
            NCovSeriousCountBox.Text = "暂无数据"
        Else
            NCovSeriousCountBox.Text = String.Format("{0}", item.desc.seriousCount)
        End If
        If item.desc.curedCount Is Nothing Then
            NCovCuredCountBox.Text = "暂无数据"
        Else
            NCovCuredCountBox.Text = String.Format("{0}", item.desc.curedCount)
        End If
        If item.desc.deadCount Is Nothing Then
            NCovDeadCountBox.Text = "暂无数据"
        Else
            NCovDeadCountBox.Text = String.Format("{0}", item.desc.deadCount)
        End If

        Dim confirmedCount As Integer = CInt(item.desc.confirmedCount)
        Dim seriousCount As Integer = CInt(item.desc.seriousCount)
        Dim curedCount As Integer = CInt(item.desc.curedCount)
        Dim deadCount As Integer = CInt(item.desc.deadCount)
        ' Ratios are percentages of all confirmed cases. VB's / operator returns a Double, so a
        ' zero denominator gives NaN or Infinity and does not throw.
        Dim seriousCountPercent As Double = Math.Round(seriousCount / confirmedCount * 100, 2)
        Dim curedCountPercent As Double = Math.Round(curedCount / confirmedCount * 100, 2)
        Dim deadCountPercent As Double = Math.Round(deadCount / confirmedCount * 100, 2)

        ' Subtracting each daily increase from today's total gives yesterday's total, despite the
        ' Incr names. Example: confirmed 100 with increase 10 gives 90; cured 20 with increase 5
        ' gives 15.
        Dim confirmedIncr As Integer = confirmedCount - CInt(item.desc.confirmedIncr)
        Dim seriousIncr As Integer = seriousCount - CInt(item.desc.seriousIncr)
        Dim curedIncr As Integer = curedCount - CInt(item.desc.curedIncr)
        Dim deadIncr As Integer = deadCount - CInt(item.desc.deadIncr)
        Dim seriousIncrPercent As Double = Math.Round(seriousIncr / confirmedIncr * 100, 2)
        Dim curedIncrPercent As Double = Math.Round(curedIncr / confirmedIncr * 100, 2)
        Dim deadIncrPercent As Double = Math.Round(deadIncr / confirmedIncr * 100, 2)

        ' The day-on-day change in a ratio is today's percentage minus yesterday's. Example: cured
        ' 20/100 = 20%, yesterday 15/90 = 16.67%, so the change shown is 3.33%.
        Dim seriousPercent As Double = Math.Round(seriousCountPercent - seriousIncrPercent, 2)
        Dim curedPercent As Double = Math.Round(curedCountPercent - curedIncrPercent, 2)
        Dim deadPercent As Double = Math.Round(deadCountPercent - deadIncrPercent, 2)
        NCovSeriousPercentBox.Text = String.Format("{0}%", seriousCountPercent)
        NCovCuredPercentBox.Text = String.Format("{0}%", curedCountPercent)
        NCovDeadPercentBox.Text = String.Format("{0}%", deadCountPercent)
        NCovCurrentConfirmedIncrBox.Text = String.Format("较昨日：{0}", item.desc.currentConfirmedIncr)
        NCovConfirmedIncrBox.Text = String.Format("较昨日：{0}", item.desc.confirmedIncr)
        NCovSuspectedIncrBox.Text = String.Format("较昨日：{0}", item.desc.suspectedIncr)
        NCovSeriousIncrBox.Text = String.Format("较昨日：{0}", item.desc.seriousIncr)
        NCovCuredIncrBox.Text = String.Format("较昨日：{0}", item.desc.curedIncr)
        NCovDeadIncrBox.Text = String.Format("较昨日：{0}", item.desc.deadIncr)
        NCovSeriousIncrPercentBox.Text = String.Format("较昨日：{0}%", seriousPercent)
        NCovCuredIncrPercentBox.Text = String.Format("较昨日：{0}%", curedPercent)
        NCovDeadIncrPercentBox.Text = String.Format("较昨日：{0}%", deadPercent)

        ' These checks come after the formatted texts on purpose: they overwrite them, so a
        ' missing increase shows "no change" instead of an empty number or a percentage built from
        ' it.
        If item.desc.currentConfirmedIncr Is Nothing Then
            NCovCurrentConfirmedIncrBox.Text = "较昨日无变化"
        End If
        If item.desc.confirmedIncr Is Nothing Then
            NCovConfirmedIncrBox.Text = "较昨日无变化"
        End If
        If item.desc.suspectedIncr Is Nothing Then
            NCovSuspectedIncrBox.Text = "较昨日无变化"
        End If
        If item.desc.seriousIncr Is Nothing Then
            NCovSeriousIncrBox.Text = "较昨日无变化"
            NCovSeriousIncrPercentBox.Text = "较昨日无变化"
        End If
        If item.desc.curedIncr Is Nothing Then
            NCovCuredIncrBox.Text = "较昨日无变化"
            NCovCuredIncrPercentBox.Text = "较昨日无变化"
        End If
        If item.desc.deadIncr Is Nothing Then
            NCovDeadIncrBox.Text = "较昨日无变化"
            NCovDeadIncrPercentBox.Text = "较昨日无变化"
        End If

        NCovNewsTree.BeginUnboundLoad()
        NCovNewsTree.Nodes.Clear()

        Dim parent As TreeListNode = Nothing
        ' Every news item becomes a root node (parent is Nothing), and the News object sits in
        ' column 0 for the double-click and focus handlers.
        For Each child As News In item.news
            NCovNewsTree.AppendNode(New Object() {child, child.pubDateStr, child.title.Trim, child.summary.Trim, child.infoSource, child.provinceName}, parent)
        Next
        NCovNewsTree.EndUnboundLoad()
        NCovNewsTree.ExpandToLevel(0)

        NCovNewsTree.Select()

        '更新最大值
        reset()
    End Sub

    ''' <summary>
    ''' Builds a three-level tree: one national row, a row for each province under it, and the
    ''' cities of each province under that province.
    ''' </summary>
    Private Sub LoadNCovCity(ScanDate As String)
        Dim NCovCityList As MD_NCovCity = MD_NCovCity.GetNCovCity(ScanDate)
        If NCovCityList Is Nothing Then Return

        If Not NCovCityList.code = "200" Then
            IM_Log.Showlog(NCovCityList.msg, MsgType.Info)
            Return
        End If

        If NCovCityList.newslist Is Nothing OrElse NCovCityList.newslist.Count = 0 Then
            IM_Log.Showlog("查询无结果！", MsgType.Info)
            Return
        End If

        NCovCityTree.BeginUnboundLoad()
        NCovCityTree.Nodes.Clear()

        Dim confirmedCount As Integer = 0
        Dim suspectedCount As Integer = 0
        Dim curedCount As Integer = 0
        Dim deadCount As Integer = 0
        Dim curedPercent As String = "0%"
        Dim deadPercent As String = "0%"

        Dim parent As TreeListNode = Nothing
        ' The national row is added first so provinces can hang under it, but its values are
        ' placeholders until the totals are known after the loop.
        Dim country As TreeListNode = NCovCityTree.AppendNode(New Object() {Nothing, "全国"}, parent)

        For Each province As NCovCity In NCovCityList.newslist
            ' Both percentages are computed before the zero check; the check then replaces any NaN
            ' or Infinity from a zero confirmed count with "0%".
            province.curedPercent = String.Format("{0}%", Math.Round(CInt(province.curedCount) / CInt(province.confirmedCount) * 100, 2))
            province.deadPercent = String.Format("{0}%", Math.Round(CInt(province.deadCount) / CInt(province.confirmedCount) * 100, 2))
            If CInt(province.confirmedCount) = 0 Then
                province.curedPercent = "0%"
                province.deadPercent = "0%"
            End If

            ' Column order is object, name, confirmed, cured, cured %, dead, dead %; the city rows
            ' and the national row use the same layout.
            Dim provinceNode As TreeListNode = NCovCityTree.AppendNode(New Object() {province, province.provinceName, province.confirmedCount, province.curedCount, province.curedPercent, province.deadCount, province.deadPercent}, country)

            ' The national totals are sums over the provinces only; city rows are not added, so
            ' they are not counted twice. Suspected is summed but only stored in the national
            ' object.
            confirmedCount += CInt(province.confirmedCount)
            suspectedCount += CInt(province.suspectedCount)
            curedCount += CInt(province.curedCount)
            deadCount += CInt(province.deadCount)

            If province.cities.Count <= 0 Then Continue For

            For Each child As City In province.cities
                ' A city is wrapped in an NCovCity so it fills the same columns as a province; its
                ' name goes in as the first constructor argument, which is then shown through
                ' provinceName.
                Dim city As New NCovCity(String.Format("{0}", child.cityName), child.confirmedCount, child.suspectedCount, child.curedCount, child.deadCount)
                city.curedPercent = String.Format("{0}%", Math.Round(CInt(child.curedCount) / CInt(child.confirmedCount) * 100, 2))
                city.deadPercent = String.Format("{0}%", Math.Round(CInt(child.deadCount) / CInt(child.confirmedCount) * 100, 2))
                If CInt(child.confirmedCount) = 0 Then
                    city.curedPercent = "0%"
                    city.deadPercent = "0%"
                End If

                NCovCityTree.AppendNode(New Object() {city, city.provinceName, city.confirmedCount, city.curedCount, city.curedPercent, city.deadCount, city.deadPercent}, provinceNode)
            Next
        Next

        curedPercent = String.Format("{0}%", Math.Round(curedCount / confirmedCount * 100, 2))
        deadPercent = String.Format("{0}%", Math.Round(deadCount / confirmedCount * 100, 2))
        ' SetValue fills the placeholder national row by column index, with the same seven-column
        ' order as the other rows.
        country.SetValue(0, New NCovCity("全国", confirmedCount.ToString, suspectedCount.ToString, curedCount.ToString, deadCount.ToString))
        country.SetValue(1, "全国")
        country.SetValue(2, confirmedCount)
        country.SetValue(3, curedCount)
        country.SetValue(4, curedPercent)
        country.SetValue(5, deadCount)
        country.SetValue(6, deadPercent)
        NCovCityTree.EndUnboundLoad()
        NCovCityTree.ExpandToLevel(0)

        NCovCityTree.Select()

        '更新最大值
        reset()
    End Sub

    ''' <summary>
    ''' Searches by transport type code, number and destination, and lists each match as a root row.
    ''' </summary>
    Private Sub ScanNCovSame()
        Dim NCovSameList As MD_NCovSame = MD_NCovSame.GetNCovSame(NCovSameTypeBox.EditValue.ToString, NCovSameNoBox.Text, NCovSameArriveBox.Text)
        If NCovSameList Is Nothing Then Return

        If Not NCovSameList.code = "200" Then
            IM_Log.Showlog(NCovSameList.msg, MsgType.Info)
            Return
        End If

        ' Unlike LoadNCov, an empty list is not treated as "no results" here; it just clears the
        ' tree.
        If NCovSameList.newslist Is Nothing Then
            IM_Log.Showlog("查询无结果！", MsgType.Info)
            Return
        End If

        NCovSameTree.BeginUnboundLoad()
        NCovSameTree.Nodes.Clear()

        Dim parent As TreeListNode = Nothing

        For Each child As NCovSame In NCovSameList.newslist
            ' The code is turned back into its name through objType, so results are expected to
            ' use one of the eight codes added in the constructor. Number and sub-number share one
            ' column, separated by a space.
            NCovSameTree.AppendNode(New Object() {child, child.date, objType(child.type), String.Format("{0} {1}", child.no, child.no_sub), child.pos_start, child.pos_end, child.who}, parent)
        Next

        NCovSameTree.EndUnboundLoad()
        NCovSameTree.ExpandToLevel(0)

        NCovSameTree.Select()
    End Sub

    ''' <summary>
    ''' Searches by the province, city and district boxes and shows each place with its address,
    ''' coordinates and source.
    ''' </summary>
    Private Sub ScanNCovNearBy()
        Dim NCovNearByList As MD_NCovNearby = MD_NCovNearby.GetNCovNearby(provinceBox.Text, cityBox.Text, districtBox.Text)
        If NCovNearByList Is Nothing Then Return

        If Not NCovNearByList.code = "200" Then
            IM_Log.Showlog(NCovNearByList.msg, MsgType.Info)
            Return
        End If

        If NCovNearByList.newslist Is Nothing Then
            IM_Log.Showlog("查询无结果！", MsgType.Info)
            Return
        End If

        NCovNearByTree.BeginUnboundLoad()
        NCovNearByTree.Nodes.Clear()

        Dim parent As TreeListNode = Nothing

        For Each child As NCovNearby In NCovNearByList.newslist
            NCovNearByTree.AppendNode(New Object() {child, child.locale, child.address, child.lng, child.lat, child.source}, parent)
        Next

        NCovNearByTree.EndUnboundLoad()
        NCovNearByTree.ExpandToLevel(0)

        NCovNearByTree.Select()
    End Sub

    ''' <summary>
    ''' Searches by the title text and shows date, explanation, title, description and author for
    ''' each entry.
    ''' </summary>
    Private Sub ScanNCovRumour()
        Dim NCovRumour As MD_Rumour = MD_Rumour.GetRumour(NCovRumourTitleBox.Text)
        If NCovRumour Is Nothing Then Return

        If Not NCovRumour.code = "200" Then
            IM_Log.Showlog(NCovRumour.msg, MsgType.Info)
            Return
        End If

        If NCovRumour.newslist Is Nothing Then
            IM_Log.Showlog("查询无结果！", MsgType.Info)
            Return
        End If

        NCovRumourTree.BeginUnboundLoad()
        NCovRumourTree.Nodes.Clear()

        Dim parent As TreeListNode = Nothing

        For Each child As Rumour In NCovRumour.newslist
            NCovRumourTree.AppendNode(New Object() {child, child.date, child.explain, child.title, child.desc, child.author}, parent)
        Next

        NCovRumourTree.EndUnboundLoad()
        NCovRumourTree.ExpandToLevel(0)

        NCovRumourTree.Select()
    End Sub

    Private Sub DoExportBtn_Click(sender As Object, e As EventArgs) Handles DoExportNCovCityBtn.Click
        ' The yyyyMMddHHmmss timestamp gives each export its own file name under the Export folder
        ' of the application path.
        Dim fileName As String = String.Format("{0}\Export\全国疫情数据_{1}.xlsx", IM_AppPath.GetPath(), DateTime.Now.ToString("yyyyMMddHHmmss"))

        ' Writes the city tree to the workbook, with whatever rows it shows at that moment.
        NCovCityTree.ExportToXlsx(fileName)

        IM_Log.Showlog(String.Format("导出成功！{0}{1}", IM_AppPath.NewLine(1), fileName), MsgType.Info)
    End Sub

    Private Sub DoScanNCovNearByBtn_Click(sender As Object, e As EventArgs) Handles DoScanNCovNearByBtn.Click
        ScanNCovNearBy()
    End Sub

    Private Sub DoScanNCovSameBtn_Click(sender As Object, e As EventArgs) Handles DoScanNCovSameBtn.Click
        ScanNCovSame()
    End Sub

    Private Sub DoScanNCovRumourBtn_Click(sender As Object, e As EventArgs) Handles DoScanNCovRumourBtn.Click
        ScanNCovRumour()
    End Sub

    Private Sub DoRefrushNCovBtn_Click(sender As Object, e As EventArgs) Handles DoRefrushNCovBtn.Click
        ' Both overview tabs reload for the date picked in ScanDateBox, using its text.
        LoadNCov(ScanDateBox.Text)
        LoadNCovCity(ScanDateBox.Text)
    End Sub

    Private Sub NCovNewsTree_DoubleClick(sender As Object, e As EventArgs) Handles NCovNewsTree.DoubleClick
        Dim node As TreeListNode = NCovNewsTree.FocusedNode
        If node Is Nothing Then Return
        ' Column 0 holds the News object put there by LoadNCov.
        Dim item As News = node.GetValue(0)
        Dim url As Uri = Nothing
        ' Only absolute http or https addresses go to Process.Start; anything else, or text that
        ' will not parse, is ignored.
        If Not Uri.TryCreate(item.sourceUrl, UriKind.Absolute, url) OrElse (url.Scheme <> Uri.UriSchemeHttp AndAlso url.Scheme <> Uri.UriSchemeHttps) Then Return
        System.Diagnostics.Process.Start(item.sourceUrl)
    End Sub

    Private Sub NCovImageBox_DoubleClick(sender As Object, e As EventArgs) Handles NCovOldPaperImgBox.DoubleClick, NCovPreventImgBox.DoubleClick, TelPanelBox.DoubleClick
        ' Handles three image boxes, so the sender gives the image to enlarge; the modal window is
        ' disposed after it closes.
        Dim box As DevExpress.XtraEditors.PictureEdit = sender

        Dim frm As New ShowImage
        frm.ImageBox.Image = box.Image
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the title and summary of the focused news item, on separate lines, in the detail box;
    ''' a null node is skipped.
    ''' </summary>
    Private Sub NCovNewsTree_FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs) Handles NCovNewsTree.FocusedNodeChanged
        If e.Node Is Nothing Then Return

        Dim item As News = e.Node.GetValue(0)
        '新闻详细信息 
        NewsDetailBox.Text = String.Format("{0}{1}{2}", item.title, IM_AppPath.NewLine(1), item.summary)
    End Sub

#End Region

    ''' <summary>
    ''' Disposes the designer's component container when disposing is True, then runs the base
    ''' form's cleanup.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
