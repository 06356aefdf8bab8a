Imports DevExpress.XtraTreeList
Imports NCov.Moudle

''' <summary>
''' The query tabs, the query boxes' clear button and the model classes' public calls, against the
''' data service's stand-in.
''' </summary>
Public Class QueryTests

    ''' <summary>
    ''' Returns one column of a tree's root rows as text, in row order.
    ''' </summary>
    Private Shared Function Column(tree As TreeList, index As Integer) As IEnumerable(Of String)
        Return tree.Nodes.Select(Function(node) Cells(node)(index))
    End Function

    <Fact>
    Public Sub SameTripQueryShowsTheMatchingRowsWithTheTypeName()
        Using form As MainForm = OpenMain()
            ' The tab is selected and pending messages are handled before its boxes are filled.
            form.NCovPageGroup.SelectedPage = form.NCovSameTab
            Application.DoEvents()
            ' Index 1 of the type box picks trains, and the type column shows the type's name, 火车.
            form.NCovSameTypeBox.SelectedIndex = 1
            form.NCovSameArriveBox.Text = "上海"
            Assert.Empty(Messages(AddressOf form.DoScanNCovSameBtn.PerformClick))
            ' With both the type and the arrival city set, only the row matching both remains.
            Assert.Equal({"2020-01-22", "火车", "D3062 3车", "武汉", "上海", "上海卫健委"}, Cells(form.NCovSameTree.Nodes.Single()))
            form.NCovSameTypeBox.SelectedIndex = 0
            ' Clearing the arrival box drops that filter, so type index 0 returns both flight
            ' rows.
            form.NCovSameArriveBox.Text = ""
            Assert.Empty(Messages(AddressOf form.DoScanNCovSameBtn.PerformClick))
            ' The third column joins the number and the seat with a space, so a row without a seat
            ' ends in a space.
            Assert.Equal({"CA8214 12排", "MU5678 "}, Column(form.NCovSameTree, 2))
            Assert.Equal({"飞机", "飞机"}, Column(form.NCovSameTree, 1))
            form.NCovSameNoBox.Text = "ZZ9999"
            ' An unmatched number shows the service's msg and leaves the previous two rows in the
            ' tree.
            Assert.Equal({"数据返回为空"}, Messages(AddressOf form.DoScanNCovSameBtn.PerformClick))
            Assert.Equal(2, form.NCovSameTree.Nodes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub NearbyQueryFiltersByProvinceCityAndDistrict()
        Using form As MainForm = OpenMain()
            form.NCovPageGroup.SelectedPage = form.NCovNearbyTab
            Application.DoEvents()
            ' With only the province set, places in both Guangdong cities come back.
            form.provinceBox.Text = "广东"
            Assert.Empty(Messages(AddressOf form.DoScanNCovNearByBtn.PerformClick))
            ' The columns are place, address, longitude, latitude and source.
            Assert.Equal({"天河区某小区", "广东省广州市天河区天河路4号", "113.3300", "23.1400", "广州卫健委"}, Cells(form.NCovNearByTree.Nodes(0)))
            Assert.Equal({"天河区某小区", "南山区某小区"}, Column(form.NCovNearByTree, 0))
            form.provinceBox.Text = ""
            form.cityBox.Text = "武汉"
            Assert.Empty(Messages(AddressOf form.DoScanNCovNearByBtn.PerformClick))
            Assert.Equal({"江汉区某小区", "武昌区某小区"}, Column(form.NCovNearByTree, 0))
            ' Adding a district that no row matches shows the service's msg and keeps the two
            ' previous rows.
            form.districtBox.Text = "洪山"
            Assert.Equal({"数据返回为空"}, Messages(AddressOf form.DoScanNCovNearByBtn.PerformClick))
            Assert.Equal(2, form.NCovNearByTree.Nodes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RumourQueryFindsTheKeyword()
        Using form As MainForm = OpenMain()
            form.NCovPageGroup.SelectedPage = form.NCovRumourTab
            Application.DoEvents()
            ' The keyword matches a single rumour row, whose columns are date, verdict, title,
            ' explanation and source.
            form.NCovRumourTitleBox.Text = "白酒"
            Assert.Empty(Messages(AddressOf form.DoScanNCovRumourBtn.PerformClick))
            Assert.Equal({"2020-01-30", "谣言", "喝高度白酒可以杀灭体内病毒", "饮酒不能杀灭体内病毒，过量饮酒有害健康。", "辟谣平台"}, Cells(form.NCovRumourTree.Nodes.Single()))
            form.NCovRumourTitleBox.Text = "口罩"
            Assert.Empty(Messages(AddressOf form.DoScanNCovRumourBtn.PerformClick))
            Assert.Equal({"出门佩戴口罩可以降低感染风险"}, Column(form.NCovRumourTree, 2))
            ' A keyword with no match shows the msg and leaves the previous single row.
            form.NCovRumourTitleBox.Text = "香蕉"
            Assert.Equal({"数据返回为空"}, Messages(AddressOf form.DoScanNCovRumourBtn.PerformClick))
            Assert.Equal(1, form.NCovRumourTree.Nodes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteButtonClearsAQueryBoxAndItsFilter()
        Using form As MainForm = OpenMain()
            form.NCovPageGroup.SelectedPage = form.NCovSameTab
            Application.DoEvents()
            form.NCovSameTypeBox.SelectedIndex = 1
            form.NCovSameNoBox.Text = "G1001"
            ' The clear button is the only Button inside the box. Clicking it empties both Text
            ' and EditValue.
            form.NCovSameNoBox.Controls.OfType(Of Button)().Single().PerformClick()
            Assert.Equal("", form.NCovSameNoBox.Text)
            Assert.Equal("", form.NCovSameNoBox.EditValue)
            ' With the number filter gone, type 1 returns every train row, as if no number had
            ' been entered.
            Assert.Empty(Messages(AddressOf form.DoScanNCovSameBtn.PerformClick))
            Assert.Equal({"G1001 5车", "D3062 3车"}, Column(form.NCovSameTree, 2))
        End Using
    End Sub

    <Fact>
    Public Sub SavedRepliesParseAndTheAreaQueryReadsTheService()
        ' Each model's Load parses a saved reply into typed rows, so the JSON needs only the
        ' fields under test.
        Assert.Equal("76000", MD_NCov.Load("{""code"":""200"",""newslist"":[{""desc"":{""confirmedCount"":""76000""},""news"":[]}]}").newslist(0).desc.confirmedCount)
        Assert.Equal("武汉", MD_NCovCity.Load("{""code"":""200"",""newslist"":[{""provinceName"":""湖北省"",""cities"":[{""cityName"":""武汉""}]}]}").newslist(0).cities(0).cityName)
        Assert.Equal("G1001", MD_NCovSame.Load("{""code"":""200"",""newslist"":[{""no"":""G1001"",""pos_end"":""广州""}]}").newslist(0).no)
        Assert.Equal("113.33", MD_NCovNearby.Load("{""code"":""200"",""newslist"":[{""locale"":""天河区"",""lng"":""113.33""}]}").newslist(0).lng)
        Assert.Equal("谣言", MD_Rumour.Load("{""code"":""200"",""newslist"":[{""title"":""吸烟"",""explain"":""谣言""}]}").newslist(0).explain)
        ' A numeric code in the JSON still reads back as text, and a reply without newslist leaves
        ' that field Nothing.
        Dim empty As MD_Area = MD_Area.Load("{""code"":250,""msg"":""数据返回为空""}")
        Assert.Equal({"250", "数据返回为空"}, {empty.code, empty.msg})
        Assert.Null(empty.newslist)
        ' GetArea sends its query to the service. With 440000 as its second argument, the reply
        ' lists two cities in this order.
        Dim area As MD_Area = MD_Area.GetArea("", "440000", "", "", "", "")
        Assert.Equal("200", area.code)
        Assert.Equal({"广州市", "深圳市"}, area.newslist.Select(Function(row) row.cityname))
    End Sub

    <Fact>
    Public Sub EmptyFiltersAreLeftOutOfTheQuery()
        ' Every request in this block goes to the FakeService, which records each path and query
        ' in call order.
        Using service As New FakeService("{""code"":250,""msg"":""数据返回为空""}")
            Assert.Equal("250", MD_NCovSame.GetNCovSame("2", "", Nothing).code)
            MD_NCovNearby.GetNCovNearby(Nothing, "", "3")
            MD_Rumour.GetRumour("")
            MD_Area.GetArea(Nothing, "", "c", "", "", "v")
            ' Each query starts with the key and num=200, then adds only the filters that are
            ' filled. Nothing and an empty string are both left out, GetArea's third argument
            ' becomes city and its sixth becomes village.
            Assert.Equal({"/txapi/ncovsame/index?key=YOUR_API_KEY&num=200&type=2",
                          "/txapi/ncovnearby/index?key=YOUR_API_KEY&num=200&district=3",
                          "/txapi/rumour/index?key=YOUR_API_KEY&num=200",
                          "/txapi/area/index?key=YOUR_API_KEY&num=200&city=c&village=v"}, service.Targets)
        End Using
    End Sub

End Class
