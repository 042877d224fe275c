Imports System.Collections.Concurrent
Imports System.Diagnostics
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test's UI work on one STA thread, as the program itself runs, and answers the
''' message boxes and dialogs that the program shows while a test drives it.
''' </summary>
Public Module 界面
    Private ReadOnly 队列 As New BlockingCollection(Of Action)
    Private ReadOnly 线程 As Thread = 启动线程()
    ''' <summary>The texts of the message boxes answered during the current 运行.</summary>
    Public ReadOnly 消息 As New List(Of String)
    ''' <summary>Drives any other modal form (a picker dialog); Nothing closes it with Cancel.</summary>
    Public 对话框 As Action(Of Form)
    ''' <summary>The answer given to message boxes: OK/Yes, or Cancel/No.</summary>
    Public 确认 As Boolean = True
    Private 计时器 As System.Windows.Forms.Timer

    Private Function 启动线程() As Thread
        启动服务器()
        ' Mono's file dialogs open on the desktop folder and stop on a message when it is missing.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim t As New Thread(Sub()
                                For Each a In 队列.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ' The stand-in server of src/stubs (licence and account) on the ServerBase address; started
    ' here unless one already answers there; it ends with the test run.
    Private 服务器 As Process  ' kept, so that its standard input stays open

    Private Sub 启动服务器()
        Try
            Using wc As New Net.WebClient
                wc.DownloadString(UpdateHelper.服务器地址 & "/account/notice")
            End Using
            Return
        Catch ex As Net.WebException
        End Try
        Dim exe = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "stubs", "StubServer", "bin", "Debug", "net48", "StubServer.exe"))
        服务器 = Process.Start(New ProcessStartInfo("mono", """" & exe & """ tests") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardInput = True})
        服务器.StandardOutput.ReadLine()
    End Sub

    ''' <summary>Runs a on the UI thread and rethrows what it throws.</summary>
    Public Sub 运行(a As Action)
        Dim err As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            队列.Add(Sub()
                        Try
                            消息.Clear()
                            If 计时器 Is Nothing Then
                                计时器 = New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler 计时器.Tick, AddressOf 应答
                                计时器.Start()
                            End If
                            a()
                        Catch ex As Exception
                            err = ExceptionDispatchInfo.Capture(ex)
                        Finally
                            对话框 = Nothing
                            确认 = True
                            done.Set()
                        End Try
                    End Sub)
            done.Wait()
        End Using
        If err IsNot Nothing Then err.Throw()
    End Sub

    ''' <summary>A fresh default instance of Form1, shown as the program shows it (Form1_Load runs,
    ''' the login dialog is closed unsigned in), then Timer3, the server-time watchdog, is stopped
    ''' before it ticks: tests begin behind it.</summary>
    Public Function 主窗体() As Form1
        BRITEREL.My.MyProject.Forms.Form1 = Nothing
        Module1.启动标识 = False
        Dim f = BRITEREL.My.MyProject.Forms.Form1
        f.Show()
        f.Timer3.Stop()
        Return f
    End Function

    ''' <summary>A test's own call to the billing stand-in: the account 用户 set paid or unpaid,
    ''' then signed in again as the program signs in.</summary>
    Public Sub 设付费(用户 As String, 付费 As Boolean)
        Using wc As New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
            wc.DownloadString(UpdateHelper.服务器地址 & "/setpaid?user=" & Uri.EscapeDataString(用户) & "&paid=" & If(付费, "1", "0"))
        End Using
        Assert.True(BRITEREL.My.MyProject.Forms.用户登录.获取用户信息(用户, "p", False))
    End Sub

    ' Ticks inside the program's modal loops: answers message boxes and hands other modal
    ' forms to the test.
    Private Sub 应答(sender As Object, e As EventArgs)
        Dim 模态 = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
        Dim 消息框 = 模态.Where(Function(x) x.GetType.Name = "MessageBoxForm").ToList
        For Each f In 消息框
            消息.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            f.DialogResult = 答(f, 确认)
        Next
        ' A dialog is driven only once no message box of its own is open.
        If 消息框.Count > 0 Then Return
        For Each f In 模态
            If 对话框 IsNot Nothing Then
                ' Run after this tick, so that a box the dialog shows in turn is answered.
                f.BeginInvoke(对话框, f)
                对话框 = Nothing
            Else
                f.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ' Mono's message box keeps its buttons kind in msgbox_buttons.
    Private Function 答(f As Form, 是 As Boolean) As DialogResult
        Dim k = CType(f.GetType.GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
        Dim 是否 = k = MessageBoxButtons.YesNo OrElse k = MessageBoxButtons.YesNoCancel
        If 是 Then Return If(是否, DialogResult.Yes, DialogResult.OK)
        Return If(是否, DialogResult.No, DialogResult.Cancel)
    End Function
End Module
