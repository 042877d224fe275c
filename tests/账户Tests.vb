Imports System.Reflection

Public Class 账户Tests
    ' The sign-in is kept in Shared fields of 用户登录; each test that signs in clears it again, so
    ' later tests start unsigned in (the free edition).
    Private Shared Sub 退出()
        用户登录.成功用户名 = "" : 用户登录.成功密码 = "" : 用户登录.成功邀请码 = ""
    End Sub

    ' Sign-in: any non-empty name and password; the stand-in answers unpaid; an empty name fails
    ' with the server's message and keeps the earlier sign-in.
    <Fact> Public Sub 登录()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Try
                        Assert.True(BRITEREL.My.MyProject.Forms.用户登录.获取用户信息("张三", "pw", True))
                        Assert.Equal("张三", 用户登录.成功用户名)
                        Assert.Equal("pw", 用户登录.成功密码)
                        Assert.Equal("INV-张三", 用户登录.成功邀请码)
                        Assert.True(f.免费版)
                        Assert.False(BRITEREL.My.MyProject.Forms.用户登录.获取用户信息("", "pw", True))
                        Assert.Equal({"ERR" & vbCrLf & "name and password must not be empty"}, 界面.消息)
                        Assert.Equal("张三", 用户登录.成功用户名)
                    Finally
                        退出()
                    End Try
                End Sub)
    End Sub

    ' The free-edition limit: dropping six .sai files on dgv交集工具 adds five rows and then shows
    ' the limit message (its text is hidden: ""); once a paid account signs in, the drop goes on.
    <Fact> Public Sub 免费版限五行_付费后不限()
        Const 用户 = "tacct付费"
        Dim 目录 = Path.Combine(Path.GetTempPath, "tacct_j25_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(目录)
        Dim 文件 = Enumerable.Range(1, 6).Select(Function(i) Path.Combine(目录, "d" & i & ".sai")).ToArray
        For Each p In 文件 : File.WriteAllText(p, "012 345 678") : Next
        Dim 拖放 = Sub(dgv As DataGridView, files As String())
                     Dim data As New DataObject
                     data.SetData(DataFormats.FileDrop, files)
                     GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv, {New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.All)})
                 End Sub
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Try
                        Assert.True(f.免费版)
                        拖放(f.dgv交集工具, 文件)
                        Assert.Equal(5, f.dgv交集工具.RowCount)
                        Assert.Equal({""}, 界面.消息)
                        Assert.Equal({"", "", 1, "d1.sai", "012 345 678", 3}, f.dgv交集工具.Rows(0).Cells.Cast(Of DataGridViewCell).Take(6).Select(Function(c) c.Value).ToArray)
                        界面.设付费(用户, True)
                        Assert.False(f.免费版)
                        拖放(f.dgv交集工具, {文件(5)})
                        Assert.Equal(6, f.dgv交集工具.RowCount)
                        Assert.Single(界面.消息)
                        ' A file that is not .sai gets the message and is skipped.
                        Dim txt = Path.Combine(目录, "d.txt")
                        File.WriteAllText(txt, "012")
                        拖放(f.dgv交集工具, {txt})
                        Assert.Equal(6, f.dgv交集工具.RowCount)
                        Assert.Equal("该软件不支持该文件", 界面.消息.Last)
                    Finally
                        界面.设付费(用户, False)
                        退出()
                        Directory.Delete(目录, True)
                    End Try
                End Sub)
    End Sub

    ' 复制邀请码 puts the signed-in account's invitation code on the clipboard.
    <Fact> Public Sub 复制邀请码()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Try
                        Assert.True(BRITEREL.My.MyProject.Forms.用户登录.获取用户信息("张三", "pw", False))
                        Clipboard.SetText("x")
                        f.复制邀请码ToolStripMenuItem.PerformClick()
                        Assert.Equal("INV-张三", Clipboard.GetText())
                        Assert.Equal({"INV-张三"}, 界面.消息)
                    Finally
                        退出()
                    End Try
                End Sub)
    End Sub

    ' The account menus show 用户登录 on the recharge page (the server's answer),
    ' the payment records page (none recorded), and the phone binding page alone.
    <Fact> Public Sub 充值_付费记录_绑定手机号()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Dim 登录 = BRITEREL.My.MyProject.Forms.用户登录
                    Try
                        Assert.True(登录.获取用户信息("张三", "pw", False))
                        f.充值ToolStripMenuItem.PerformClick()
                        Assert.True(登录.Visible)
                        Assert.Same(登录.tps(1), 登录.TabControl1.SelectedTab)
                        Assert.Equal("The stand-in takes no payments; the account stays as it is.", 登录.Label3.Text)
                        f.付费记录ToolStripMenuItem.PerformClick()
                        Assert.Same(登录.tps(2), 登录.TabControl1.SelectedTab)
                        Assert.Equal(0, 登录.ListBox1.Items.Count)
                        f.绑定手机号ToolStripMenuItem.PerformClick()
                        Assert.Equal({登录.tps(3)}, 登录.TabControl1.TabPages.Cast(Of TabPage).ToArray)
                        Assert.True(登录.TextBox3.Visible AndAlso 登录.Button2.Visible)
                        登录.TextBox3.Text = "13800000000"
                        登录.Button2.PerformClick()
                        Assert.Equal({"OK"}, 界面.消息)
                    Finally
                        退出()
                        登录.Close()
                    End Try
                End Sub)
    End Sub

    ' 获取公告 reads the notice the account server serves (stubs/StubServer/notice.txt).
    <Fact> Public Sub 获取公告()
        界面.运行(Sub()
                    用户登录.公告 = ""
                    BRITEREL.My.MyProject.Forms.用户登录.获取公告()
                    Assert.Equal("Notice from the account server stand-in (src/stubs/StubServer/notice.txt).", 用户登录.公告)
                End Sub)
    End Sub

    ' The filter against the licence stand-in, which always refuses: it runs to its end and the
    ' unlicensed rule drops a random number of results (never all of them) from the 10000.
    <Fact> Public Sub 过滤在授权拒绝时跑完()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    ' The final stage finds its bounds panel by Tag = 星数 & "星"; that Tag is a
                    ' hidden string (""), so the test sets it.
                    f.Panel2.Tag = "4星"
                    f.Button22.PerformClick()
                    Dim n = CInt(f.TextBox47.Text)
                    Dim 留下 = f.TextBox50.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                    Assert.InRange(n, 1, 10000)
                    Assert.Equal(n, 留下.Length)
                    Assert.Subset(New HashSet(Of String)(Module1.直选全集), New HashSet(Of String)(留下))
                End Sub)
    End Sub
End Class
