' Starts the stand-in server (stubs/Server) on a catalogue that the test writes, and the main window
' as the start makes it, after its start-up work; answers the modal windows that a job opens.
Public Class 测试环境
    Implements IDisposable

    Public Shared ReadOnly 地址 As String = Configuration.ConfigurationManager.AppSettings("阿里妈妈地址")
    Public ReadOnly 窗口 As FormMain
    Private ReadOnly 服务 As Process

    ' 商品数 items of the sellers 10, 11 and 12 in turn; seller 10's items offer plan 101 (10%) or
    ' plan 102 (20%), seller 11's plan 111, seller 12 has none.
    Public Sub New(Optional 商品数 As Integer = 30, Optional 最新版本 As String = "1.0.0.0", Optional 名字 As Func(Of Integer, String) = Nothing)
        Dim 商品表 = Path.GetTempFileName
        File.WriteAllLines(商品表, Enumerable.Range(0, 商品数).Select(
            Function(i) String.Join(vbTab, 1000 + i, If(名字 Is Nothing, "商品" & i, 名字(i)), "掌柜" & i Mod 3, 10 + i Mod 3, "店铺" & i Mod 3, 9, 100 + i, 5, i, 1) &
                        {vbTab & If(i Mod 2 = 0, "101	计划甲	10", "102	计划乙	20"), vbTab & "111	计划丙	15", ""}(i Mod 3)))
        服务 = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" {3}", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StandInServer.exe"), New Uri(地址).Port, 商品表, 最新版本)) With {.UseShellExecute = False})
        等待(Function()
               Try
                   Return New Net.WebClient().DownloadString(地址 & "reg") <> ""
               Catch ex As Net.WebException
                   Return False
               End Try
           End Function)
        窗口 = New FormMain
        窗口.Show()
        等待(Function() 窗口.LinkLabel1.Text <> "获取中")
    End Sub

    Public Shared Sub 等待(条件 As Func(Of Boolean), Optional 秒 As Integer = 60)
        Dim 限期 = Now.AddSeconds(秒)
        Do Until 条件()
            If Now > 限期 Then Throw New TimeoutException
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ' 开始 with these pages and threads, until LabelX1 says the run has ended.
    Public Sub 采集(页数 As Integer, Optional 线程 As Integer = 2)
        窗口.ComboBoxEx1.Text = 页数.ToString
        窗口.ComboBoxEx2.SelectedItem = 线程.ToString
        窗口.ButtonX1.PerformClick()
        等待(Function() 窗口.LabelX1.Text <> "正在采集商品...")
    End Sub

    ' Runs 动作 and presses 按钮 on the modal window that it opens; returns that window's message.
    Public Function 对话(动作 As Action, 按钮 As String) As String
        Dim 消息 As String = Nothing
        Dim 计时 As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler 计时.Tick, Sub()
                                Dim 模态 = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                                If 模态 Is Nothing Then Return
                                计时.Stop()
                                Dim 字段 = 模态.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                消息 = If(字段 Is Nothing, 模态.Text, 字段.GetValue(模态))
                                模态.Controls.OfType(Of Button).First(Function(b) b.Text = 按钮).PerformClick()
                            End Sub
        计时.Start()
        动作()
        计时.Dispose()
        Return 消息
    End Function

    ' Where an address of the stand-in leads (its redirect).
    Public Shared Function 去向(链接 As String) As String
        Dim 请求 = CType(Net.WebRequest.Create(链接), Net.HttpWebRequest)
        请求.AllowAutoRedirect = False
        Using 回应 = 请求.GetResponse()
            Return 回应.Headers("Location")
        End Using
    End Function

    Public Function 列(表格 As DataGridView, 序号 As Integer) As String()
        Return 表格.Rows.Cast(Of DataGridViewRow).Select(Function(行) CStr(行.Cells(序号).Value) & "").ToArray
    End Function

    Public Sub 关闭服务()
        If Not 服务.HasExited Then 服务.Kill()
        服务.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        窗口.Dispose()
        关闭服务()
    End Sub

End Class
