''' <summary>
''' Starts the main form and checks its start-up state: four stars, free edition, and 10000 entries
''' in Module1's full straight set.
''' </summary>
Public Class 启动Tests
    <Fact> Public Sub 启动后是四星免费版()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Assert.Equal(4, Module1.星数)
                    Assert.True(f.免费版)
                    Assert.Equal(10000, Module1.直选全集.Count)
                End Sub)
    End Sub
End Class
