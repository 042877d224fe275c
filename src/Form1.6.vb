' Form1 event handlers that pass a clicked text box to quick-input dialogs, append digit pairs to
' dgv多组分解式, load or save conditions through the file dialogs, and run 过滤 on a copy of 直选全集.
Imports System.Windows.Forms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend 免费版 As Boolean
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    Private Sub TextBox18_doubleClick(sender As Object, e As EventArgs)
        With 快速输入和值
            ' The dialog gets the clicked text box through tb before it is shown modally.
            .tb = sender
            For Each rdo As CheckBox In .GroupBox1.Controls
                rdo.Visible = True
            Next
            ' Since + binds tighter than &, "2" yields CheckBox3, so CheckBox3, 4, 11, 12, 13 and
            ' 14 are hidden again.
            For Each n As String In "2,3,10,11,12,13".Split(",")
                .GroupBox1.Controls.Find("CheckBox" & CInt(n) + 1, False)(0).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub


    Private Sub TextBox24_Click(sender As Object, e As EventArgs)
        With 快速输入组选012路
            .tb = sender
            .ShowDialog()
        End With
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        With dgv多组分解式
            If 返回数字(TextBox55.Text).Length > 0 And 返回数字(TextBox58.Text).Length > 0 Then
                ' MsgBox and Exit Sub run only when 免费版 is set and five or more rows exist.
                If 免费版 Then If .RowCount >= 5 Then MsgBox("当前单位试用版多式最多只能添加5组，需要更多组数请注册正式版") : Exit Sub
                .Rows.Add(返回数字(TextBox55.Text) & "," & 返回数字(TextBox58.Text), True)
                TextBox55.Clear()
                TextBox58.Clear()
            End If
        End With
    End Sub



    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        导入条件(Me, OpenFileDialog1.FileName, False)
        ' Cleared after 导入条件 returns, so 过滤记录 rows are emptied after each import.
        dgv过滤记录.Rows.Clear()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs)
    End Sub


    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        保存条件(Me, SaveFileDialog1.FileName, False)
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Dim lstTemp As New List(Of String)
        Dim lstTemp2 As New List(Of String)
        ' 过滤 receives a new list built from 直选全集, not 直选全集 itself.
        lstTemp = New List(Of String)(直选全集)
        过滤(lstTemp, False)
        TabControl2.SelectedTab = TabPage11
    End Sub
End Class
