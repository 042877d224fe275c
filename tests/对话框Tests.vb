Imports System.Reflection

Public Class 对话框Tests
    ' The program double-clicks through the control's own DoubleClick event; Control.OnDoubleClick
    ' is Protected, so it is raised by reflection (Form1's Handles wiring then runs as it would).
    Private Shared Sub 双击(c As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Brings the tab pages holding c to the front, so PerformClick reaches a visible button.
    Private Shared Sub 显示(c As Control)
        Do While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
    End Sub

    ' Double-click TextBox55 → 快速输入0到9 → ticked 1,3,5,7 → "1357" (TextBox58 gets the rest);
    ' Button17 then adds the pair to dgv多组分解式.
    <Fact> Public Sub 快速输入0到9填框后加行()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Dim 类型 As String = Nothing
                    界面.对话框 = Sub(d)
                                   类型 = d.GetType.Name
                                   Dim 输入 = CType(d, 快速输入0到9)
                                   For Each n In {"CheckBox2", "CheckBox4", "CheckBox6", "CheckBox8"}
                                       CType(输入.GroupBox1.Controls(n), CheckBox).Checked = True
                                   Next
                                   输入.Button1.PerformClick()
                               End Sub
                    双击(f.TextBox55)
                    Assert.Equal("快速输入0到9", 类型)
                    Assert.Equal("1357", f.TextBox55.Text)
                    Assert.Equal("024689", f.TextBox58.Text)
                    显示(f.Button17)
                    f.Button17.PerformClick()
                    Assert.Equal(1, f.dgv多组分解式.RowCount)
                    Assert.Equal("1357,024689", f.dgv多组分解式.Rows(0).Cells(0).Value)
                    Assert.Equal("", f.TextBox55.Text)
                End Sub)
    End Sub

    ' Double-click TextBox105 → 快速输入不定位两码 → 01 and 12 ticked → "01,12". (Button165, the
    ' add, finds its grid by a hidden name, so it is not run here.)
    <Fact> Public Sub 快速输入不定位两码填框()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Dim 类型 As String = Nothing
                    界面.对话框 = Sub(d)
                                   类型 = d.GetType.Name
                                   Dim 输入 = CType(d, 快速输入不定位两码)
                                   CType(输入.GroupBox1.Controls("CheckBox1"), CheckBox).Checked = True
                                   CType(输入.GroupBox1.Controls("CheckBox10"), CheckBox).Checked = True
                                   输入.Button1.PerformClick()
                               End Sub
                    双击(f.TextBox105)
                    Assert.Equal("快速输入不定位两码", 类型)
                    Assert.Equal("01,12", f.TextBox105.Text)
                End Sub)
    End Sub

    ' The 注册须知 menu opens 代理规则 modally, with that caption.
    <Fact> Public Sub 注册须知()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Dim 类型 As String = Nothing, 标题 As String = Nothing
                    界面.对话框 = Sub(d)
                                   类型 = d.GetType.Name
                                   标题 = d.Text
                                   d.DialogResult = DialogResult.Cancel
                               End Sub
                    f.注册须知ToolStripMenuItem.PerformClick()
                    Assert.Equal("代理规则", 类型)
                    Assert.Equal("注册须知", 标题)
                End Sub)
    End Sub
End Class
