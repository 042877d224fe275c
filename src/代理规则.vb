''' <summary>
''' The registration notes window of the 注册须知 menu. The notes' text is not in the source, so the
''' window shows only its caption.
''' </summary>
Public Class 代理规则

End Class
