Imports System.Net

Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithItsTabsLabelsAndStatusBar()
        ' Fails if building the window shows any message box, then shows it and pumps messages
        ' once.
        Using form As MainForm = OpenMain()
            Assert.Matches("^新型肺炎疫情实时动态查询 V.+    BY： jalvano$", form.Text)
            Assert.Equal({"全国疫情数据", "要闻聚焦", "肺炎同程查询", "周边疫情", "谣言鉴别", "各省市防控电话", "老年人群防范指南", "复工注意事项"},
                         form.NCovPageGroup.TabPages.Cast(Of TabPage).Select(Function(page) page.Text))
            Assert.Equal("现存确诊", form.NCovCurrentConfirmedCountLbl.Text)
            Assert.Equal("病毒：", form.NCovVirusLbl.Text)
            Assert.StartsWith("您好，欢迎使用 ", form.WelComeLbl.Caption)
            Dim clock As String = form.TimeLbl.Caption
            Assert.StartsWith("当前时间： ", clock)
            ' WaitFor pumps messages, so the clock caption must change within three seconds.
            Assert.True(WaitFor(Function() form.TimeLbl.Caption <> clock, 3))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutTheServiceTheWindowStillOpens()
        Dim proxy As IWebProxy = WebRequest.DefaultWebProxy
        ' Sends requests that use the process-wide default proxy to local port 9, so they cannot
        ' reach the service.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:9")
        Try
            Using form As MainForm = OpenMain()
                Assert.Equal("0", form.NCovConfirmedCountBox.Text)
                Assert.Empty(form.NCovCityTree.Nodes)
            End Using
        Finally
            ' Restored in Finally so later tests get the real proxy even after a failed assertion.
            WebRequest.DefaultWebProxy = proxy
        End Try
    End Sub

End Class
