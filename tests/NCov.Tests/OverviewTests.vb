Imports System.Reflection

''' <summary>
''' The main window's overview, city table, refresh by date and status bar, against the data
''' service's stand-in (its data: 2020-02-20 and the newest day 2020-02-21).
''' </summary>
Public Class OverviewTests

    <Fact>
    Public Sub OverviewShowsTheNewestDayWithItsRates()
        ' The form opens on the newest day, so every box checked here reflects that day's reply.
        Using form As MainForm = OpenMain()
            Assert.Equal("新型冠状病毒 SARS-CoV-2，其导致的疾病命名为 COVID-19", form.NCovVirusBox.Text)
            Assert.Equal("人群普遍易感，老年人及有基础疾病者感染后病情较重", form.NCovRemark1Box.Text)
            ' The order is current, confirmed, suspected, serious, cured and dead counts.
            Assert.Equal({"53000", "76000", "5200", "11500", "20700", "2300"},
                         {form.NCovCurrentConfirmedCountBox.Text, form.NCovConfirmedCountBox.Text, form.NCovSuspectedCountBox.Text,
                          form.NCovSeriousCountBox.Text, form.NCovCuredCountBox.Text, form.NCovDeadCountBox.Text})
            ' 11500, 20700 and 2300 of 76000 confirmed.
            Assert.Equal({"15.13%", "27.24%", "3.03%"}, {form.NCovSeriousPercentBox.Text, form.NCovCuredPercentBox.Text, form.NCovDeadPercentBox.Text})
            ' Yesterday: 11700, 18800 and 2200 of 75200 (15.56%, 25%, 2.93%).
            Assert.Equal({"较昨日：-0.43%", "较昨日：2.24%", "较昨日：0.1%"},
                         {form.NCovSeriousIncrPercentBox.Text, form.NCovCuredIncrPercentBox.Text, form.NCovDeadIncrPercentBox.Text})
            ' Count changes are signed differences from the day before: a drop keeps its minus
            ' sign and a rise has no plus sign, so 76000 against 75200 confirmed gives 800. The
            ' rate changes checked above are differences of the two rounded rates, such as 27.24%
            ' minus 25% giving 2.24%, with trailing zeros dropped, as in 0.1%.
            Assert.Equal({"较昨日：-1200", "较昨日：800", "较昨日：-300"},
                         {form.NCovCurrentConfirmedIncrBox.Text, form.NCovConfirmedIncrBox.Text, form.NCovSuspectedIncrBox.Text})
        End Using
    End Sub

    <Fact>
    Public Sub NewsListShowsTheFocusedRowInTheDetailBox()
        Using form As MainForm = OpenMain()
            Dim news As DevExpress.XtraTreeList.TreeList = form.NCovNewsTree
            ' The newest day's news gives three rows, each with time, title, summary, source and
            ' province.
            Assert.Equal(3, news.Nodes.Count)
            Assert.Equal({"02-21 10:03", "湖北：新增出院病例超过新增确诊病例", "湖北省卫健委通报，当日新增出院病例首次超过新增确诊病例。", "湖北卫健委", "湖北省"},
                         Cells(news.Nodes(0)))
            ' Focusing a row fills the detail box with its title and summary on separate lines.
            news.FocusedNode = news.Nodes(1)
            Assert.Equal("浙江：调整部分地区应急响应级别" & vbCrLf & "浙江省根据疫情形势，调整部分地区的应急响应级别。", form.NewsDetailBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CityTableSumsTheCountryOverProvincesAndCities()
        Using form As MainForm = OpenMain()
            ' The city tree has a single root for the whole country, with provinces under it and
            ' cities under them.
            Dim country As DevExpress.XtraTreeList.Nodes.TreeListNode = form.NCovCityTree.Nodes.Single()
            ' 430 cured and 42 dead of 1300, summed over the provinces.
            Assert.Equal({"全国", "1300", "430", "33.08%", "42", "3.23%"}, Cells(country))
            Assert.Equal({"湖北省", "广东省", "浙江省"}, country.Nodes.Select(Function(node) Cells(node)(0)))
            Assert.Equal({"湖北省", "1000", "300", "30%", "40", "4%"}, Cells(country.Nodes(0)))
            ' A city's rates come from its own counts: 200 of 700 cured is 28.57%, and 32 of 700
            ' dead is 4.57%.
            Assert.Equal({"武汉", "700", "200", "28.57%", "32", "4.57%"}, Cells(country.Nodes(0).Nodes(0)))
            ' A city with no confirmed cases shows 0% for both rates even though the divisor is
            ' zero.
            Assert.Equal({"神农架林区", "0", "0", "0%", "0", "0%"}, Cells(country.Nodes(0).Nodes(2)))
            Assert.Equal({"广州", "深圳"}, country.Nodes(1).Nodes.Select(Function(node) Cells(node)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub RefreshShowsThePickedDay()
        Using form As MainForm = OpenMain()
            ' Picking the earlier day and refreshing reloads the overview, the city table and the
            ' news for that day.
            form.ScanDateBox.EditValue = New Date(2020, 2, 20)
            Assert.Empty(Messages(AddressOf form.DoRefrushNCovBtn.PerformClick))
            Assert.Equal("75200", form.NCovConfirmedCountBox.Text)
            ' That day has no suspectedIncr.
            Assert.Equal("较昨日无变化", form.NCovSuspectedIncrBox.Text)
            ' The country row is recomputed for that day: 350 of 1235 is 28.34%, and 40 of 1235 is
            ' 3.24%.
            Assert.Equal({"全国", "1235", "350", "28.34%", "40", "3.24%"}, Cells(form.NCovCityTree.Nodes(0)))
            Assert.Equal("国家卫健委：各地继续做好疫情防控工作", Cells(form.NCovNewsTree.Nodes(0))(1))
        End Using
    End Sub

    <Fact>
    Public Sub ADayWithoutDataShowsTheServiceMessageAndKeepsTheScreen()
        Using form As MainForm = OpenMain()
            form.ScanDateBox.EditValue = New Date(2020, 3, 1)
            ' The one click shows the service's msg twice, and the newest day's figures stay on
            ' screen, as the next two checks show.
            Assert.Equal({"数据返回为空", "数据返回为空"}, Messages(AddressOf form.DoRefrushNCovBtn.PerformClick))
            Assert.Equal("76000", form.NCovConfirmedCountBox.Text)
            Assert.Equal("1300", Cells(form.NCovCityTree.Nodes(0))(1))
        End Using
    End Sub

    <Fact>
    Public Sub AReplyWithoutRowsSaysSoAndKeepsTheScreen()
        Using form As MainForm = OpenMain()
            ' No newslist at all, then an empty one.
            For Each reply As String In {"{""code"":""200"",""msg"":""success""}", "{""code"":""200"",""msg"":""success"",""newslist"":[]}"}
                ' While the FakeService lives, every web request is proxied to it and gets this
                ' reply.
                Using service As New FakeService(reply)
                    ' A reply whose newslist is missing or empty gives 查询无结果！ instead of the
                    ' service's msg.
                    Assert.Equal({"查询无结果！", "查询无结果！"}, Messages(AddressOf form.DoRefrushNCovBtn.PerformClick))
                End Using
                ' This check runs after the service is disposed: the earlier figures were not
                ' cleared.
                Assert.Equal("76000", form.NCovConfirmedCountBox.Text)
                Assert.Equal("1300", Cells(form.NCovCityTree.Nodes(0))(1))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StatusBarCountsDownAndReloadsAtZero()
        Using form As MainForm = OpenMain()
            ' One tick after opening, the caption reads 599, so the countdown starts at 600. The
            ' second argument limits the wait.
            Assert.True(WaitFor(Function() form.WelComeLbl.Caption.Contains("预计 599 秒后自动刷新"), 4))
            ' The current root nodes are kept so that a reload can be recognized by new node
            ' objects.
            Dim country As Object = form.NCovCityTree.Nodes(0)
            Dim news As Object = form.NCovNewsTree.Nodes(0)
            ' Setting the private tick field to 1 makes the next tick reach zero without waiting
            ' out the full countdown.
            GetType(MainForm).GetField("tick", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, 1)
            Assert.True(WaitFor(Function() form.NCovCityTree.Nodes(0) IsNot country AndAlso form.NCovNewsTree.Nodes(0) IsNot news, 4))
            ' After the reload, the countdown starts again from 600.
            Assert.True(WaitFor(Function() form.WelComeLbl.Caption.Contains("预计 600 秒后自动刷新"), 4))
        End Using
    End Sub

End Class
