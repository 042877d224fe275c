''' <summary>
''' Form1's Updater: the web page fetch (返回网页源码), the update line and status label that
''' Form1_Load sets, the lottery name, and the issue-number steps the plan tab uses.
''' </summary>
Public Class UpdateHelper
    Public 线路 As Integer
    Public tssl As ToolStripStatusLabel
    ' The lottery name: the 彩票名称 setting of App.config, "" by default.
    Public 彩票名称 As String = 设置("彩票名称")

    ''' <summary>
    ''' Base address of the account and licence servers: the ServerBase setting of App.config.
    ''' </summary>
    Public Shared ReadOnly Property 服务器地址 As String
        Get
            Return 设置("ServerBase")
        End Get
    End Property

    ' A setting of App.config (BRITEREL.exe.config), read from the file beside this assembly so a
    ' test host finds it too.
    Private Shared Function 设置(键 As String) As String
        Return System.Configuration.ConfigurationManager.OpenExeConfiguration(GetType(UpdateHelper).Assembly.Location).AppSettings.Settings(键).Value
    End Function

    ''' <summary>
    ''' Issue numbers are taken as plain integers: the next one is the number plus one.
    ''' </summary>
    Public Function 求下期期号(期号 As String) As String
        Return 求下N期号(期号, 1)
    End Function

    Public Function 求下N期号(期号 As String, n As Integer) As String
        Return (CLng(期号) + n).ToString
    End Function

    Public Class 返回网页源码
        ''' <summary>
        ''' HTTP GET of url, decoded with enc. Any failure throws; the callers catch.
        ''' </summary>
        Public Function 返回网页源码(url As String, enc As Encoding) As String
            Using wc As New Net.WebClient
                wc.Encoding = enc
                Return wc.DownloadString(url)
            End Using
        End Function
    End Class
End Class
