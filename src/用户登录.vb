''' <summary>
''' Sign-in form, shown at start (Form1_Load) and by the account menu. It talks to the account
''' server at UpdateHelper.服务器地址 with plain GETs; each answer is text, one item a line.
''' </summary>
Public Class 用户登录
    ' Shared, so the sign-in outlives a default instance that was shown with Show and then closed
    ' (a closed modeless form is disposed and My.Forms makes a new one).
    Public Shared 成功用户名 As String = ""
    Public Shared 成功密码 As String = ""
    Public Shared 成功邀请码 As String = ""
    Public Shared 公告 As String = ""
    ' The tab pages: 0 sign in, 1 recharge, 2 payment records, 3 phone binding. Kept here while a
    ' page is taken out of TabControl1 (Parent = Nothing).
    Friend tps() As TabPage

    Public Sub New()
        InitializeComponent()
        tps = {TabPage1, TabPage2, TabPage3, TabPage4}
    End Sub

    Private Function 访问(路径 As String) As String
        Return New UpdateHelper.返回网页源码().返回网页源码(UpdateHelper.服务器地址 & 路径, Encoding.UTF8)
    End Function

    Private Function 参数(user As String, pwd As String) As String
        Return "?user=" & Uri.EscapeDataString(user) & "&pwd=" & Uri.EscapeDataString(pwd)
    End Function

    ''' <summary>
    ''' Signs in, or reads the account again. The answer is "OK", the invitation code and the paid
    ''' flag (1 = paid). On success it keeps name, password and invitation code and sets
    ''' Form1.免费版 (True unless paid). 提示 shows a failure in a message box.
    ''' </summary>
    Public Function 获取用户信息(user As String, pwd As String, 提示 As Boolean) As Boolean
        Dim 行() As String
        Try
            行 = Split(访问("/account/login" & 参数(user, pwd)), vbLf)
        Catch ex As Exception
            If 提示 Then MsgBox(ex.Message)
            Return False
        End Try
        If 行(0) <> "OK" Then
            If 提示 Then MsgBox(Join(行, vbCrLf))
            Return False
        End If
        成功用户名 = user
        成功密码 = pwd
        成功邀请码 = 行(1)
        Form1.免费版 = 行(2) <> "1"
        Return True
    End Function

    ''' <summary>
    ''' Timer3 calls this every 20 s; when the server cannot be reached the old notice stays.
    ''' </summary>
    Public Sub 获取公告()
        Try
            公告 = 访问("/account/notice")
        Catch ex As Exception
        End Try
    End Sub

    Public Sub 充值()
        Label3.Text = 访问("/account/recharge" & 参数(成功用户名, 成功密码))
        显示页(1)
    End Sub

    Public Sub 查看收支记录()
        ListBox1.Items.Clear()
        For Each 记录 In Split(访问("/account/records" & 参数(成功用户名, 成功密码)), vbLf)
            If 记录 <> "" Then ListBox1.Items.Add(记录)
        Next
        显示页(2)
    End Sub

    Private Sub 显示页(i As Integer)
        tps(i).Parent = TabControl1
        TabControl1.SelectedTab = tps(i)
        Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If 获取用户信息(TextBox1.Text, TextBox2.Text, True) Then Close()
    End Sub

    ' A page taken out of TabControl1 leaves the selected place to the next page, which Mono does not
    ' show (the phone-binding menu keeps tab 3 alone): the selected page is selected afresh, so it shows.
    Private Sub TabControl1_ControlRemoved(sender As Object, e As ControlEventArgs) Handles TabControl1.ControlRemoved
        Dim i = TabControl1.SelectedIndex
        If i < TabControl1.TabCount Then TabControl1.SelectedIndex = -1 : TabControl1.SelectedIndex = i
    End Sub

    ' Phone binding (tab 3).
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MsgBox(访问("/account/bindphone" & 参数(成功用户名, 成功密码) & "&phone=" & Uri.EscapeDataString(TextBox3.Text)))
    End Sub

    ' Closing without signing in goes on unsigned in, as the free edition.
    Private Sub 用户登录_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If 成功用户名 = "" Then Form1.免费版 = True
    End Sub
End Class
