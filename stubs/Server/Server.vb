' Stand-in server: plays the affiliate site, the short-link service and the maker's server (licence,
' update, news) on 127.0.0.1, where the real services can't be had.
' Usage: mono StandInServer.exe <port> <catalogue file> [newest version]
' The catalogue holds one item a line, tab-separated: id, name, seller, seller id, shop name, discount,
' price, commission rate (%), 30-day sales, 30-day commission paid, and optionally the seller's
' high-commission plan: plan id, plan name, plan rate (%). A line that begins with # is a comment.
Module Server

    Private 根 As String
    Private 商品 As List(Of String())
    Private 最新版本 As String
    Private ReadOnly 已发推广 As New HashSet(Of String)
    Private ReadOnly 短链接 As New List(Of String)
    Private ReadOnly 已申请 As New HashSet(Of String)

    Sub Main(args As String())
        根 = "http://127.0.0.1:" & args(0) & "/"
        商品 = File.ReadAllLines(args(1), Encoding.UTF8).Where(Function(行) 行.Trim <> "" AndAlso Not 行.StartsWith("#")).
            Select(Function(行) 行.Split(ControlChars.Tab)).ToList
        最新版本 = If(args.Length > 2, args(2), "1.0.0.0")
        Dim 监听 As New HttpListener
        监听.Prefixes.Add(根)
        监听.Start()
        Console.WriteLine("listening on " & 根)
        Do
            Dim 请求 = 监听.GetContext()
            ThreadPool.QueueUserWorkItem(Sub() 应答(请求))
        Loop
    End Sub

    Private Sub 应答(c As HttpListenerContext)
        Dim q = c.Request.QueryString
        Dim 段 = c.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
        Try
            Select Case 段(0)
                Case "search"
                    Dim 大小 = CInt(q("size"))
                    写(c, New With {.items = 商品.Skip((CInt(q("page")) - 1) * 大小).Take(大小).Select(AddressOf 商品信息).ToArray})
                Case "promo"
                    Dim 链接 = 根 & "click/" & q("type") & "/" & q("id")
                    SyncLock 已发推广
                        已发推广.Add(链接)
                    End SyncLock
                    写(c, New With {.url = 链接})
                Case "click"
                    SyncLock 已发推广
                        If Not 已发推广.Contains(根 & String.Join("/", 段)) Then Throw New FileNotFoundException
                    End SyncLock
                    c.Response.Redirect(根 & If(段(1) = "item", "item?id=", "shop?id=") & 段(2))
                Case "short"
                    SyncLock 短链接
                        短链接.Add(q("url"))
                        发送(c, Encoding.UTF8.GetBytes(根 & "t/" & (短链接.Count - 1)), "text/plain; charset=utf-8")
                    End SyncLock
                Case "t"
                    SyncLock 短链接
                        c.Response.Redirect(短链接(CInt(段(1))))
                    End SyncLock
                Case "plans"
                    写(c, New With {.plans = 商品.Where(Function(i) i(3) = q("sellerId") AndAlso i.Length > 12).GroupBy(Function(i) i(10)).
                        Select(Function(g) New With {.id = g.Key, .name = g.First()(11), .rate = CDec(g.First()(12)),
                                                     .url = 根 & "plan?planId=" & g.Key & "&sellerId=" & q("sellerId")}).ToArray})
                Case "apply"
                    Dim 表单 = Web.HttpUtility.ParseQueryString(New StreamReader(c.Request.InputStream).ReadToEnd)
                    Dim 计划 = 表单("planId") & "/" & 表单("sellerId")
                    Dim 原因 As String = Nothing
                    If Not 商品.Any(Function(i) i.Length > 12 AndAlso i(10) & "/" & i(3) = 计划) Then
                        原因 = "计划不存在"
                    ElseIf Trim(表单("reason")) = "" Then
                        原因 = "申请理由不能为空"
                    Else
                        SyncLock 已申请
                            If Not 已申请.Add(计划) Then 原因 = "已申请过该计划"
                        End SyncLock
                    End If
                    写(c, New With {.ok = 原因 Is Nothing, .msg = 原因})
                Case "pic"
                    Dim 边 = If(段(1).Contains("_80x80"), 80, 400)
                    Using 图 As New Bitmap(边, 边), g = Graphics.FromImage(图), 流 As New MemoryStream
                        g.Clear(Color.FromArgb(&HFF000000 Or 段(1).Split("."c)(0).GetHashCode()))
                        图.Save(流, Imaging.ImageFormat.Jpeg)
                        发送(c, 流.ToArray, "image/jpeg")
                    End Using
                Case "reg"
                    写(c, New With {.registered = False})
                Case "version"
                    写(c, New With {.version = 最新版本, .url = 根 & "download"})
                Case Else
                    发送(c, Encoding.UTF8.GetBytes("<html><body><h1>" & Web.HttpUtility.HtmlEncode(c.Request.Url.PathAndQuery) & "</h1></body></html>"), "text/html; charset=utf-8")
            End Select
        Catch ex As Exception
            c.Response.StatusCode = If(TypeOf ex Is FileNotFoundException, 404, 500)
        End Try
        c.Response.Close()
    End Sub

    Private Function 商品信息(i As String()) As Object
        Return New With {.id = i(0), .name = i(1), .seller = i(2), .sellerId = i(3), .shop = i(4),
                         .url = 根 & "item?id=" & i(0), .shopUrl = 根 & "shop?id=" & i(3), .pic = 根 & "pic/" & i(0) & ".jpg",
                         .discount = CDec(i(5)), .price = CDec(i(6)), .rate = CDec(i(7)),
                         .commission = Math.Round(CDec(i(6)) * CDec(i(7)) / 100, 2), .sales = CInt(i(8)), .paid = CDec(i(9))}
    End Function

    Private Sub 写(c As HttpListenerContext, 对象 As Object)
        发送(c, Encoding.UTF8.GetBytes(New Web.Script.Serialization.JavaScriptSerializer().Serialize(对象)), "application/json; charset=utf-8")
    End Sub

    Private Sub 发送(c As HttpListenerContext, 内容 As Byte(), 类型 As String)
        c.Response.ContentType = 类型
        c.Response.OutputStream.Write(内容, 0, 内容.Length)
    End Sub

End Module
