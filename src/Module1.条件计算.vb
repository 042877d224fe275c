' The filter's measures (条件计算) and the grid-row matchers that 过滤 calls, plus the condition
' test used by 条件检测. A number is a string of digits, one per position.
Partial Module Module1

    ''' <summary>
    ''' Measures of one number. 过滤 calls the 两码 ones by name and finds "返回" &amp; a group box
    ''' caption by reflection; 大底参数统计 finds "计算" &amp; a check box caption the same way. Every
    ''' reflected name must stay Public and must not be overloaded.
    ''' </summary>
    Public Class 条件计算

        ' Digit sum, last digit only. Non-digits are ignored.
        Public Shared Function 返回和尾(ByVal 号码 As String) As Integer
            Return Regex.Replace(号码, "[^0-9]", "").Sum(Function(c) AscW(c) - 48) Mod 10
        End Function

        ' One digit per pair of positions (i < j), in order; 去重 keeps each digit once.
        Private Shared Function 两码(ByVal 号码 As String, ByVal 去重 As Boolean, ByVal f As Func(Of Integer, Integer, Integer)) As String
            Dim sb As New StringBuilder
            For i = 0 To 号码.Length - 2
                For j = i + 1 To 号码.Length - 1
                    sb.Append(f(AscW(号码(i)) - 48, AscW(号码(j)) - 48))
                Next
            Next
            If 去重 Then Return New String(sb.ToString.Distinct.ToArray)
            Return sb.ToString
        End Function

        ' Last digit of each pair's product.
        Public Shared Function 返回两码积(ByVal 号码 As String, ByVal 去重 As Boolean) As String
            Return 两码(号码, 去重, Function(a, b) a * b Mod 10)
        End Function

        ' Last digit of each pair's sum.
        Public Shared Function 返回两码合(ByVal 号码 As String, ByVal 去重 As Boolean) As String
            Return 两码(号码, 去重, Function(a, b) (a + b) Mod 10)
        End Function

        ' Each pair's difference: |a-b| without 进位, (a-b+10) mod 10 with it (a is the earlier position).
        Public Shared Function 返回两码差(ByVal 号码 As String, ByVal 去重 As Boolean, ByVal 进位 As Boolean) As String
            Return 两码(号码, 去重, Function(a, b) If(进位, (a - b + 10) Mod 10, Math.Abs(a - b)))
        End Function

        ' The pair sums followed by the pair differences.
        Public Shared Function 返回两码合差(ByVal 号码 As String, ByVal 去重 As Boolean, ByVal 进位 As Boolean) As String
            Return 返回两码合(号码, 去重) & 返回两码差(号码, 去重, 进位)
        End Function

        ' GroupBox21 (TabPage4): its boxes are the fixed first entry and then the group types, so the
        ' value is the type name, or that first entry for a number with no type (-1).
        Public Shared Function 返回整肖除二特码(ByVal 号码 As String) As String
            Dim i = 返回直选号码类型的编号(号码)
            If i = -1 Then Return StringResources.StringTable.GetString(63488)
            Return If(星数 = 4, _4星组选类型, _5星组选类型)(i)
        End Function

        ' 大底参数统计: largest digit minus smallest.
        Public Shared Function 计算跨度(ByVal 号码 As String) As String
            Return (AscW(号码.Max) - AscW(号码.Min)).ToString
        End Function

        ' 大底参数统计: the digits in ascending order.
        Public Shared Function 计算组选(ByVal 号码 As String) As String
            Return New String(号码.OrderBy(Function(c) c).ToArray)
        End Function

        ' 大底参数统计: how many times the most repeated digit occurs.
        Public Shared Function 计算重复号码(ByVal 号码 As String) As String
            Return 返回最大同号数(号码).ToString
        End Function

        ' 大底参数统计: how many digits are composite (0 4 6 8 9).
        Public Shared Function 计算合数(ByVal 号码 As String) As String
            Return 号码.Count(Function(c) "04689".Contains(c)).ToString
        End Function

    End Class

    ''' <summary>
    ''' Section 0 row: 两码组 lists two-digit codes ("12,34"). A code hits when each of its digits
    ''' sits at a different position of the number; with bj those positions must follow the code's
    ''' order. True when the count of hit codes appears in 中 (the combo text, "1" or "12" etc.).
    ''' </summary>
    Public Function 中两码(ByVal 号码 As String, ByVal 两码组 As String, ByVal 中 As String, ByVal bj As Boolean) As Boolean
        Dim n As Integer
        For Each m As Match In Regex.Matches(两码组, "[0-9]+")
            Dim t As String = 号码, k As Integer = 0, ok As Boolean = True
            For Each c In m.Value
                k = If(bj, t.IndexOf(c, k), t.IndexOf(c))
                If k < 0 Then ok = False : Exit For
                ' Used positions are blanked so a digit is not counted twice.
                t = t.Remove(k, 1).Insert(k, " ")
            Next
            If ok Then n += 1
        Next
        Return 中.Contains(n.ToString)
    End Function

    ''' <summary>
    ''' Unpositioned row (number or a 两码 string): each part of 复式 ("1,2,3" or "12,345") hits
    ''' when the string holds any of its digits; with bj every position whose digit is in the part
    ''' counts. True when the count appears in 中.
    ''' </summary>
    Public Function 中不定位复式匹配(ByVal 号码 As String, ByVal 复式 As String, ByVal 中 As String, ByVal bj As Boolean) As Boolean
        Dim n As Integer
        For Each m As Match In Regex.Matches(复式, "[0-9]+")
            Dim k = 号码.Count(Function(c) m.Value.Contains(c))
            n += If(bj, k, Math.Min(k, 1))
        Next
        Return 中.Contains(n.ToString)
    End Function

    ''' <summary>
    ''' Positional rows: each line is "12,X,5,...", one part per position ("X" = empty box). True
    ''' when, for some line, the count of positions whose digit is in that position's part appears
    ''' in 中.
    ''' </summary>
    Public Function 中定位复式匹配(ByVal 号码 As String, ByVal 复式组() As String, ByVal 中 As String) As Boolean
        For Each 行 In 复式组
            Dim 位 = 行.Split(","c)
            Dim n = Enumerable.Range(0, Math.Min(位.Length, 号码.Length)).Count(Function(i) 位(i).Contains(号码(i)))
            If 中.Contains(n.ToString) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' 段组 rows: each line splits into digit segments ("012|345|6789"); the pattern is how many
    ''' positions fall in each segment, e.g. "211". True when some line's pattern equals one comma
    ''' entry of 中 with its non-digits dropped ("2龙1虎" reads "21", "5+1" reads "51").
    ''' </summary>
    Public Function 中段组(ByVal 号码 As String, ByVal 段组() As String, ByVal 中 As String) As Boolean
        Dim 许 = 中.Split(","c).Select(Function(x) Regex.Replace(x, "[^0-9]", "")).ToList
        For Each 行 In 段组
            Dim p = String.Concat(Regex.Matches(行, "[0-9]+").Cast(Of Match).Select(Function(m) 号码.Count(Function(c) m.Value.Contains(c))))
            If 许.Contains(p) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' 分解式 rows: each line splits the digits into comma parts (TextBox55 and its complement).
    ''' True when, in every line, the number holds a digit of every part.
    ''' </summary>
    Public Function 中分解式(ByVal 号码 As String, ByVal 分解式() As String) As Boolean
        Return 分解式.All(Function(行) 行.Split(","c).All(Function(部) 号码.Any(Function(c) 部.Contains(c))))
    End Function

    ''' <summary>
    ''' Whether one draw meets one condition. The draw's digits are cut to the 1-based positions
    ''' named in 位数, when it names any. In 跨度模式 the draw must be one of the condition's numbers
    ''' (with 包含重号, the 去重 box, both compared as sorted distinct digits). Otherwise part i of the
    ''' condition lists the digits allowed at position i. 方式 does not change the test.
    ''' </summary>
    Public Function 公式检验(ByVal 方式 As String, ByVal 奖号 As String, ByVal 条件 As String, ByVal 位数 As String, ByVal 跨度模式 As Boolean, ByVal 包含重号 As Boolean) As Boolean
        Dim d As String = Regex.Replace(奖号, "[^0-9]", "")
        If Regex.IsMatch(位数, "[1-9]") Then d = String.Concat(位数.Where(Function(c) c >= "1"c AndAlso c <= "9"c AndAlso AscW(c) - 48 <= d.Length).Select(Function(c) d(AscW(c) - 49)))
        Dim 组 = Regex.Matches(条件, "[0-9]+").Cast(Of Match).Select(Function(m) m.Value).ToList
        If 跨度模式 Then
            Dim g = Function(x As String) New String(x.Distinct.OrderBy(Function(c) c).ToArray)
            If 包含重号 Then Return 组.Any(Function(x) g(x) = g(d))
            Return 组.Contains(d)
        End If
        Return 组.Count > 0 AndAlso Enumerable.Range(0, Math.Min(组.Count, d.Length)).All(Function(i) 组(i).Contains(d(i)))
    End Function

    ''' <summary>
    ''' Takes 个数 different digits, in order, from the digits after the point of a Rnd() text,
    ''' skipping those in 已取. Gives fewer when the text runs out.
    ''' </summary>
    Public Function 结果取号(ByVal 随机数 As String, ByVal 个数 As Integer, ByVal 已取 As String) As String
        Dim s As String = ""
        For Each c In 随机数.Substring(随机数.IndexOf(".") + 1)
            If s.Length < 个数 AndAlso c >= "0"c AndAlso c <= "9"c AndAlso Not s.Contains(c) AndAlso Not 已取.Contains(c) Then s &= c
        Next
        Return s
    End Function

End Module
