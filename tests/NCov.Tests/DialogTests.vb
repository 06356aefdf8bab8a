Imports System.IO
Imports ClosedXML.Excel

''' <summary>
''' Export of the city table, the picture dialogs, 打赏作者, 退出系统 and opening a news source.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub ExportWritesTheCityTableAndSaysWhere()
        ' Clicking the export button gives exactly one message: the success line, a line break,
        ' then the saved workbook's path under the Export folder, with a fourteen-digit stamp in
        ' its name.
        Using form As MainForm = OpenMain()
            Dim message As String = Messages(AddressOf form.DoExportNCovCityBtn.PerformClick).Single()
            Assert.Matches("^导出成功！\r\n.*\\Export\\全国疫情数据_\d{14}\.xlsx$", message)
            ' The path is the message's second line. Its backslashes become the platform's
            ' separator so the workbook can be opened where paths use forward slashes.
            Dim file As String = message.Split({vbCrLf}, StringSplitOptions.None)(1).Replace("\"c, Path.DirectorySeparatorChar)
            Try
                Using book As New XLWorkbook(file)
                    Dim sheet As IXLWorksheet = book.Worksheet(1)
                    ' Reads the first six cells of row r as text, in the city table's column
                    ' order.
                    Dim row As Func(Of Integer, String()) = Function(r) Enumerable.Range(1, 6).Select(Function(c) sheet.Cell(r, c).Value.ToString()).ToArray()
                    Assert.Equal({"省、市", "确诊", "治愈", "治愈率", "死亡", "死亡率"}, row(1))
                    ' Rates are written as the text shown on screen: 430 of 1300 gives 33.08%,
                    ' while 300 of 1000 gives 30% with no trailing zeros.
                    Assert.Equal({"全国", "1300", "430", "33.08%", "42", "3.23%"}, row(2))
                    Assert.Equal({"湖北省", "1000", "300", "30%", "40", "4%"}, row(3))
                    Assert.Equal({"武汉", "700", "200", "28.57%", "32", "4.57%"}, row(4))
                    ' Row 12 is the last one used: the header and eleven table rows, with nothing
                    ' below them.
                    Assert.Equal(12, sheet.LastRowUsed().RowNumber())
                End Using
            Finally
                ' Deleting in Finally removes the exported workbook even when an assertion above
                ' fails.
                IO.File.Delete(file)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOnAPictureShowsItInShowImage()
        Using form As MainForm = OpenMain()
            For Each box As DevExpress.XtraEditors.PictureEdit In {form.NCovOldPaperImgBox, form.NCovPreventImgBox, form.TelPanelBox}
                Dim shown As Image = Nothing
                ' The second lambda receives the dialog that the double click opens. It keeps the
                ' dialog's picture and closes it so the next box can be tried.
                WithDialogs(Sub() Raise(box, "DoubleClick"), Sub(dialog)
                                                                 shown = CType(dialog, ShowImage).ImageBox.Image
                                                                 dialog.Close()
                                                             End Sub)
                Assert.NotNull(box.Image)
                ' Same checks identity: the dialog shows the box's own Image object, not a copy.
                Assert.Same(box.Image, shown)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RewardShowsBothPaymentPictures()
        Using form As MainForm = OpenMain()
            Dim pictures As Image() = Nothing
            WithDialogs(Sub() Raise(form.ContactUsBtn, "Click"), Sub(dialog)
                                                                     Dim contact As ContactUs = CType(dialog, ContactUs)
                                                                     pictures = {contact.AlipayBox.Image, contact.WeChatPayBox.Image}
                                                                     dialog.Close()
                                                                 End Sub)
            Assert.Equal(2, pictures.Count(Function(picture) picture IsNot Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndClosesOnYes()
        Using form As MainForm = OpenMain()
            ' The second argument answers the question box. Answering No leaves the form shown.
            Assert.Equal({"是否退出系统？"}, Messages(Sub() Raise(form.ExitSystemBtn, "Click"), DialogResult.No))
            Assert.True(form.Visible)
            Assert.Equal({"是否退出系统？"}, Messages(Sub() Raise(form.ExitSystemBtn, "Click"), DialogResult.Yes))
            ' After Yes the form may still be visible when the click returns, so the check polls
            ' until it is hidden.
            Assert.True(WaitFor(Function() Not form.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOnANewsRowOpensOnlyWebAddresses()
        ' Mono 6.8 runs a shell-executed address as a program found on PATH, and its fallback to
        ' xdg-open never starts (see README). So a program at PATH/https:/<host>/<path> stands in for
        ' the browser here and records the address it was started for.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim record As String = Path.Combine(folder, "opened")
        Dim browser As String = Path.Combine(folder, "https:", "zj.example.org", "2020", "0221", "level.html")
        Directory.CreateDirectory(Path.GetDirectoryName(browser))
        ' The script writes $0, the path it was started by, into the record file, so the opened
        ' address can be read back.
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$0"" > " & record & vbLf)
        ' The script has to be executable before it can be found and run through PATH.
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        ' The temporary folder goes first in PATH, so the address resolves to the script before
        ' any other program.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
        Try
            Using form As MainForm = OpenMain()
                Dim news As DevExpress.XtraTreeList.TreeList = form.NCovNewsTree
                ' Row 2 is double-clicked first. The record must still end up holding row 1's
                ' address, so row 2 must not start the script.
                news.FocusedNode = news.Nodes(2)
                Raise(news, "DoubleClick")
                news.FocusedNode = news.Nodes(1)
                Raise(news, "DoubleClick")
                ' The click does not wait for the started process, so the test polls for the
                ' record file.
                Assert.True(WaitFor(Function() File.Exists(record)))
                Assert.EndsWith("/https://zj.example.org/2020/0221/level.html", File.ReadAllText(record).Trim())
            End Using
        Finally
            ' PATH is restored and the folder removed even if opening the form or an assertion
            ' fails.
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
