<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormMainTests

    ''' <summary>
    ''' Makes a fresh folder under the temp path on each call, so picture and export tests never
    ''' find another test's files.
    ''' </summary>
    Private Shared Function 图片目录() As String
        Dim 目录 = Path.Combine(Path.GetTempPath, "图片" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(目录)
        Return 目录
    End Function

    <Fact>
    Public Sub 启动后四个标签切换面板_功能设置展开收起()
        Using 环境 As New 测试环境
            Dim 窗 = 环境.窗口
            Assert.Equal({"网页登陆", "数据浏览", "申请高佣金", "关于软件"}, 窗.SuperTabControl1.Tabs.Select(Function(t) t.Text))
            窗.SuperTabControl1.SelectedTabIndex = 2
            Assert.True(窗.SuperTabControlPanel2.Visible)
            Assert.False(窗.SuperTabControlPanel1.Visible)
            Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) i.ToString), 窗.ComboBoxEx2.Items.Cast(Of String))
            Assert.Equal("100", 窗.ComboBoxEx1.Text)
            ' OnMouseDown is protected, so it is called by reflection; the point (20, 5) lies
            ' inside the 26-pixel title bar, so each call toggles Expanded.
            Dim 点击标题 = Sub() GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(窗.ExpandablePanel1, {New MouseEventArgs(MouseButtons.Left, 1, 20, 5, 0)})
            ' Collapsed at start: only the title shows, which is shorter than CheckBox1's top.
            Assert.True(窗.ExpandablePanel1.Height < 窗.CheckBox1.Top)
            点击标题()
            Assert.True(窗.ExpandablePanel1.Height > 窗.TextBoxX5.Bottom)
            点击标题()
            Assert.True(窗.ExpandablePanel1.Height < 窗.CheckBox1.Top)
        End Using
    End Sub

    <Fact>
    Public Sub 两个线程采集页数内每件商品一行带推广链接()
        Using 环境 As New 测试环境(50)
            Dim 窗 = 环境.窗口
            窗.CheckBox4.Checked = False
            窗.CheckBox5.Checked = False
            窗.SuperTabControl1.SelectedTabIndex = 1
            环境.采集(2)
            ' With 50 items, 2 pages of 20 give 40 rows, and items 40 to 49 are never asked for.
            Assert.Equal("采集完成", 窗.LabelX1.Text)
            ' Row 39 is on screen because 收集商品 makes each newest row current while CheckBox1 is
            ' checked.
            Assert.True(窗.DataGridViewX4.Rows(39).Displayed)
            Assert.Equal("40", 窗.LabelX3.Text)
            Assert.Equal(Enumerable.Range(0, 40).Select(Function(i) "商品" & i), 环境.列(窗.DataGridViewX4, 0).OrderBy(Function(s) CInt(s.Substring(2))))
            Dim 行 = 窗.DataGridViewX4.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = "商品4")
            ' Item 4 has price 104 and rate 5, so the server's commission is 104 × 5 / 100 = 5.2.
            Assert.Equal({"商品4", "掌柜1", 测试环境.地址 & "item?id=1004", "店铺1", 测试环境.地址 & "shop?id=11", "9", "104", "5", "5.2", "4", "1"},
                         行.Cells.Cast(Of DataGridViewCell).Take(11).Select(Function(c) c.Value.ToString))
            ' Short links are off, so column 11 holds the promo link itself, and its target must
            ' be the item page.
            Assert.Equal(测试环境.地址 & "item?id=1004", 测试环境.去向(行.Cells(11).Value))
            Assert.Equal(测试环境.地址 & "shop?id=11", 测试环境.去向(行.Cells(12).Value))
            ' Plan applications are off, so the plan name cell holds the empty string.
            Assert.Equal("", 行.Cells(13).Value)
            ' One progress step per page, and two pages were fetched.
            Assert.Equal(2, 窗.ProgressBarX1.Value)
        End Using
    End Sub

    <Fact>
    Public Sub 空页结束采集()
        Using 环境 As New 测试环境(30)
            环境.窗口.CheckBox4.Checked = False
            环境.采集(100, 3)
            ' 30 items fill pages 1 and 2; each worker's next claim returns an empty page and ends
            ' it long before page 100, which still counts as success.
            Assert.Equal("采集完成", 环境.窗口.LabelX1.Text)
            Assert.Equal(30, 环境.窗口.DataGridViewX4.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub 网站不通时报出错误并结束()
        Using 环境 As New 测试环境
            环境.关闭服务()
            环境.采集(2)
            ' The failed request ends the worker, and its message, after the error prefix, is what
            ' the last worker shows.
            Assert.StartsWith("采集出错：", 环境.窗口.LabelX1.Text)
            Assert.Equal(0, 环境.窗口.DataGridViewX4.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub 过滤重复时再次采集不加行()
        Using 环境 As New 测试环境(20)
            环境.窗口.CheckBox4.Checked = False
            环境.采集(1)
            环境.采集(1)
            ' Without the filter, the same 20 items are added twice.
            Assert.Equal(40, 环境.窗口.DataGridViewX4.Rows.Count)
            环境.窗口.CheckBox3.Checked = True
            环境.采集(1)
            ' With CheckBox3 checked, each item's URL is already in column 2, so 收集商品 returns
            ' before adding a row.
            Assert.Equal(40, 环境.窗口.DataGridViewX4.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub 转换短地址_短链接通向推广链接()
        Using 环境 As New 测试环境(3)
            环境.窗口.CheckBox4.Checked = False
            环境.采集(1)
            For Each 行 As DataGridViewRow In 环境.窗口.DataGridViewX4.Rows
                ' Short links are on, so column 11 holds a t/ link from the short-link service.
                Assert.StartsWith(测试环境.地址 & "t/", 行.Cells(11).Value)
                ' Two hops: the short link leads to the promo link, which leads to the item or
                ' shop page.
                Assert.Equal(行.Cells(2).Value, 测试环境.去向(测试环境.去向(行.Cells(11).Value)))
                Assert.Equal(行.Cells(4).Value, 测试环境.去向(测试环境.去向(行.Cells(12).Value)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub 申请高佣金_取最高计划并加未申请行()
        Using 环境 As New 测试环境(6)
            Dim 窗 = 环境.窗口
            窗.CheckBox4.Checked = False
            窗.CheckBox2.Checked = True
            环境.采集(1)
            Dim 计划 = 窗.DataGridViewX4.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) CStr(r.Cells(0).Value), Function(r) r.Cells(13).Value & "|" & r.Cells(14).Value)
            Assert.Equal("计划乙|" & 测试环境.地址 & "plan?planId=102&sellerId=10", 计划("商品0"))
            Assert.Equal("计划丙|" & 测试环境.地址 & "plan?planId=111&sellerId=11", 计划("商品4"))
            ' 商品5's seller has no plan: the empty name and URL joined give "|", and 商品5 is missing
            ' from the application grid.
            Assert.Equal("|", 计划("商品5"))
            Assert.Equal({"商品0", "商品1", "商品3", "商品4"}, 环境.列(窗.DataGridViewX1, 1).OrderBy(Function(s) s))
            Assert.All(环境.列(窗.DataGridViewX1, 0), Sub(状态) Assert.Equal("未申请", 状态))
            Dim 行 = 窗.DataGridViewX1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value = "商品4")
            Assert.Equal({"未申请", "商品4", "掌柜1", 测试环境.地址 & "item?id=1004", "店铺1", 测试环境.地址 & "shop?id=11", "计划丙", 测试环境.地址 & "plan?planId=111&sellerId=11"},
                         行.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))
        End Using
    End Sub

    <Fact>
    Public Sub 下载宝贝图片_小图与大图()
        Using 环境 As New 测试环境(3)
            Dim 窗 = 环境.窗口
            Dim 小 = 图片目录(), 大 = 图片目录()
            窗.TextBoxX2.Text = 小
            环境.采集(1)
            窗.TextBoxX2.Text = 大
            窗.CheckBox6.Checked = False
            环境.采集(1)
            For Each 目录 In {小, 大}
                ' Files are named by item id in both modes; only the URL differs.
                Assert.Equal({"1000.jpg", "1001.jpg", "1002.jpg"}, Directory.GetFiles(目录).Select(AddressOf Path.GetFileName).OrderBy(Function(s) s))
            Next
            Using 小图 = Drawing.Image.FromFile(Path.Combine(小, "1000.jpg")), 大图 = Drawing.Image.FromFile(Path.Combine(大, "1000.jpg"))
                ' The small-picture URL ends in _80x80.jpg, which the test server answers with an
                ' 80-pixel image; otherwise it sends a 400-pixel one.
                Assert.Equal(80, 小图.Width)
                Assert.Equal(400, 大图.Width)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub 停止后线程结束_再开始可用()
        Using 环境 As New 测试环境(2000)
            Dim 窗 = 环境.窗口
            窗.CheckBox4.Checked = False
            窗.ComboBoxEx1.Text = "100"
            窗.ButtonX1.PerformClick()
            测试环境.等待(Function() 窗.DataGridViewX4.Rows.Count >= 5)
            窗.ButtonX2.PerformClick()
            测试环境.等待(Function() 窗.LabelX1.Text = "已停止")
            Dim 行数 = 窗.DataGridViewX4.Rows.Count
            ' Waiting and pumping messages shows that no worker still adds rows once the stop
            ' label appears.
            Thread.Sleep(500)
            Application.DoEvents()
            Assert.Equal(行数, 窗.DataGridViewX4.Rows.Count)
            Assert.True(行数 < 100)
            环境.采集(1)
            Assert.Equal("采集完成", 窗.LabelX1.Text)
            ' 下一页 restarts at 0 and the duplicate filter is off, so page 1's 20 items are added
            ' again.
            Assert.Equal(行数 + 20, 窗.DataGridViewX4.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub 导出CSV_表头在前_逗号引号加引号_中文UTF8()
        Using 环境 As New 测试环境(2, 名字:=Function(i) If(i = 0, "短袖,""纯棉""T恤", "长裙"))
            Dim 窗 = 环境.窗口
            窗.CheckBox4.Checked = False
            窗.CheckBox5.Checked = False
            环境.采集(1, 1)
            Dim 文件 = Path.Combine(图片目录(), "导出.csv")
            窗.SaveFileDialog1.FileName = 文件
            环境.对话(Sub() 窗.ButtonX3.PerformClick(), "Save")
            Dim 字节 = File.ReadAllBytes(文件)
            ' The UTF-8 byte-order mark EF BB BF that Encoding.UTF8 writes.
            Assert.Equal({&HEF, &HBB, &HBF}, 字节.Take(3).Select(Function(b) CInt(b)))
            Dim 行 = File.ReadAllLines(文件, Text.Encoding.UTF8)
            ' The header plus two item rows.
            Assert.Equal(3, 行.Length)
            Assert.Equal("宝贝名字,掌柜,宝贝地址,店铺名,店铺详情,折扣,单价,佣金比例,佣金,30天推广量,30天支出佣金,宝贝推广,店铺推广,申请佣金,申请地址", 行(0))
            Dim 短袖 = 窗.DataGridViewX4.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value <> "长裙")
            ' The name 短袖,"纯棉"T恤 holds a comma and quotes, so it is quoted with its quotes
            ' doubled; the commission is 100 × 5 / 100 = 5; the two empty plan cells end the line
            ' with ",,".
            Assert.Contains("""短袖,""""纯棉""""T恤"",掌柜0," & 测试环境.地址 & "item?id=1000,店铺0," & 测试环境.地址 & "shop?id=10,9,100,5,5,0,1," &
                            短袖.Cells(11).Value & "," & 短袖.Cells(12).Value & ",,", 行)
            环境.对话(Sub() 窗.ButtonX3.PerformClick(), "Cancel")
            ' Cancel returns before writing, so the file is unchanged.
            Assert.Equal(字节, File.ReadAllBytes(文件))
        End Using
    End Sub

    <Fact>
    Public Sub 申请高佣金_每个未申请行写入答复_同一计划第二次被拒()
        Using 环境 As New 测试环境(6)
            Dim 窗 = 环境.窗口
            窗.CheckBox4.Checked = False
            窗.CheckBox2.Checked = True
            环境.采集(1, 1)
            ' An empty reason shows a warning and never starts Timer2.
            Assert.Equal("请填写佣金申请理由", 环境.对话(Sub() 窗.ButtonX4.PerformClick(), "OK"))
            Thread.Sleep(300)
            Application.DoEvents()
            ' After 300 ms every row is still pending.
            Assert.All(环境.列(窗.DataGridViewX1, 0), Sub(状态) Assert.Equal("未申请", 状态))
            窗.TextBoxX1.Text = "推广量大"
            窗.ButtonX4.PerformClick()
            测试环境.等待(Function() Not 窗.Timer2.Enabled)
            Dim 答复 = 窗.DataGridViewX1.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) CStr(r.Cells(1).Value), Function(r) CStr(r.Cells(0).Value))
            ' Page 1 holds all six items and goes to a single worker, which handles them in order,
            ' so 商品0 and 商品1 get the first applications and succeed.
            Assert.Equal({"申请成功", "申请成功"}, {答复("商品0"), 答复("商品1")})
            ' 商品3 and 商品4 name plans that were already applied for, so the server's set of applied
            ' plans refuses them.
            Assert.Equal({"已申请过该计划", "已申请过该计划"}, {答复("商品3"), 答复("商品4")})
        End Using
    End Sub

    <Fact>
    Public Sub 表格菜单_删除_复制列_超级复制()
        Using 环境 As New 测试环境(3)
            Dim 窗 = 环境.窗口
            窗.CheckBox4.Checked = False
            窗.CheckBox2.Checked = True
            环境.采集(1, 1)
            Dim 表 = 窗.DataGridViewX4
            Clipboard.SetText("原样")
            表.ClearSelection()
            窗.宝贝名字ToolStripMenuItem.PerformClick()
            窗.超级复制ToolStripMenuItem.PerformClick()
            窗.删除ToolStripMenuItem.PerformClick()
            ' With no row selected, copy leaves the clipboard as it was and delete removes
            ' nothing.
            Assert.Equal("原样", Clipboard.GetText)
            Assert.Equal(3, 表.Rows.Count)
            Dim 行 = 表.Rows.Cast(Of DataGridViewRow).OrderBy(Function(r) CStr(r.Cells(0).Value)).ToArray
            行(2).Selected = True
            窗.申请佣金ToolStripMenuItem.PerformClick()
            ' The selected row's plan name cell is empty, so 复制 clears the clipboard instead of
            ' setting it.
            Assert.Equal("", Clipboard.GetText)
            行(0).Selected = True
            窗.单价ToolStripMenuItem.PerformClick()
            Assert.Equal(String.Join(vbCrLf, 选中(表).Select(Function(r) CStr(r.Cells(6).Value))), Clipboard.GetText)
            窗.TextBoxX4.Text = "好物："
            窗.TextBoxX5.Text = "好店："
            窗.超级复制ToolStripMenuItem.PerformClick()
            Assert.Equal(String.Join(vbCrLf, 选中(表).Select(Function(r) "好物：" & r.Cells(0).Value & " " & r.Cells(11).Value & vbCrLf & "好店：" & r.Cells(3).Value & " " & r.Cells(12).Value)), Clipboard.GetText)
            窗.删除ToolStripMenuItem.PerformClick()
            ' Rows 0 and 2 were selected, so only 商品1 remains, and the count label follows.
            Assert.Equal({"商品1"}, 环境.列(表, 0))
            Assert.Equal("1", 窗.LabelX3.Text)
            Dim 申请表 = 窗.DataGridViewX1
            申请表.Rows(0).Selected = True
            窗.ToolStripMenuItem4.PerformClick()
            Assert.Equal(申请表.Rows(0).Cells(2).Value, Clipboard.GetText)
            窗.ToolStripMenuItem18.PerformClick()
            Assert.Equal("好物：" & 申请表.Rows(0).Cells(1).Value & " " & 申请表.Rows(0).Cells(3).Value & vbCrLf & "好店：" & 申请表.Rows(0).Cells(4).Value & " " & 申请表.Rows(0).Cells(5).Value, Clipboard.GetText)
            窗.ToolStripMenuItem1.PerformClick()
            Assert.Equal(1, 申请表.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub 在浏览器打开_当前行地址交给xdg_open()
        Dim 目录 = 图片目录(), 记录 = Path.Combine(目录, "地址.txt"), 原路径 = Environment.GetEnvironmentVariable("PATH")
        ' A script named xdg-open writes its first argument to the record file; placed first on
        ' PATH, it catches the URL however 打开 reaches xdg-open.
        File.WriteAllText(Path.Combine(目录, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > '" & 记录 & "'" & vbLf)
        Process.Start(New ProcessStartInfo("chmod", "+x " & Path.Combine(目录, "xdg-open")) With {.UseShellExecute = False}).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", 目录 & ":" & 原路径)
        Try
            Using 环境 As New 测试环境(3)
                环境.采集(1, 1)
                Dim 表 = 环境.窗口.DataGridViewX4
                表.CurrentCell = 表.Rows(1).Cells(0)
                环境.窗口.宝贝地址ToolStripMenuItem1.PerformClick()
                测试环境.等待(Function() File.Exists(记录) AndAlso File.ReadAllText(记录) <> "")
                ' The current row, not the selection, supplies the URL: row 1's item address.
                Assert.Equal(表.Rows(1).Cells(2).Value, File.ReadAllText(记录).Trim)
            End Using
        Finally
            ' PATH is restored even if the test fails, because later tests run in the same
            ' process.
            Environment.SetEnvironmentVariable("PATH", 原路径)
        End Try
    End Sub

    Private Shared Function 选中(表 As DataGridView) As IEnumerable(Of DataGridViewRow)
        Return 表.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Selected)
    End Function

    <Fact>
    Public Sub 浏览选定图片路径_采集存到那里()
        Using 环境 As New 测试环境(2)
            Dim 窗 = 环境.窗口
            Dim 目录 = 图片目录()
            窗.SaveFileDialog2.FileName = Path.Combine(目录, "图.jpg")
            环境.对话(Sub() 窗.ButtonX7.PerformClick(), "Save")
            ' The chosen file's folder becomes the picture path.
            Assert.Equal(目录, 窗.TextBoxX2.Text)
            环境.采集(1)
            Assert.Equal({"1000.jpg", "1001.jpg"}, Directory.GetFiles(目录).Select(AddressOf Path.GetFileName).OrderBy(Function(s) s))
        End Using
    End Sub

    <Fact>
    Public Sub 机器码_授权被拒仍未注册()
        Using 环境 As New 测试环境
            Dim 窗 = 环境.窗口
            ' 8 hash bytes, two hex digits each.
            Assert.Matches("^[0-9A-F]{16}$", 窗.LinkLabel1.Text)
            ' The test server always answers registered = False, so the labels keep their designer
            ' text.
            Assert.Equal({"未注册", "未获取", "未获取"}, {窗.LabelX6.Text, 窗.LabelX9.Text, 窗.LabelX11.Text})
        End Using
    End Sub

    <Theory>
    <InlineData("9.0.0.0", "发现新版本 9.0.0.0", "No")>
    <InlineData("1.0.0.0", "当前已是最新版本", "OK")>
    Public Sub 程序升级(最新版本 As String, 消息开头 As String, 按钮 As String)
        Using 环境 As New 测试环境(最新版本:=最新版本)
            环境.窗口.SuperTabControl1.SelectedTabIndex = 3
            Assert.StartsWith(消息开头, 环境.对话(Sub() 环境.窗口.ButtonX6.PerformClick(), 按钮))
        End Using
    End Sub

    <Fact>
    Public Sub 程序升级_服务器不通时报出并继续运行()
        Using 环境 As New 测试环境
            环境.关闭服务()
            环境.窗口.SuperTabControl1.SelectedTabIndex = 3
            Assert.StartsWith("无法连接升级服务器：", 环境.对话(Sub() 环境.窗口.ButtonX6.PerformClick(), "OK"))
            ' The WebException is caught, so the form keeps running.
            Assert.True(环境.窗口.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub 软件著作权()
        Using 环境 As New 测试环境
            环境.窗口.SuperTabControl1.SelectedTabIndex = 3
            Assert.Equal("阿里妈妈数据采集程序 1.0.0.0" & vbCrLf & "Copyright © NorleDex 2026", 环境.对话(Sub() 环境.窗口.ButtonX5.PerformClick(), "OK"))
        End Using
    End Sub

End Class
