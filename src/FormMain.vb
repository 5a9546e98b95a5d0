''' <summary>
''' Harvests product listings page by page from the site at 阿里妈妈地址 into the product grid, using
''' WebBrowser1's login cookie, and then lets the user export, copy, open or delete rows and submit
''' plan applications. ButtonX1 copies the options into fields and starts background threads running
''' 采集. Each thread claims page numbers with Interlocked.Increment and passes every item to 收集商品,
''' which gathers promo links, optional short links, the best plan and the picture, then adds rows
''' on the UI thread through 界面. 停止, 下一页, 工作线程数 and 结果 are shared by all workers, and the last
''' worker to finish writes the status label. Rows with a plan also go to DataGridViewX1 as 未申请, and
''' Timer2 submits them one per tick.
''' </summary>
Public Class FormMain

    Private ReadOnly 阿里妈妈地址 As String = Configuration.ConfigurationManager.AppSettings("阿里妈妈地址")
    Private ReadOnly 短地址服务 As String = Configuration.ConfigurationManager.AppSettings("短地址服务")
    Private ReadOnly 软件服务器 As String = Configuration.ConfigurationManager.AppSettings("软件服务器")
    Private Const 每页数量 As Integer = 20

    Private 饼干 As String
    ''' <summary>
    ''' 下一页 is the last page handed out and 工作线程数 the workers still running; workers change both
    ''' only through Interlocked, and a count above zero means a run is in progress.
    ''' </summary>
    Private 总页数, 下一页, 工作线程数 As Integer
    ''' <summary>
    ''' Checked before every page and every item, so an item already inside 收集商品 still finishes and
    ''' adds its row.
    ''' </summary>
    Private 停止 As Boolean
    Private 结果 As String
    Private 申请高佣金, 下载图片, 小图模式, 转换短地址 As Boolean
    Private 图片路径 As String

    Private Sub TimerQidong_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerQidong.Tick
        TimerQidong.Stop()
        For i = 1 To 10
            ComboBoxEx2.Items.Add(i.ToString)
        Next
        ComboBoxEx2.SelectedIndex = 4
        TextBoxX2.Text = Path.Combine(Application.StartupPath, "图片")
        WebBrowser1.Navigate(阿里妈妈地址 & "login")
        WebBrowser2.Navigate(软件服务器 & "news")
        LinkLabel1.Text = 机器码()
        Try
            ' Only a WebException is caught; in that case the three labels keep their designer
            ' text.
            Dim 答复 = 取数据(软件服务器 & "reg?code=" & LinkLabel1.Text)
            If 答复("registered") Then
                LabelX6.Text = "已注册"
                LabelX9.Text = 答复("regDate")
                LabelX11.Text = 答复("expireDate")
            End If
        Catch ex As WebException
        End Try
    End Sub

    ''' <summary>
    ''' MD5 of machine name, processor count and OS version; the first 8 of its 16 bytes, written as
    ''' hex pairs with the dashes removed, give 16 uppercase characters.
    ''' </summary>
    Private Function 机器码() As String
        Using md5 = Security.Cryptography.MD5.Create()
            Dim 值 = md5.ComputeHash(Encoding.UTF8.GetBytes(Environment.MachineName & Environment.ProcessorCount & Environment.OSVersion.ToString))
            Return BitConverter.ToString(值, 0, 8).Replace("-", "")
        End Using
    End Function

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Clipboard.SetText(LinkLabel1.Text)
    End Sub

    Private Function 新客户端(ByVal 地址 As String) As WebClient
        Dim 客户端 As New WebClient With {.Encoding = Encoding.UTF8}
        ' The login cookie goes only to addresses under 阿里妈妈地址; an unset or empty cookie adds no
        ' header.
        If 饼干 <> "" AndAlso 地址.StartsWith(阿里妈妈地址) Then 客户端.Headers(HttpRequestHeader.Cookie) = 饼干
        Return 客户端
    End Function

    Private Function 取网页(ByVal 地址 As String) As String
        Using 客户端 = 新客户端(地址)
            Return 客户端.DownloadString(地址)
        End Using
    End Function

    Private Function 取数据(ByVal 地址 As String) As Object
        ' A JSON object comes back as a Dictionary(Of String, Object) and an array as Object(),
        ' which callers index late-bound by key.
        Return New Web.Script.Serialization.JavaScriptSerializer().DeserializeObject(取网页(地址))
    End Function

    Private Sub 界面(ByVal 动作 As MethodInvoker)
        ' Invoke blocks the worker until the UI thread has run the delegate, so a value the
        ' delegate sets, such as 重复, is ready afterwards.
        Invoke(动作)
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX1.Click
        If 工作线程数 > 0 Then Return
        If WebBrowser1.Document IsNot Nothing Then 饼干 = WebBrowser1.Document.Cookie
        申请高佣金 = CheckBox2.Checked
        下载图片 = CheckBox4.Checked
        小图模式 = CheckBox6.Checked
        转换短地址 = CheckBox5.Checked
        图片路径 = TextBoxX2.Text
        If 下载图片 Then Directory.CreateDirectory(图片路径)
        总页数 = CInt(Val(ComboBoxEx1.Text))
        下一页 = 0
        停止 = False
        结果 = "采集完成"
        ' One progress step per finished page; page text that isn't a number gives Val 0, so each
        ' worker's first claim, page 1, already exceeds 总页数.
        ProgressBarX1.Maximum = 总页数
        ProgressBarX1.Value = 0
        LabelX1.Text = "正在采集商品..."
        工作线程数 = Math.Max(1, CInt(Val(ComboBoxEx2.Text)))
        ' The counter holds its full value before any thread starts, so an early finisher can't
        ' bring it to 0 while other threads are still being created.
        For i = 1 To 工作线程数
            Dim 线程 As New Thread(AddressOf 采集) With {.IsBackground = True}
            线程.Start()
        Next
    End Sub

    Private Sub 采集()
        ' Any exception ends this worker only and records its message in 结果; the other workers go
        ' on.
        Try
            Do Until 停止
                ' Each page goes to exactly one worker: with 3 workers and 5 pages they claim 1 to
                ' 3, the first to finish takes 4, and claims past 5 end the loop.
                Dim 页 = Interlocked.Increment(下一页)
                If 页 > 总页数 Then Exit Do
                Dim 商品列表 As Object() = 取数据(阿里妈妈地址 & "search?page=" & 页 & "&size=" & 每页数量)("items")
                If 商品列表.Length = 0 Then Exit Do
                For Each 商品 In 商品列表
                    If 停止 Then Exit Do
                    收集商品(商品)
                Next
                界面(Sub() ProgressBarX1.Value = Math.Min(ProgressBarX1.Maximum, ProgressBarX1.Value + 1))
            Loop
        Catch ex As Exception
            结果 = "采集出错：" & ex.Message
        End Try
        ' Only the worker that brings the count to 0 writes the label: 已停止 after a stop, otherwise
        ' 结果.
        If Interlocked.Decrement(工作线程数) = 0 Then 界面(Sub() LabelX1.Text = If(停止, "已停止", 结果))
    End Sub

    Private Sub 收集商品(ByVal 商品 As Object)
        Dim 重复 As Boolean
        界面(Sub() 重复 = CheckBox3.Checked AndAlso DataGridViewX4.Rows.Cast(Of DataGridViewRow).Any(Function(行) 行.Cells(2).Value = 商品("url")))
        If 重复 Then Return
        Dim 宝贝推广 As String = 取数据(阿里妈妈地址 & "promo?type=item&id=" & 商品("id"))("url")
        Dim 店铺推广 As String = 取数据(阿里妈妈地址 & "promo?type=shop&id=" & 商品("sellerId"))("url")
        If 转换短地址 Then
            宝贝推广 = 取网页(短地址服务 & "short?url=" & Uri.EscapeDataString(宝贝推广))
            店铺推广 = 取网页(短地址服务 & "short?url=" & Uri.EscapeDataString(店铺推广))
        End If
        Dim 计划 As Object = Nothing
        ' The highest-rate plan wins, e.g. rates 3.5 and 8 pick the 8 plan; a seller without plans
        ' leaves 计划 Nothing, so no application row is added.
        If 申请高佣金 Then
            Dim 计划列表 As Object() = 取数据(阿里妈妈地址 & "plans?sellerId=" & 商品("sellerId"))("plans")
            计划 = 计划列表.OrderByDescending(Function(p) CDec(p("rate"))).FirstOrDefault
        End If
        ' 小图模式 only changes the download URL; the file is always saved as id.jpg, so a repeated
        ' item overwrites its earlier picture.
        If 下载图片 Then
            Using 客户端 = 新客户端(商品("pic"))
                客户端.DownloadFile(商品("pic") & If(小图模式, "_80x80.jpg", ""), Path.Combine(图片路径, 商品("id") & ".jpg"))
            End Using
        End If
        界面(Sub()
               ' These cell positions (2 item URL, 11 and 12 promo links, 13 and 14 plan name and
               ' URL) are what the copy menus, 超级复制 and the CSV export index.
               DataGridViewX4.Rows.Add(商品("name"), 商品("seller"), 商品("url"), 商品("shop"), 商品("shopUrl"), 商品("discount"), 商品("price"),
                                       商品("rate"), 商品("commission"), 商品("sales"), 商品("paid"), 宝贝推广, 店铺推广,
                                       If(计划 Is Nothing, "", 计划("name")), If(计划 Is Nothing, "", 计划("url")))
               If 计划 IsNot Nothing Then
                   ' Timer2 looks for 未申请 in column 0 and reads the plan URL from column 7.
                   DataGridViewX1.Rows.Add("未申请", 商品("name"), 商品("seller"), 商品("url"), 商品("shop"), 商品("shopUrl"), 计划("name"), 计划("url"))
               End If
               LabelX3.Text = DataGridViewX4.Rows.Count
               If CheckBox1.Checked Then DataGridViewX4.CurrentCell = DataGridViewX4.Rows(DataGridViewX4.Rows.Count - 1).Cells(0)
           End Sub)
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX2.Click
        停止 = True
        If 工作线程数 = 0 Then LabelX1.Text = "已停止"
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If 工作线程数 > 0 Then CircularProgress1.Value = (CircularProgress1.Value + 1) Mod (CircularProgress1.Maximum + 1)
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX3.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        Dim 行 As New List(Of String) From {String.Join(",", DataGridViewX4.Columns.Cast(Of DataGridViewColumn).Select(Function(列) CSV值(列.HeaderText)))}
        For Each 数据 As DataGridViewRow In DataGridViewX4.Rows
            行.Add(String.Join(",", 数据.Cells.Cast(Of DataGridViewCell).Select(Function(格) CSV值(格.Value))))
        Next
        ' Encoding.UTF8 writes a byte-order mark before the header line.
        File.WriteAllLines(SaveFileDialog1.FileName, 行, Encoding.UTF8)
    End Sub

    Private Function CSV值(ByVal 值 As Object) As String
        Dim 文本 As String = 值 & ""
        If 文本.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return 文本
        ' A field with a comma, quote or line break is quoted, with inner quotes doubled: a,"b"
        ' becomes "a,""b""".
        Return """" & 文本.Replace("""", """""") & """"
    End Function

    Private Sub ButtonX4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX4.Click
        If TextBoxX1.Text.Trim = "" Then
            MsgBox("请填写佣金申请理由", MsgBoxStyle.Exclamation, "申请高佣金")
            Return
        End If
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        ' Each tick answers the first row still marked 未申请; its status then changes, and the timer
        ' stops when no such row remains.
        Dim 行 = DataGridViewX1.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells(0).Value = "未申请")
        If 行 Is Nothing Then
            Timer2.Stop()
            Return
        End If
        Dim 计划地址 As String = 行.Cells(7).Value
        Try
            Using 客户端 = 新客户端(阿里妈妈地址)
                Dim 表单 As New Specialized.NameValueCollection From {{"planId", 参数(计划地址, "planId")}, {"sellerId", 参数(计划地址, "sellerId")}, {"reason", TextBoxX1.Text}}
                Dim 答复 = New Web.Script.Serialization.JavaScriptSerializer().DeserializeObject(Encoding.UTF8.GetString(客户端.UploadValues(阿里妈妈地址 & "apply", 表单)))
                行.Cells(0).Value = If(答复("ok"), "申请成功", 答复("msg"))
            End Using
        Catch ex As WebException
            行.Cells(0).Value = ex.Message
        End Try
    End Sub

    Private Function 参数(ByVal 地址 As String, ByVal 名字 As String) As String
        ' For plan?planId=102&sellerId=10, the name "sellerId" gives "10"; a missing name gives
        ' "".
        Return RegularExpressions.Regex.Match(地址, "[?&]" & 名字 & "=([^&]*)").Groups(1).Value
    End Function

    Private Function 所在表格(ByVal 菜单项 As ToolStripItem) As DataGridView
        ' Climbs to the top-level menu item; an Owner of ContextMenuStrip2 means the application
        ' grid, any other owner the product grid.
        Do While 菜单项.OwnerItem IsNot Nothing
            菜单项 = 菜单项.OwnerItem
        Loop
        Return If(菜单项.Owner Is ContextMenuStrip2, DataGridViewX1, DataGridViewX4)
    End Function

    Private Function 选中行(ByVal 表格 As DataGridView) As IEnumerable(Of DataGridViewRow)
        Return 表格.Rows.Cast(Of DataGridViewRow).Where(Function(行) 行.Selected)
    End Function

    Private Sub 复制(ByVal 行 As IEnumerable(Of String))
        If Not 行.Any Then Return
        Dim 文本 = String.Join(vbCrLf, 行)
        ' Clipboard.SetText throws on an empty string, so cells that are all empty clear the
        ' clipboard instead.
        If 文本 = "" Then Clipboard.Clear() Else Clipboard.SetText(文本)
    End Sub

    Private Sub 删除选择内容(ByVal sender As Object, ByVal e As EventArgs) Handles 删除ToolStripMenuItem.Click, ToolStripMenuItem1.Click
        Dim 表格 = 所在表格(sender)
        For Each 行 In 选中行(表格).ToList
            表格.Rows.Remove(行)
        Next
        LabelX3.Text = DataGridViewX4.Rows.Count
    End Sub

    Private Sub 复制数据(ByVal sender As Object, ByVal e As EventArgs) Handles 宝贝名字ToolStripMenuItem.Click, 掌柜ToolStripMenuItem.Click,
            宝贝地址ToolStripMenuItem.Click, 店铺名ToolStripMenuItem.Click, 店铺详情ToolStripMenuItem.Click, 折扣ToolStripMenuItem.Click,
            单价ToolStripMenuItem.Click, 佣金比例ToolStripMenuItem.Click, 佣金ToolStripMenuItem.Click, 天推广量ToolStripMenuItem.Click,
            天支出佣金ToolStripMenuItem.Click, 宝贝推广ToolStripMenuItem.Click, 店铺推广ToolStripMenuItem.Click, 申请佣金ToolStripMenuItem.Click,
            申请地址ToolStripMenuItem.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click,
            ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, ToolStripMenuItem16.Click, ToolStripMenuItem17.Click
        复制(选中行(所在表格(sender)).Select(Function(行) CStr(行.Cells(CInt(sender.Tag)).Value)))
    End Sub

    Private Sub 超级复制(ByVal sender As Object, ByVal e As EventArgs) Handles 超级复制ToolStripMenuItem.Click, ToolStripMenuItem18.Click
        Dim 表格 = 所在表格(sender)
        ' Columns for name, item link, shop and shop link in each grid; each row gives two lines,
        ' prefixed by TextBoxX4 and TextBoxX5.
        Dim 列 = If(表格 Is DataGridViewX4, {0, 11, 3, 12}, {1, 3, 4, 5})
        复制(选中行(表格).Select(Function(行) CStr(TextBoxX4.Text & 行.Cells(列(0)).Value & " " & 行.Cells(列(1)).Value & vbCrLf &
                                                 TextBoxX5.Text & 行.Cells(列(2)).Value & " " & 行.Cells(列(3)).Value)))
    End Sub

    Private Sub 在浏览器打开(ByVal sender As Object, ByVal e As EventArgs) Handles 宝贝地址ToolStripMenuItem1.Click, 店铺详情ToolStripMenuItem1.Click,
            宝贝推广地址ToolStripMenuItem.Click, 店铺推广地址ToolStripMenuItem.Click, 计划地址ToolStripMenuItem.Click,
            ToolStripMenuItem20.Click, ToolStripMenuItem21.Click, ToolStripMenuItem24.Click
        Dim 行 = 所在表格(sender).CurrentRow
        If 行 IsNot Nothing AndAlso 行.Cells(CInt(sender.Tag)).Value & "" <> "" Then 打开(行.Cells(CInt(sender.Tag)).Value)
    End Sub

    Private Sub 打开(ByVal 地址 As String)
        Try
            ' When the shell can't open the URL and Win32Exception is thrown, xdg-open is tried
            ' next.
            Process.Start(地址)
        Catch ex As ComponentModel.Win32Exception
            Try
                Process.Start("xdg-open", 地址)
            Catch 错误 As ComponentModel.Win32Exception
                MsgBox("无法打开浏览器：" & 错误.Message, MsgBoxStyle.Exclamation)
            End Try
        End Try
    End Sub

    Private Sub ButtonX7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX7.Click
        If SaveFileDialog2.ShowDialog() = DialogResult.OK Then TextBoxX2.Text = Path.GetDirectoryName(SaveFileDialog2.FileName)
    End Sub

    Private Sub ButtonX6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX6.Click
        Dim 答复 As Object
        Try
            答复 = 取数据(软件服务器 & "version")
        Catch ex As WebException
            MsgBox("无法连接升级服务器：" & ex.Message, MsgBoxStyle.Exclamation, "程序升级")
            Return
        End Try
        If New Version(答复("version")) > My.Application.Info.Version Then
            If MsgBox("发现新版本 " & 答复("version") & "，是否打开下载地址？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "程序升级") = MsgBoxResult.Yes Then
                打开(答复("url"))
            End If
        Else
            MsgBox("当前已是最新版本 " & My.Application.Info.Version.ToString, MsgBoxStyle.Information, "程序升级")
        End If
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX5.Click
        With My.Application.Info
            MsgBox(.Title & " " & .Version.ToString & vbCrLf & .Copyright, MsgBoxStyle.Information, "软件著作权")
        End With
    End Sub

End Class
