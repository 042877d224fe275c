' Stand-in for the program's hidden string table. The real strings are not in the source and,
' by the owner's rule, none is decoded or written in: every offset returns "". Captions,
' messages and control names that come from here are empty, and a lookup by such a name finds
' nothing. Q023-Q026 are hidden strings of the same kind.
Namespace Global.StringResources
    Public Class StringTable
        Public Shared Function GetString(offset As Integer) As String
            Return ""
        End Function
    End Class
End Namespace

' Q023-Q026: hidden strings of the same kind, "" like every offset above.
Module 隐藏字符串
    Public ReadOnly Q023 As String = ""
    Public ReadOnly Q024 As String = ""
    Public ReadOnly Q025 As String = ""
    Public ReadOnly Q026 As String = ""
End Module
