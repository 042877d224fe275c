''' <summary>
''' Module1, part 2: number lists and sets (text to numbers, combinations, straight/group forms,
''' intersections, digit statistics).
''' </summary>
Partial Module Module1

    ''' <summary>
    ''' The numbers in 文本, sorted. 纯数字 True: every run of digits, whatever separates them.
    ''' False: the pieces between whitespace and the characters of 分隔符, kept as they are
    ''' (e.g. "12,34#56" with "#" gives "12,34" and "56").
    ''' </summary>
    Public Function 返回数字数组(ByVal 纯数字 As Boolean, ByVal 文本 As String, Optional ByVal 分隔符 As String = "") As String()
        Dim r() As String = 返回数字数组不排序(纯数字, 文本, 分隔符)
        Array.Sort(r, StringComparer.Ordinal)
        Return r
    End Function

    ''' <summary>
    ''' As 返回数字数组, in the order found.
    ''' </summary>
    Public Function 返回数字数组不排序(ByVal 纯数字 As Boolean, ByVal 文本 As String, ByVal 分隔符 As String) As String()
        If 纯数字 Then Return Regex.Matches(文本, "[0-9]+").Cast(Of Match).Select(Function(m) m.Value).ToArray
        Return 文本.Split((分隔符 & " " & vbTab & vbCr & vbLf).ToCharArray, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' The digits of 文本 only: "1, 2 3" gives "123".
    ''' </summary>
    Public Function 返回数字(ByVal 文本 As String) As String
        Return Regex.Replace(文本, "[^0-9]", "")
    End Function

    ''' <summary>
    ''' Every choice of 个数 of the characters, in their order: "1234", 3 gives 123, 124, 134, 234.
    ''' </summary>
    Public Function 组合(ByVal 字符() As Char, ByVal 个数 As Integer) As String()
        If 个数 = 0 Then Return {""}
        Dim r As New List(Of String)
        For i As Integer = 0 To 字符.Length - 1
            For Each s As String In 组合(字符.Skip(i + 1).ToArray, 个数 - 1)
                r.Add(字符(i) & s)
            Next
        Next
        Return r.ToArray
    End Function

    ''' <summary>
    ''' Every string of 位数 characters taken from 字符, repeats allowed: "ab", 2 gives aa, ab, ba, bb.
    ''' </summary>
    Public Function 混淆(ByVal 字符 As String, ByVal 位数 As Integer) As String()
        Dim r As New List(Of String) From {""}
        For i As Integer = 1 To 位数
            r = (From p In r From c In 字符 Select p & c).ToList
        Next
        Return r.ToArray
    End Function

    ''' <summary>
    ''' All two-digit codes with the smaller digit first: 00, 01 … 09, 11 … 99.
    ''' </summary>
    Public Function 返回所有两码() As String()
        Return (From a In "0123456789" From b In "0123456789" Where a <= b Select a & b).ToArray
    End Function

    ''' <summary>
    ''' The digits 0-9 ranked by how often they occur in 大底, most first; 顺序 puts equal counts
    ''' in ascending digit order (else descending); 带次数 adds "(count)" after each digit.
    ''' </summary>
    Public Function 排序大底(ByVal 大底 As String, ByVal 顺序 As Boolean, ByVal 带次数 As Boolean) As String
        Dim r() As Object = 排序大底(大底, 顺序, "", True)
        Dim 码() As Char = r(0), 次数() As Integer = r(1)
        Dim sb As New StringBuilder
        For i As Integer = 0 To 码.Length - 1
            sb.Append(码(i))
            If 带次数 Then sb.Append("(").Append(次数(i)).Append(")")
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' {labels, counts} ranked by count (降序排列: most first), ties by 顺序 as above. The labels
    ''' are the digits 0-9 as Char(); with 方式 "类型" they are the 返回所有两码 codes as String(),
    ''' counting the digit pairs of each "-"-separated number.
    ''' </summary>
    Public Function 排序大底(ByVal 大底 As String, ByVal 顺序 As Boolean, ByVal 方式 As String, ByVal 降序排列 As Boolean) As Object()
        Dim 码() As String, 项 As New List(Of String)
        If 方式 = "类型" Then
            码 = 返回所有两码()
            For Each s As String In 大底.Split("-"c)
                项.AddRange(组合(s.OrderBy(Function(c) c).ToArray, 2).Distinct)
            Next
        Else
            码 = "0123456789".Select(Function(c) c.ToString).ToArray
            项.AddRange(大底.Select(Function(c) c.ToString))
        End If
        Dim 次数(码.Length - 1) As Integer
        For Each s As String In 项
            If Array.IndexOf(码, s) >= 0 Then 次数(Array.IndexOf(码, s)) += 1
        Next
        Dim 序() As Integer = Enumerable.Range(0, 码.Length).OrderBy(Function(i) If(降序排列, -次数(i), 次数(i))).ThenBy(Function(i) If(顺序, i, -i)).ToArray
        码 = 序.Select(Function(i) 码(i)).ToArray
        次数 = 序.Select(Function(i) 次数(i)).ToArray
        If 方式 = "类型" Then Return {码, 次数}
        Return {码.Select(Function(s) s(0)).ToArray, 次数}
    End Function

    ''' <summary>
    ''' 排序大底 of the numbers joined by spaces, without counts.
    ''' </summary>
    Public Function 大底单码排序(ByVal 大底() As String) As String
        Return 排序大底(Join(大底, " "), True, False)
    End Function

    ''' <summary>
    ''' Per position of the values: the digits 0-9 ranked by count (as 排序大底), the positions
    ''' joined by "-", and their counts: {String, Integer()()}.
    ''' </summary>
    Public Function 排序定位单码带次数(ByVal 值() As String, ByVal 顺序 As Boolean) As Object()
        Dim 位数 As Integer = If(值.Length = 0, 0, 值.Max(Function(s) s.Length))
        Dim 串(位数 - 1) As String, 次数(位数 - 1)() As Integer
        For p As Integer = 0 To 位数 - 1
            Dim 位 As Integer = p
            Dim r() As Object = 排序大底(New String(值.Where(Function(s) s.Length > 位).Select(Function(s) s(位)).ToArray), 顺序, "", True)
            串(p) = New String(CType(r(0), Char()))
            次数(p) = r(1)
        Next
        Return {Join(串, "-"), 次数}
    End Function

    ''' <summary>
    ''' Group list to straight list: every ordering of each number's digits, no repeats, sorted.
    ''' </summary>
    Public Function 转直(ByVal 号码() As String) As List(Of String)
        Dim r As New List(Of String)
        For Each n As String In 号码
            Dim ps As New List(Of String) From {""}
            For Each c As Char In n
                Dim 码 As Char = c
                ps = (From p In ps From i In Enumerable.Range(0, p.Length + 1) Select p.Insert(i, 码)).Distinct.ToList
            Next
            r.AddRange(ps)
        Next
        r = r.Distinct.ToList
        r.Sort()
        Return r
    End Function

    ''' <summary>
    ''' Straight list to group list: each number's digits in ascending order, no repeats, sorted.
    ''' </summary>
    Public Function 转组(ByVal 号码() As String) As List(Of String)
        Dim r As List(Of String) = 号码.Select(Function(n) New String(n.OrderBy(Function(c) c).ToArray)).Distinct.ToList
        r.Sort()
        Return r
    End Function

    ''' <summary>
    ''' The numbers of 直选全集 not in 号码.
    ''' </summary>
    Public Function 求直选补集(ByVal 号码() As String) As String()
        Return 直选全集.Except(号码).ToArray
    End Function

    ''' <summary>
    ''' The group numbers (group forms of 直选全集) not in 号码.
    ''' </summary>
    Public Function 求组选补集(ByVal 号码() As String) As String()
        Return 转组(直选全集.ToArray).Except(号码).ToArray
    End Function

    ''' <summary>
    ''' The numbers that are missing from between 下限 and 上限 of the lists (0, 0: in every list),
    ''' sorted.
    ''' </summary>
    Public Function 求交集(ByVal 大底 As List(Of String()), ByVal 下限 As Integer, ByVal 上限 As Integer) As String()
        Dim 次数 As New Dictionary(Of String, Integer)
        For Each d As String() In 大底
            For Each s As String In d.Distinct
                If s = "" Then Continue For
                If 次数.ContainsKey(s) Then 次数(s) += 1 Else 次数.Add(s, 1)
            Next
        Next
        Dim r As List(Of String) = (From kv In 次数 Where 大底.Count - kv.Value >= 下限 AndAlso 大底.Count - kv.Value <= 上限 Select kv.Key).ToList
        r.Sort()
        Return r.ToArray
    End Function

    ''' <summary>
    ''' The numbers whose longest run of consecutive lists (in list order) without them lies
    ''' between 下限 and 上限, sorted.
    ''' </summary>
    Public Function 求连续错误交集(ByVal 大底 As List(Of String()), ByVal 下限 As Integer, ByVal 上限 As Integer) As String()
        Dim 集 As List(Of HashSet(Of String)) = 大底.Select(Function(d) New HashSet(Of String)(d)).ToList
        Dim r As New List(Of String)
        For Each s As String In 大底.SelectMany(Function(d) d).Distinct
            If s = "" Then Continue For
            Dim 连错 As Integer = 0, 最大 As Integer = 0
            For Each d As HashSet(Of String) In 集
                If d.Contains(s) Then 连错 = 0 Else 连错 += 1
                If 最大 < 连错 Then 最大 = 连错
            Next
            If 最大 >= 下限 AndAlso 最大 <= 上限 Then r.Add(s)
        Next
        r.Sort()
        Return r.ToArray
    End Function

    ''' <summary>
    ''' Index of the number's group type in _4星组选类型 / _5星组选类型 (by 星数), -1 if none.
    ''' The type is "组" and the count of distinct orderings: 1123 is 组12, 12345 is 组120.
    ''' </summary>
    Public Function 返回直选号码类型的编号(ByVal 号码 As String) As Integer
        Dim 排列数 As Integer = 1, k As Integer = 0
        For Each g As IGrouping(Of Char, Char) In 号码.GroupBy(Function(c) c)
            For j As Integer = 1 To g.Count
                k += 1 : 排列数 = 排列数 * k \ j
            Next
        Next
        If 星数 = 4 Then Return Array.IndexOf(_4星组选类型, "组" & 排列数)
        Return Array.IndexOf(_5星组选类型, "组" & 排列数)
    End Function

    ''' <summary>
    ''' True when some character occurs more than once: "1123" True, "305" False.
    ''' </summary>
    Public Function 返回有重复(ByVal 号码 As String) As Boolean
        Return 号码.Distinct.Count < 号码.Length
    End Function

    ''' <summary>
    ''' How often the most frequent character occurs: "1123" gives 2, "1234" gives 1.
    ''' </summary>
    Public Function 返回最大同号数(ByVal 号码 As String) As Integer
        Return 号码.GroupBy(Function(c) c).Max(Function(g) g.Count)
    End Function

    ''' <summary>
    ''' For k = 0 to 3: how many numbers of 大底 differ from 号码 in exactly k positions
    ''' (0 = the number itself).
    ''' </summary>
    Public Function 统计0123D(ByVal 大底() As String, ByVal 号码 As String) As Integer()
        Dim r(3) As Integer
        For Each s As String In 大底
            Dim 错 As Integer = 0
            For i As Integer = 0 To 号码.Length - 1
                If s(i) <> 号码(i) Then 错 += 1
            Next
            If 错 <= 3 Then r(错) += 1
        Next
        Return r
    End Function

    ''' <summary>
    ''' The characters of 号码 at the 1-based positions listed in 位置: "98765", "1245" gives "9865".
    ''' </summary>
    Public Function 按位取号1(ByVal 号码 As String, ByVal 位置 As String) As String
        Return New String(位置.Select(Function(c) 号码(Val(c) - 1)).ToArray)
    End Function

    ''' <summary>
    ''' 号码 is laid out on the positions of 分割; returns its characters at the positions of 位置,
    ''' in 位置 order: "5678", "13", "1234" gives "57".
    ''' </summary>
    Public Function 按位取号2(ByVal 号码 As String, ByVal 位置 As String, ByVal 分割 As String) As String
        Return New String(位置.Select(Function(c) 号码(分割.IndexOf(c))).ToArray)
    End Function

    ''' <summary>
    ''' 个数 different numbers drawn from 直选全集 with Rnd (so Rnd(-n) beforehand repeats them), sorted.
    ''' </summary>
    Public Function 产生随机大底(ByVal 个数 As Integer) As String()
        Dim r As New List(Of String)
        Do While r.Count < 个数
            Dim s As String = 直选全集(Int(Rnd() * 直选全集.Count))
            If Not r.Contains(s) Then r.Add(s)
        Loop
        r.Sort()
        Return r.ToArray
    End Function

End Module
